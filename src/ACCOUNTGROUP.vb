''' <summary>
''' A dialog that lists the account groups in Master_Account whose Root matches the form's
''' AccessibleName, and lets the user rename, delete or add groups through button columns in the
''' grid. Load fills the grid through LoadSUBPRODUCT, and CellClick dispatches on the clicked
''' column's name. Each edit path finishes with Setcurrent, which refocuses the first cell. Enter or
''' a double-click writes the chosen group name back into AccessibleName and closes with OK, so the
''' caller reads AccessibleName after ShowDialog returns. Tag serves two purposes: the text "false"
''' hides the edit columns, and Val(Tag) is stored as AccountType.
''' </summary>
Public Class ACCOUNTGROUP
    ''' <summary>
    ''' The Win32 non-client left-button-down message. Sent with the caption hit-test code, it makes
    ''' Windows treat a press on the title label as a drag of the title bar, so the borderless form
    ''' moves.
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Public AccountTypeid As String = ""
    ''' <summary>
    ''' Saved as PartyType when a new group is inserted.
    ''' </summary>
    Public AccountTypeTxt As String = ""
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside an N'...' SQL literal; for example
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function SqlText(ByVal text As String) As String
        Return Replace(text, "'", "''")
    End Function
    Private Sub TITLELabel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Mouse capture is released first so the default window procedure can take over the
            ' drag.
            TITLELabel.Capture = False
            Dim msgg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_LBLKeyDown, New System.IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msgg)
        End If
    End Sub
    Private Sub ACCOUNTGROUP_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the dialog with Cancel.
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub ACCOUNTGROUP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When Tag is "false" the action columns are hidden, and Groupname takes over their
        ' combined width less 15 pixels.
        If Me.Tag = "false" Then
            Changeitem.Visible = False : Deleteitem.Visible = False : Additem.Visible = False
            Groupname.Width = Groupname.Width + Changeitem.Width + Deleteitem.Width + Additem.Width - 15
        End If
        LoadSUBPRODUCT()
        DGV.Focus()
    End Sub
    Sub LoadSUBPRODUCT()
        Dim DT As New DataTable
        ' Only group rows (IsGroup=1) are read, with nulls turned into empty strings; the loop
        ' below reads the columns by position, 0 to 4, in this order.
        DT = General_Class.Get_Datatable("Select Name,ID,IsNull(Subgroup,'') as Subgroup,IsNull(Maingroup,'') as Maingroup,IsNull(Defaultprefix,'') as Defaultprefix From Master_Account Where Root=N'" & SqlText(AccessibleName) & "' And IsGroup=1 Order By Name")
        For I As Integer = 0 To DT.Rows.Count - 1
            DGV.Rows.Add()
            DGV.Rows(I).Cells("Groupname").Value = DT.Rows(I)(0)
            ' The hidden cell Tag keeps the row's ID, which CellClick later uses as the key for
            ' update and delete.
            DGV.Rows(I).Cells("Groupname").Tag = DT.Rows(I)(1)
            DGV.Rows(I).Cells("Subgroup").Value = DT.Rows(I)(2)
            DGV.Rows(I).Cells("Maingroup").Value = DT.Rows(I)(3)
            DGV.Rows(I).Cells("Defaultprefix").Value = DT.Rows(I)(4)
            ' Items is the number of accounts whose Parent equals this group's name. It runs one
            ' extra query per row.
            DGV.Rows(I).Cells("Items").Value = General_Class.SingleInteger("Select Count(*) From Master_Account Where Parent=N'" & SqlText(DT.Rows(I)(0).ToString()) & "'", False)
            DGV.Rows(I).Cells("ChangeItem").Value = "Change"
            DGV.Rows(I).Cells("DeleteItem").Value = "Del"
            DGV.Rows(I).Cells("AddItem").Value = "Add"
        Next
        ' An empty list reveals BTNGroup so the first group can be created; otherwise the first
        ' cell is selected.
        If DT.Rows.Count = 0 Then BTNGroup.Visible = True Else Setcurrent()
    End Sub
    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        ' Header clicks give row index -1 and are ignored here; row-header clicks are caught after
        ' the cell values are read.
        If e.RowIndex < 0 Then Exit Sub
        Dim id As String = DGV.Rows(e.RowIndex).Cells("Groupname").Tag
        Dim GrpName As String = DGV.Rows(e.RowIndex).Cells("Groupname").Value
        Dim SUBVAL As String = DGV.Rows(e.RowIndex).Cells("SubGroup").Value
        Dim MAINVAL As String = DGV.Rows(e.RowIndex).Cells("MainGroup").Value
        Dim PREFIX As String = DGV.Rows(e.RowIndex).Cells("Defaultprefix").Value
        Dim CHKSAVE As Boolean = False
        If e.ColumnIndex < 0 Then Exit Sub
        If DGV.Columns(e.ColumnIndex).Name = "Changeitem" Then
            Dim ff As New Message_Box
            ff.TxtBOX.Visible = True
            ff.Label1.Text = "Enter Groupname"
            ff.Tag = "INPUTOKCANCEL"
            ff.TxtBOX.Text = GrpName
            If ff.ShowDialog() = DialogResult.OK Then
                Try
                    ' A failure to move the current cell is swallowed so the rename can still go
                    ' ahead.
                    DGV.CurrentCell = DGV.Rows(e.RowIndex).Cells("Groupname")
                Catch ex As Exception

                End Try
                GrpName = ff.TxtBOX.Text
                ' A rename saves SubGroup, MainGroup and Defaultprefix as empty strings, replacing
                ' whatever they held before.
                SUBVAL = ""
                MAINVAL = ""
                PREFIX = ""
            Else
                Exit Sub
            End If
            If GrpName = "" Then MsgBox("Invalid Group") : Exit Sub
            ' The duplicate check leaves out the group's own ID, so keeping the same name passes.
            If General_Class.SingleInteger("SELECT COUNT(*) FROM Master_Account WHERE ID<>'" & SqlText(id) & "' And  NAME=N'" & SqlText(GrpName) & "'", False) > 0 Then MsgBox("Name already exist", MsgBoxStyle.Exclamation) : Exit Sub
            ' Rows whose ID does not parse to a non-zero number are left unsaved, with no message.
            If Val(id) <> 0 Then
                ' The old name is read before the update because child accounts point to their
                ' group by name through Parent.
                Dim OLDNAME As String = General_Class.SingleString("Select Name From Master_Account Where ID='" & Val(id) & "'")
                CHKSAVE = General_Class.Cmd_Execute("Update Master_Account Set Name=N'" & SqlText(GrpName) & "',Root=N'" & SqlText(AccessibleName.ToUpper()) & "',AccountType=N'" & Val(Tag) & "',Child=N'" & SqlText(GrpName) & "',Parent=N'" & SqlText(AccessibleName.ToUpper()) & "',SubGroup=N'" & SqlText(SUBVAL) & "',MainGroup=N'" & SqlText(MAINVAL) & "',Defaultprefix=N'" & SqlText(PREFIX) & "',ISGroup=N'1' Where ID='" & SqlText(id) & "'")
                ' Runs only if the first update succeeded, and moves every child's Parent from the
                ' old name to the new one.
                If CHKSAVE Then CHKSAVE = General_Class.Cmd_Execute("Update Master_Account Set Parent=N'" & SqlText(GrpName) & "' Where Parent=N'" & SqlText(OLDNAME) & "'")
                If CHKSAVE Then
                    DGV.Rows(e.RowIndex).Cells("Groupname").Value = GrpName
                    DGV.Rows(e.RowIndex).Cells("Subgroup").Value = SUBVAL
                    DGV.Rows(e.RowIndex).Cells("MainGroup").Value = MAINVAL
                    DGV.Rows(e.RowIndex).Cells("Defaultprefix").Value = PREFIX
                    MsgBox("Group Stored Successfully")
                    Setcurrent()
                End If
            End If
        ElseIf DGV.Columns(e.ColumnIndex).Name = "Deleteitem" Then
            If Val(id) <> 0 Then
                If MsgBox(GrpName & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The group's own row matches on NAME and adds 1 to the count, so anything
                    ' above 1 means children exist. A group with 3 children gives 4, and the
                    ' message reports 3.
                    Dim AccountCount As Integer = General_Class.SingleInteger("SELECT COUNT(*) FROM Master_Account WHERE PARENT=N'" & SqlText(GrpName) & "' OR  NAME=N'" & SqlText(GrpName) & "'", False)
                    If AccountCount > 1 Then MsgBox(GrpName & " GROUP CONTAINS " & AccountCount - 1 & " DIRECT ACCOUNT", MsgBoxStyle.Exclamation) : Exit Sub
                    CHKSAVE = General_Class.Cmd_Execute("DELETE FROM Master_Account WHERE ID='" & SqlText(id) & "'")
                    If Not CHKSAVE Then
                        MsgBox(GrpName & " Could Not Deleted!")
                    Else
                        ' The grid row is removed only after the database delete has succeeded.
                        DGV.Rows.RemoveAt(e.RowIndex)
                        MsgBox(GrpName & " Deleted!")
                        Setcurrent()
                    End If
                End If
            End If
        ElseIf DGV.Columns(e.ColumnIndex).Name = "Additem" Then
            ' The new group is appended to the bottom of the grid rather than inserted at the
            ' clicked row.
            Addgroup(e.RowIndex) : Setcurrent()
        End If
    End Sub
    ''' <summary>
    ''' Prompts for a name and rejects an empty or taken one. It then inserts a group row with empty
    ''' SubGroup, MainGroup and Defaultprefix, and appends the matching grid row.
    ''' </summary>
    Public Sub Addgroup(ByVal e As Integer)
        Dim GrpName As String = ""
        Dim ff As New Message_Box
        ff.TxtBOX.Visible = True
        ff.Label1.Text = "Enter Groupname"
        ff.Tag = "INPUTOKCANCEL"
        ff.TxtBOX.Text = ""
        Dim id As String = ""
        Dim val2 As String = ""
        Dim val3 As String = ""
        Dim val4 As String = ""
        Dim val5 As String = ""
        Dim CHKSAVE As Boolean = False
        If ff.ShowDialog() = DialogResult.OK Then
            val2 = ff.TxtBOX.Text
            val3 = ""
            val4 = ""
            val5 = ""
        Else
            Exit Sub
        End If
        If val2 = "" Then MsgBox("Invalid Group") : Exit Sub
        ' Uniqueness is checked against every account name, not only group names.
        If General_Class.SingleInteger("SELECT COUNT(*) FROM Master_Account WHERE NAME=N'" & SqlText(val2) & "'", False) > 0 Then MsgBox("Name already exist", MsgBoxStyle.Exclamation) : Exit Sub
        ' Root and Parent both get the uppercased AccessibleName, Child repeats the name, and
        ' IsGroup is 1.
        CHKSAVE = General_Class.Cmd_Execute("INSERT INTO Master_Account(Name,Root,Parent,Child,IsGroup,SubGroup,MainGroup,AccountType,PartyType,Defaultprefix) VALUES(N'" & SqlText(val2) & "',N'" & SqlText(AccessibleName.ToUpper()) & "',N'" & SqlText(AccessibleName.ToUpper()) & "',N'" & SqlText(val2) & "',N'1',N'" & SqlText(val3) & "',N'" & SqlText(val4) & "',N'" & Val(Tag) & "',N'" & SqlText(AccountTypeTxt) & "',N'" & SqlText(val5) & "')")
        If Not CHKSAVE Then
            MsgBox(val2 & " Could Not Stored!")
        Else
            DGV.Rows.Add()
            Dim I As Integer = DGV.Rows.Count - 1
            DGV.Rows(I).Cells("Groupname").Value = val2
            DGV.Rows(I).Cells("Subgroup").Value = val3
            DGV.Rows(I).Cells("MainGroup").Value = val4
            DGV.Rows(I).Cells("Defaultprefix").Value = val5
            ' The new ID is looked up by name, which relies on the uniqueness check above.
            DGV.Rows(I).Cells("Groupname").Tag = General_Class.SingleInteger("Select ID From Master_Account Where Name=N'" & SqlText(val2) & "'", False)
            ' Counts any accounts that already name this group as their Parent.
            DGV.Rows(I).Cells("Items").Value = General_Class.SingleInteger("Select Count(*) From Master_Account Where Parent=N'" & SqlText(val2) & "'", False)
            DGV.Rows(I).Cells("ChangeItem").Value = "Change"
            DGV.Rows(I).Cells("DeleteItem").Value = "Del"
            DGV.Rows(I).Cells("AddItem").Value = "Add"
            Try
                DGV.CurrentCell = DGV.Rows(I).Cells("Groupname")
            Catch ex As Exception

            End Try
            MsgBox(val2 & " Stored!")
        End If
        Setcurrent()
    End Sub
    Private Sub DGV_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEnter
        ' Highlights the entered cell; the Try covers the case where CurrentCell is Nothing.
        Try : DGV.CurrentCell.Style.SelectionBackColor = Color.Goldenrod : Catch ex As Exception : End Try
    End Sub
    Sub Setcurrent()
        Try
            DGV.Focus()
            ' On an empty grid Rows(0) throws, and the Catch turns the call into a no-op.
            DGV.CurrentCell = DGV.Rows(0).Cells(0) : DGV.CurrentCell.Style.SelectionBackColor = Color.Goldenrod
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' The chosen name travels back through AccessibleName; the Try covers the case
                ' where there is no current row.
                AccessibleName = DGV.CurrentRow.Cells("Groupname").Value : DialogResult = Windows.Forms.DialogResult.OK
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub DGV_DoubleClick(sender As Object, e As EventArgs) Handles DGV.DoubleClick
        Try
            AccessibleName = DGV.CurrentRow.Cells("Groupname").Value : DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNGroup_Click(sender As Object, e As EventArgs) Handles BTNGroup.Click
        ' Passes 0 as the row index.
        Addgroup(0)
    End Sub
End Class
