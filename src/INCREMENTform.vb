''' <summary>
''' One salary increment (Staffincrement_Body): staff account, date, amount and reason. frmIncrement
''' fills the fields when editing and saves the row itself; actions tells it "save" or "delete".
''' </summary>
Public Class INCREMENTform
    Public actions As String = ""

    Private Sub INCREMENTform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An account already in the Tag means an existing row, which can also be deleted.
        BTN_Delete.Visible = Val(AccountTxt.Tag) <> 0
    End Sub

    ''' <summary>F5 or a click on the account box lists the staff accounts (AccountType 6).</summary>
    Sub SearchAccount()
        Using FRM As New frmSEARCHDIALOG
            FRM.Tag = "ACCOUNT"
            FRM.AccessibleDescription = " and isgroup=0 and accounttype=6 "
            FRM.NameDATA = "STAFF"
            FRM.SearchValue = AccountTxt.Text
            If FRM.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If Val(FRM.SEARCHTXT.Tag) <> 0 Then
                    AccountTxt.Text = FRM.SEARCHTXT.Text
                    AccountTxt.Tag = Val(FRM.SEARCHTXT.Tag)
                End If
            End If
        End Using
    End Sub

    Private Sub AccountTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles AccountTxt.KeyDown
        If e.KeyCode = Keys.F5 Then SearchAccount()
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

    Private Sub AccountTxt_DoubleClick(sender As Object, e As EventArgs) Handles AccountTxt.DoubleClick
        SearchAccount()
    End Sub

    Private Sub Field_KeyDown(sender As Object, e As KeyEventArgs) Handles Amounttxt.KeyDown, Reasontxt.KeyDown, DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

    Private Sub BTN_Save_Click(sender As Object, e As EventArgs) Handles BTN_Save.Click
        If Val(AccountTxt.Tag) = 0 Then
            MsgBox("Please select the staff account (F5)")
            AccountTxt.Focus()
            Exit Sub
        End If
        If Val(Amounttxt.Text) = 0 Then
            MsgBox("Please enter the amount")
            Amounttxt.Focus()
            Exit Sub
        End If
        actions = "save"
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BTN_Delete_Click(sender As Object, e As EventArgs) Handles BTN_Delete.Click
        actions = "delete"
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
