Partial Public Class Master_General_Accounts
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BTN_Refresh_Click(sender As Object, e As EventArgs) Handles BTN_Refresh.Click
        ' Refreshing reruns the whole Load handler, passing the button's sender and event
        ' arguments.
        Master_General_Accounts_Load(sender, e)
    End Sub
End Class
