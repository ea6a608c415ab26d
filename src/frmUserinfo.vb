Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors.Controls

''' <summary>
''' Edits or creates one Master_User row through a dialog whose ID box selects the record. The Load
''' event fills the controls from the database through LoadData, then LoadChangePassword shows or
''' hides the password fields according to the form's Tag and the change-password box. OK builds an
''' Insert or Update statement from the controls. The stored password is kept in OldPasswordTxt.Tag
''' so the edit path can check the old password. Search dialogs fill the account and user-type
''' boxes, and Delete needs the password of an ADMIN or MANAGER user.
''' </summary>
Public Class frmUserinfo
    ''' <summary>
    ''' Doubles each single quote so the value fits inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim Saved As Boolean = False
        ' Val returns 0 for an empty or non-numeric ID, so that case takes the insert path and any
        ' other number updates the row with that ID.
        If Val(IDTxt.Text) = 0 Then
            If NewPasswordTxt.Text = ConfirmPasswordTxt.Text And SingleString("Select Password From Master_User Where Name='" & Val(IDTxt.Text) & "'") = OldPasswordTxt.Text Then
                ' Both bounds are inclusive: a 3-character password is rejected and a 10-character
                ' one is accepted.
                If NewPasswordTxt.Text.Length >= 4 And NewPasswordTxt.Text.Length <= 10 Then
                    ' Concatenating CheckState stores its numeric value (Unchecked 0, Checked 1,
                    ' Indeterminate 2), and Val of the account Tag turns the "Null" set by
                    ' LoadData into 0.
                    Saved = Cmd_Execute("Insert Into Master_User(Name,UserType,Account,Password,Menuoption,Userprefix)Values('" & SqlText(NameTxt.Text) & "','" & SqlText(UserTypeTxt.Text) & "','" & Val(AccountTxt.Tag) & "','" & SqlText(ConfirmPasswordTxt.Text) & "','" & CHK_Menu.CheckState & "','" & SqlText(Userprefixtxt.Text) & "')")
                Else
                    MsgBox("Password Length 4 to 10")
                End If
            Else
                MsgBox("Password & Confirm Password Is Not Equal")
            End If
        Else
            ' Stays empty unless a valid password change is approved, so the Update then leaves
            ' the Password column as it is.
            Dim ExtraVal As String = ""
            If CHK_Changepassword.CheckState = Windows.Forms.CheckState.Checked Then
                ' With both boxes blank, the checked box is ignored and only the other fields are
                ' saved.
                If NewPasswordTxt.Text <> "" Or ConfirmPasswordTxt.Text <> "" Then
                    If NewPasswordTxt.Text = ConfirmPasswordTxt.Text Then
                        If NewPasswordTxt.Text.Length >= 4 And NewPasswordTxt.Text.Length <= 10 Then
                            ' An ADMIN caption on the main form skips the old-password check,
                            ' while other users must match the password LoadData put in
                            ' OldPasswordTxt.Tag.
                            If MAINFORM.Usertype.Caption = "ADMIN" Then
                                ExtraVal = ",Password='" & SqlText(ConfirmPasswordTxt.Text) & "'"
                            ElseIf OldPasswordTxt.Text = OldPasswordTxt.Tag Then
                                ExtraVal = ",Password='" & SqlText(ConfirmPasswordTxt.Text) & "'"
                            Else
                                MsgBox("Old Password Is Invalid")
                                Exit Sub
                            End If
                        Else
                            MsgBox("Password Length 4 to 10")
                            Exit Sub
                        End If
                    Else
                        MsgBox("Password & Confirm Password Is Not Equal")
                        Exit Sub
                    End If
                End If
            End If
            Saved = Cmd_Execute("Update Master_User SET Name='" & SqlText(NameTxt.Text) & "',Menuoption='" & CHK_Menu.CheckState & "',UserType='" & SqlText(UserTypeTxt.Text) & "',Userprefix='" & SqlText(Userprefixtxt.Text) & "',Account='" & Val(AccountTxt.Tag) & "' " & ExtraVal & " Where ID='" & Val(IDTxt.Text) & "'")
        End If
        ' Reloads the controls from the database and sets DialogResult so the modal caller sees OK
        ' and the dialog closes.
        If Saved = True Then
            LoadData()
            MsgBox("User Updated")
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
    ''' <summary>
    ''' Reads only row 0, so the loop assigns the same values once per returned row, and zero rows
    ''' leave the controls unchanged.
    ''' </summary>
    Sub LoadData()
        Dim Dt As New DataTable
        ' IsNull turns a missing Menuoption or Userprefix into 0, so the CheckState and text
        ' assignments below never get DBNull for those columns.
        Dt = Get_Datatable("Select ID,Name,UserType,IsNull(Menuoption,0) as Menuoption,IsNull(Userprefix,0) as Userprefix, (select name from master_account where id=mu.Account) as accountname,Account,Password From Master_User mu Where ID='" & Val(IDTxt.Text) & "'")
        If Dt Is Nothing Then Exit Sub
        For i As Integer = 0 To Dt.Rows.Count - 1
            IDTxt.Text = Dt.Rows(0)("ID")
            NameTxt.Text = Dt.Rows(0)("Name")
            UserTypeTxt.Text = Dt.Rows(0)("UserType")
            AccountTxt.Tag = Dt.Rows(0)("Account")
            CHK_Menu.CheckState = Dt.Rows(0)("Menuoption")
            ' With no linked account the Tag becomes "Null", which Val turns into 0 when the form
            ' saves.
            If IsDBNull(Dt.Rows(0)("Accountname")) Then
                AccountTxt.Text = ""
                AccountTxt.Tag = "Null"
            Else
                AccountTxt.Text = Dt.Rows(0)("Accountname")
            End If
            ' Keeps the stored password out of sight for the old-password check and clears the box
            ' so the user must type it.
            OldPasswordTxt.Tag = Dt.Rows(0)("Password")
            OldPasswordTxt.Text = ""
            Userprefixtxt.Text = Dt.Rows(0)("UserPrefix")
        Next
    End Sub
    Private Sub frmUserinfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' LoadData must run first so the controls hold saved values before the password fields'
        ' visibility is set.
        LoadData()
        LoadChangePassword()
    End Sub
    Sub LoadChangePassword()
        ' Only the EDIT mode toggles the fields. In other modes they keep the visibility set in
        ' the designer.
        If Me.Tag = "EDIT" Then
            If CHK_Changepassword.CheckState = Windows.Forms.CheckState.Checked Then
                OP.Visible = True
                NP.Visible = True
                CP.Visible = True
                OldPasswordTxt.Visible = True
                NewPasswordTxt.Visible = True
                ConfirmPasswordTxt.Visible = True
            Else
                OP.Visible = False
                NP.Visible = False
                CP.Visible = False
                OldPasswordTxt.Visible = False
                NewPasswordTxt.Visible = False
                ConfirmPasswordTxt.Visible = False
            End If
        End If
    End Sub
    Private Sub CHK_Changepassword_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_Changepassword.CheckedChanged
        LoadChangePassword()
    End Sub
    Private Sub AccountTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles AccountTxt.KeyDown
        ' F5 opens the account search, and the extra filter text is handed to the dialog through
        ' AccessibleDescription.
        If e.KeyCode = Keys.F5 Then
            Dim frm2SearchDialog As New frmSEARCHDIALOG
            frm2SearchDialog.Tag = "ACCOUNT"
            frm2SearchDialog.StartPosition = FormStartPosition.CenterScreen
            frm2SearchDialog.AccessibleDescription = "And ISGroup=0 and accounttype=6"
            If frm2SearchDialog.ShowDialog = DialogResult.OK Then
                AccountTxt.Text = frm2SearchDialog.SEARCHTXT.Text
                ' The account ID is looked up by the chosen name, so the first matching ID is used
                ' when two accounts share a name.
                AccountTxt.Tag = SingleInteger("select id from master_account where name='" & SqlText(frm2SearchDialog.SEARCHTXT.Text) & "'", False)
            End If
        End If
    End Sub
    Private Sub UserTypeTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles UserTypeTxt.KeyDown
        ' Only Ctrl+T opens the user-rights search, and the chosen text replaces the user type.
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            If e.KeyCode = Keys.T Then
                Dim frm2SearchDialog As New frmSEARCHDIALOG
                frm2SearchDialog.Tag = "USERRIGHTS"
                frm2SearchDialog.StartPosition = FormStartPosition.CenterScreen
                frm2SearchDialog.AccessibleDescription = ""
                If frm2SearchDialog.ShowDialog = DialogResult.OK Then
                    UserTypeTxt.Text = frm2SearchDialog.SEARCHTXT.Text
                End If
            End If
        End If
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        Using frmpassword As New PASSWORDFORM
            If frmpassword.ShowDialog = DialogResult.OK Then
                ' The row is deleted only if the typed password matches at least one ADMIN or
                ' MANAGER user, i.e. the count is not 0.
                If Not 0 = SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & SqlText(frmpassword.TextBox1.Text) & "'", False) Then
                    If Cmd_Execute("Delete From Master_User Where ID='" & Val(IDTxt.Text) & "'") Then
                        Me.DialogResult = DialogResult.OK
                    End If
                End If
            End If
        End Using
    End Sub
End Class
