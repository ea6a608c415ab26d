' Dialog that focuses a calendar when shown and closes with an OK result on the OK button or
' Enter.
Imports DevExpress.XtraEditors

Public Class frmMonthCalender_Latest
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2
    Private List As New Hashtable

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' On a form shown with ShowDialog, assigning DialogResult closes it and returns OK to the
        ' caller.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmMonthCalender_Latest_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        MCalender.Focus()
    End Sub

    Private Sub MCalender_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnOk_Click_1(sender As Object, e As EventArgs) Handles btnOk.Click

    End Sub
End Class
