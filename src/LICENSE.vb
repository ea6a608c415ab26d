''' <summary>
''' Activation dialog. Codetxt shows this machine's code (Sys_Security), which the owner needs to
''' issue a key. The key typed is stored with WriteSecurity and accepted only when CheckSecurity
''' then passes; no key is made here.
''' </summary>
Public Class LICENSE

    Private Sub LICENSE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Codetxt.Text = General_Class.Sys_Security()
        Catch ex As Exception
            Codetxt.Text = ""
        End Try
    End Sub

    Private Sub LICENSE_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Keytxt.Focus()
    End Sub

    Private Sub BTN_Activate_Click(sender As Object, e As EventArgs) Handles BTN_Activate.Click
        If Keytxt.Text.Trim = "" Then
            MsgBox("Please enter the licence key")
            Keytxt.Focus()
            Exit Sub
        End If
        General_Class.WriteSecurity(Keytxt.Text.Trim)
        If General_Class.CheckSecurity() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("Invalid licence key")
            Keytxt.SelectAll()
            Keytxt.Focus()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
