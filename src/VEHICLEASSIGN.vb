''' <summary>
''' Searches customer accounts, lists the vehicle records linked to the chosen customer, and adds,
''' renames or deletes those vehicles. A search fills cdgv, and entering a customer cell stores that
''' customer's name and ID in AccountID and loads vdgv with rows whose SHORTNAME equals the name.
''' The add, edit and delete handlers write through Cmd_Execute, reload vdgv newest-first and move
''' focus back to the customer row saved in CID. Ctrl+N (add) and Ctrl+H (search) work from the
''' grids, the search button, AccountID and the form, and dragging the title label moves the window.
''' </summary>
Public Class VEHICLEASSIGN
    ''' <summary>
    ''' 0xA1 is the Win32 WM_NCLBUTTONDOWN message; sent with HTCaption, it makes Windows treat a
    ''' click as a title-bar press, so the form can be dragged.
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Dim List As New Hashtable
    ''' <summary>
    ''' Row index of the selected customer in cdgv, used to reselect that row after vdgv is
    ''' reloaded.
    ''' </summary>
    Dim CID As Integer = 0
    'MouseDown Event
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Releases the label's mouse capture so that the window manager can take over the
            ' drag.
            TITLELabel.Capture = False
            Dim msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSEARCH.Click
        Try

            Dim SRCH As String = InputBox("Enter Search:", "Customer")
            ' InputBox returns an empty string on Cancel, so Cancel and blank input both stop
            ' here.
            If SRCH.Replace(" ", "") = "" Then
                Exit Sub
            End If
            ' Prefix match on account type 3, with quotes doubled; for example, "Ra" finds every
            ' customer whose name starts with "Ra".
            cdgv.DataSource = Get_Datatable("Select ID,Name as CUSTOMER From Master_account Where Accounttype=3 and name like '" & SRCH.Replace("'", "''") & "%'")
            cdgv.Columns(0).Visible = False
            If cdgv.Rows.Count <> 0 Then
                ' Column 0 (the ID) is hidden, and a hidden cell cannot become current, so column
                ' 1 is used; entering it runs cdgv_CellEnter, which loads that customer's
                ' vehicles.
                cdgv.CurrentCell = cdgv.Rows.Item(0).Cells(1)
                cdgv.Focus()
                CID = cdgv.CurrentRow.Index
            End If
            btnSEARCH.Text = SRCH
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cdgv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles cdgv.CellEnter
        Try
            ' The name goes in Text and the ID in Tag; vehicles are linked by the name through
            ' SHORTNAME, not by the ID.
            AccountID.Text = cdgv.CurrentRow.Cells(1).Value
            AccountID.Tag = cdgv.CurrentRow.Cells(0).Value
            CID = cdgv.CurrentRow.Index
            vdgv.DataSource = Nothing
            vdgv.DataSource = Get_Datatable("Select ID,Name as VEHICLE From Master_account Where SHORTNAME='" & AccountID.Text.Replace("'", "''") & "' ")
            vdgv.Columns(0).Visible = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cdgv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles vdgv.KeyDown, cdgv.KeyDown, cdgv.KeyUp, vdgv.KeyUp
        ' Reads the live Ctrl state from My.Computer.Keyboard rather than from the event
        ' arguments.
        If e.KeyCode = Keys.N And My.Computer.Keyboard.CtrlKeyDown Then
            Button2_Click(sender, e)
        End If
        If e.KeyCode = Keys.H And My.Computer.Keyboard.CtrlKeyDown Then
            btnOk_Click(sender, e)
        End If

    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Setting DialogResult closes the form when it is shown as a dialog.
        DialogResult = DialogResult.OK
    End Sub

    Private Sub VEHICLEASSIGN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And My.Computer.Keyboard.CtrlKeyDown Then
            Button2_Click(sender, e)
        End If
        If e.KeyCode = Keys.H And My.Computer.Keyboard.CtrlKeyDown Then
            btnOk_Click(sender, e)
        End If

    End Sub
    Private Sub VEHICLEASSIGN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cdgv.ForeColor = Color.Black
        vdgv.ForeColor = Color.Black
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Try
            ' A customer must be selected first; before any selection Tag is empty, so Val gives 0
            ' and the handler exits.
            If AccountID.Text = "" Or Val(AccountID.Tag) = 0 Then
                Exit Sub
            End If
            Dim VEH As String = InputBox("Enter Vehicle", "Vehicle")
            If VEH.Replace(" ", "") = "" Then
                Exit Sub
            End If
            If MsgBox(AccountID.Text & " =>" & VEH & " Confirm To Store?", vbYesNo) = vbNo Then
                Exit Sub
            End If
            ' Inserts a type 7 row with Root and Parent "VEHICLE", Child equal to the vehicle
            ' name, and SHORTNAME set to the customer name, which is the link the vehicle queries
            ' use.
            Dim Update1 As Boolean = Cmd_Execute("INSERT INTO Master_Account(Name,Root,Parent,Child,IsGroup,ShortName,PartyType,AccountType,DateofBirth) " & _
                                                 "VALUES(N'" & VEH.Replace("'", "''") & "',N'VEHICLE',N'VEHICLE',N'" & VEH.Replace("'", "''") & "',N'0',N'" & AccountID.Text.Replace("'", "''") & "',N'vehicle',N'7',Null)")
            vdgv.DataSource = Nothing
            ' Sorting by ID descending puts the newly inserted vehicle first.
            vdgv.DataSource = Get_Datatable("Select ID,Name as VEHICLE From Master_account Where SHORTNAME='" & AccountID.Text.Replace("'", "''") & "'  ORDER BY ID DESC")
            vdgv.Columns(0).Visible = False
            ' Returns focus to the customer row saved in CID.
            cdgv.CurrentCell = cdgv.Rows.Item(CID).Cells(1)
            cdgv.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSEARCH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AccountID.KeyDown, btnSEARCH.KeyDown
        If e.KeyCode = Keys.N And My.Computer.Keyboard.CtrlKeyDown Then
            Button2_Click(sender, e)
        End If
        If e.KeyCode = Keys.H And My.Computer.Keyboard.CtrlKeyDown Then
            btnOk_Click(sender, e)
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If vdgv.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim OLD As String = vdgv.CurrentRow.Cells(1).Value()
        ' Column 0 holds the vehicle's hidden ID, which the update targets.
        Dim TRID As Integer = vdgv.CurrentRow.Cells(0).Value()
        ' The prompt starts with the current name.
        Dim BARTEXT As String = InputBox("Edit Data", "Edit", vdgv.CurrentRow.Cells(1).Value())
        If MsgBox("Confirm To Change " & OLD & " To " & BARTEXT, vbYesNo) = vbYes Then
            Try
                ' Only Name, Child, AccountType and IsGroup change; SHORTNAME is left as is, so
                ' the vehicle stays with the same customer.
                Dim Update1 As Boolean = Cmd_Execute("Update Master_Account Set Name=N'" & BARTEXT.Replace("'", "''") & "',AccountType=N'7',Child=N'" & BARTEXT.Replace("'", "''") & "',ISGroup=N'0' Where ID=N'" & Val(TRID) & "'")
                vdgv.DataSource = Nothing
                vdgv.DataSource = Get_Datatable("Select ID,Name as VEHICLE From Master_account Where SHORTNAME='" & AccountID.Text.Replace("'", "''") & "'  ORDER BY ID DESC")
                vdgv.Columns(0).Visible = False
                cdgv.CurrentCell = cdgv.Rows.Item(CID).Cells(1)
                cdgv.Focus()
            Catch ex As Exception

            End Try

        End If

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If vdgv.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim OLD As String = vdgv.CurrentRow.Cells(1).Value()
        Dim TRID As Integer = vdgv.CurrentRow.Cells(0).Value()
        ' The entered text appears only in the confirmation message; the delete itself depends
        ' only on TRID.
        Dim BARTEXT As String = InputBox("Edit Data", "Edit", vdgv.CurrentRow.Cells(1).Value())
        If MsgBox("Confirm To Delete " & OLD & " To " & BARTEXT, vbYesNo) = vbYes Then
            Try
                ' Removes the single row whose ID is the selected vehicle's ID.
                Dim Update1 As Boolean = Cmd_Execute("Delete FROM Master_Account  Where ID=N'" & Val(TRID) & "'")
                vdgv.DataSource = Nothing
                vdgv.DataSource = Get_Datatable("Select ID,Name as VEHICLE From Master_account Where SHORTNAME='" & AccountID.Text.Replace("'", "''") & "'  ORDER BY ID DESC")
                vdgv.Columns(0).Visible = False
                cdgv.CurrentCell = cdgv.Rows.Item(CID).Cells(1)
                cdgv.Focus()
            Catch ex As Exception

            End Try
        End If
    End Sub
End Class
