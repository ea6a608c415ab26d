Imports DevExpress.XtraEditors
Public Class frmMasteraccount
    Public Sub GridSettings(ByVal dt As DataTable)
        ' Builds the grid from scratch, so each call fully replaces what a previous load, edit or
        ' insert showed.
        DGV.Rows.Clear()
        ' slno is the index of the next grid row, because rows are only appended after the clear;
        ' fparent remembers the last group written so a header row is added only when Parent
        ' changes.
        Dim slno As Integer = 0, fparent As String = ""
        For crow = 0 To dt.Rows.Count - 1
            ' This grouping relies on the rows arriving sorted by Parent, as the query in LoadDATA
            ' orders them. For example, Parents A, A, B give five grid rows: header A, two
            ' accounts, header B, one account.
            If dt.Rows(crow)("Parent") <> fparent Then
                ' A header row gets no row Tag, so Val on it yields 0 and the click handler never
                ' opens it for editing.
                DGV.Rows.Add()
                DGV.Rows(slno).Cells(AName.Name).Value = dt.Rows(crow)("Parent")
                DGV.Rows(slno).DefaultCellStyle.BackColor = Color.Green
                DGV.Rows(slno).DefaultCellStyle.ForeColor = Color.White
                DGV.Rows(slno).Cells(AName.Name).Tag = dt.Rows(crow)("Parent")
                fparent = dt.Rows(crow)("Parent")
                slno += 1
            End If
            DGV.Rows.Add()
            ' The row Tag carries the account ID that DGV_MouseClick and the change-type menu read
            ' back.
            DGV.Rows(slno).Tag = Val(dt.Rows(crow)("ID"))
            DGV.Rows(slno).Cells(AName.Name).Value = dt.Rows(crow)("Name")
            ' The name cell's Tag keeps the parent group, which EDITPRODUCT copies into the
            ' account dialog.
            DGV.Rows(slno).Cells(AName.Name).Tag = dt.Rows(crow)("Parent")
            DGV.Rows(slno).Cells(Shortname.Name).Value = dt.Rows(crow)("Code")
            DGV.Rows(slno).Cells(EditItem.Name).Value = "Edit " + fparent
            slno += 1
        Next
    End Sub

    Private Sub frmMasteraccount_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Detaches any data source before the form closes.
        DGV.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' QUERY keeps the last account-list query so edits, inserts and deletes can refresh the grid
    ''' without rebuilding it.
    ''' </summary>
    Dim GridSearch As Boolean = False
    Dim QUERY As String = "", Qry As String = ""
    Dim S_txt_count As Integer = 0, ID As Integer = 0
    Dim Ac_Type As String = "", A_Type As String = ""
    Private Sub frmMasteraccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' frmAccount is used here only as a type picker: with P1 and P2 hidden, just the Parenttxt
        ' list is left for the user.
        Dim frmACG As New frmAccount
        frmACG.P1.Visible = False
        frmACG.P2.Visible = False
        frmACG.Tag = ""
        If Ac_Type = "" Then
            frmACG.Parenttxt.SelectedIndex = 1
        Else
            ' IndexOf returns -1 when the current type is not in the list, which leaves nothing
            ' selected.
            frmACG.Parenttxt.SelectedIndex = frmACG.Parenttxt.Items.IndexOf(Ac_Type)
        End If
        If frmACG.ShowDialog = Windows.Forms.DialogResult.OK Then
            MPName.Text = frmACG.Parenttxt.Text
            Ac_Type = MPName.Text
            ' Maps the chosen type name to the numeric AccountType code stored as text. A name
            ' outside these seven leaves A_Type at its previous value.
            If Ac_Type = "EXPENSES" Then
                A_Type = 10
            ElseIf Ac_Type = "CASH" Then
                A_Type = 1
            ElseIf Ac_Type = "BANK" Then
                A_Type = 5
            ElseIf Ac_Type = "ASSET" Then
                A_Type = 17
            ElseIf Ac_Type = "LIABILITIES" Then
                A_Type = 12
            ElseIf Ac_Type = "INCOME" Then
                A_Type = 9
            ElseIf Ac_Type = "CAPITAL ACCOUNT" Then
                A_Type = 19
            End If
        End If
        frmACG.Dispose()
            ' Reached only when the very first pick was cancelled. Later cancels, from
            ' BTN_Account, keep the type already chosen.
            If Ac_Type = "" Then
                Ac_Type = "EXPENSES"
                A_Type = 10
                MPName.Text = Ac_Type
            End If
            BTN_Account.Text = Ac_Type
            BTN_Account.Tag = A_Type

            LoadDATA()
    End Sub

    Sub LoadDATA()
        Try
            DGV.Rows.Clear()
            ' QUERY is assigned before the early exits below, so a later refresh through QUERY
            ' still filters by the current A_Type.
            QUERY = "Select ID,Name,ShortName as Code,Parent,AccountType  from Master_Account m Where  IsNull(IsGroup,0)=0 And Accounttype='" & A_Type & "' Order by Parent, Name "
            If GridSearch = True Then Exit Sub
            If QUERY = "" Then Exit Sub
            ' The built query contains no #Values# token, so Qry ends up equal to QUERY.
            Qry = QUERY.Replace("#Values#", "")
            GridSettings(Get_Datatable(Qry))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub EDITPRODUCT(ByVal ID As Integer, I As Integer)
        Dim GROUP As String = DGV.CurrentRow.Cells(AName.Name).Tag
        If ID = 0 Then
            Using f As New PRODUCTGROUP
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    GROUP = f.AccessibleName
                End If
            End Using
        End If
        ' The dialog is prefilled from row I. OK saves the edited fields and Abort is treated as a
        ' delete request.
        Using frmACG As New frmAccount
            frmACG.Nametxt.Text = DGV.Rows(I).Cells(AName.Name).Value
            frmACG.Parenttxt.Text = DGV.Rows(I).Cells(AName.Name).Tag
            frmACG.Shortnametxt.Text = DGV.Rows(I).Cells(Shortname.Name).Value
            frmACG.Parenttxt.AccessibleName = DGV.Rows(I).Cells(AName.Name).Tag
            frmACG.Tag = A_Type
            Dim DialogResult As DialogResult = frmACG.ShowDialog
            If DialogResult = Windows.Forms.DialogResult.OK Then
                ' Single quotes in user text are doubled so they stay inside the SQL string
                ' literals. Root and Partytype both receive the current type name.
                If Cmd_Execute("Update Master_Account Set Name='" & frmACG.Nametxt.Text.Replace("'", "''") & "',Child='" & frmACG.Nametxt.Text.Replace("'", "''") & "',Parent='" & frmACG.Parenttxt.Text.Replace("'", "''") & "',Root='" & Ac_Type.Replace("'", "''") & "',ISGroup='0' ,ShortName='" & frmACG.Shortnametxt.Text.Replace("'", "''") & "' ,AccountType='" & A_Type & "',Partytype='" & Ac_Type.Replace("'", "''") & "' Where ID='" & ID & "'") = True Then
                    Qry = QUERY
                    GridSettings(Get_Datatable(Qry))
                End If
            ElseIf DialogResult = Windows.Forms.DialogResult.Abort Then
                If MsgBox("Confirm to delete?" & DGV.Rows(I).Cells(AName.Name).Value, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The grid is reloaded only when the command reports success, so a failed
                    ' delete leaves the rows as they were.
                    If Cmd_Execute("Delete from Master_Account  Where ID='" & ID & "'") = True Then
                        Qry = QUERY
                        GridSettings(Get_Datatable(Qry))
                    End If
                End If
            End If
        End Using
    End Sub

    Private Sub DGV_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV.MouseClick
        Try
            ' Only clicks in the edit column act. Any exception, such as no current cell, is
            ' swallowed silently.
            If DGV.Columns(DGV.CurrentCell.ColumnIndex).Name = EditItem.Name Then
                ID = Val(DGV.CurrentRow.Tag)
                ' Group header rows have no Tag and give 0, so only real account rows reach
                ' EDITPRODUCT.
                If ID <> 0 Then
                    EDITPRODUCT(ID, DGV.CurrentCell.RowIndex)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTN_Newproduct_Click(sender As Object, e As EventArgs) Handles BTN_Newaccount.Click
        Using frmAC As New frmAccount
            frmAC.Tag = A_Type
            frmAC.Parenttxt.SelectedIndex = frmAC.Parenttxt.Items.IndexOf(Ac_Type)
            ' Suggests the next short code as the highest numeric short name plus one. With no
            ' numeric codes stored, IsNull gives 0, so the suggestion is 1.
            frmAC.Shortnametxt.Text = SingleInteger("Select IsNull(Max(Dbo.Removechar(shortname)),0)+1 as txt from Master_Account where IsNumeric(shortname)=1", False)
            If frmAC.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' New rows are stored as non-groups (ISGroup 0) under the current type, which is
                ' why they pass the IsGroup filter in LoadDATA.
                If Cmd_Execute("Insert Into Master_Account(Root,Name,Child,Parent,ISGroup ,ShortName ,AccountType,Partytype)Values('" & Ac_Type.Replace("'", "''") & "','" & frmAC.Nametxt.Text.Replace("'", "''") & "','" & frmAC.Nametxt.Text.Replace("'", "''") & "','" & frmAC.Parenttxt.Text.Replace("'", "''") & "','0' ,'" & frmAC.Shortnametxt.Text.Replace("'", "''") & "','" & A_Type & "','" & Ac_Type.Replace("'", "''") & "')") = True Then
                    GridSettings(Get_Datatable(QUERY))
                End If
            End If
        End Using
    End Sub

    Private Sub MPName_Click(sender As Object, e As EventArgs)
        ' Re-runs the load routine so the user can pick another account type and reload the grid.
        frmMasteraccount_Load(sender, e)
    End Sub

    Private Sub BTN_Searchproduct_Click(sender As Object, e As EventArgs) Handles BTN_Searchproduct.Click
        Using frmSear As New frmSEARCHDIALOG
        frmSear.Tag = "ACCOUNT"
        frmSear.AccessibleDescription = " and Accounttype='" & A_Type & "'"
        If frmSear.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Selects the first row whose name cell exactly equals the search text. Header rows
            ' hold the group name in the same cell, so a group name can match a header row.
            For I = 0 To DGV.Rows.Count - 1
                Try
                    Dim cellText As String = DGV.Rows(I).Cells(AName.Name).Value
                    If frmSear.SEARCHTXT.Text = cellText Then
                        DGV.CurrentCell = DGV.Rows(I).Cells(AName.Name)
                        ' Leaving the method from inside the Using block still disposes the
                        ' dialog.
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            Next
        End If
        End Using
    End Sub

    Private Sub BTN_Refresh_Click(sender As Object, e As EventArgs) Handles BTN_Refresh.Click
        LoadDATA()
    End Sub

    Private Sub MPGroup_Click(sender As Object, e As EventArgs) Handles MPGroup.Click
        Using other As New frmGeneralGroup
            ' The group dialog receives the current type both as a name and as the numeric code.
            other.AccessibleName = Ac_Type
            other.Tag = A_Type
            other.Root = Ac_Type
            If other.ShowDialog = Windows.Forms.DialogResult.OK Then
            End If
        End Using
    End Sub

    Private Sub BTN_Account_Click(sender As Object, e As EventArgs) Handles BTN_Account.Click
        frmMasteraccount_Load(sender, e)
    End Sub

    Private Sub ChangeAccounttypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeAccounttypeToolStripMenuItem.Click
        ' A header row has a Nothing Tag, which converts to 0, so headers end the method here.
        Dim A_ID As Integer = DGV.CurrentRow.Tag
        If A_ID = 0 Then Exit Sub
        Using frmACG As New frmAccount
        frmACG.P1.Visible = False
        frmACG.P2.Visible = False
        frmACG.Tag = ""
        If Ac_Type = "" Then
            frmACG.Parenttxt.SelectedIndex = 1
        Else
            frmACG.Parenttxt.SelectedIndex = frmACG.Parenttxt.Items.IndexOf(Ac_Type)
        End If
        If frmACG.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim NewAc_Type = frmACG.Parenttxt.Text
            Dim A_T As String = ""
            ' Uses the same name-to-code table as the load routine. An unmatched name leaves A_T
            ' empty.
            If NewAc_Type = "EXPENSES" Then
                A_T = 10
            ElseIf NewAc_Type = "CASH" Then
                A_T = 1
            ElseIf NewAc_Type = "BANK" Then
                A_T = 5
            ElseIf NewAc_Type = "ASSET" Then
                A_T = 17
            ElseIf NewAc_Type = "LIABILITIES" Then
                A_T = 12
            ElseIf NewAc_Type = "INCOME" Then
                A_T = 9
            ElseIf NewAc_Type = "CAPITAL ACCOUNT" Then
                A_T = 19
            End If
            If Cus_Msg_Box("Change " & DGV.CurrentRow.Cells(AName.Name).Value, "Confirm to change  " & DGV.CurrentRow.Cells(AName.Name).Value & vbNewLine & " accounttype to " & NewAc_Type, False, "", "YESNO") = "YES" Then
                If Cmd_Execute("Update Master_Account Set Root='" & NewAc_Type.Replace("'", "''") & "',AccountType='" & A_T & "',Partytype='" & NewAc_Type.Replace("'", "''") & "' Where ID='" & A_ID & "'") = True Then
                    Cus_Msg_Box("Success!" & DGV.CurrentRow.Cells(AName.Name).Value, "Updated Successfully!", False, "", "OK")
                End If
            End If
            ' Reloads after any OK in the picker, even when the confirmation is declined. An
            ' account moved to another type drops out of this grid, because the grid filters by
            ' A_Type.
            LoadDATA() ''LOAD DATA
        End If
        End Using
    End Sub
End Class
