' Keeps T_VNo in step with the voucher number box and shows the text of the page chosen in TSPage.
Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TVNo As DevExpress.XtraEditors.TextEdit

    Private Sub TVNo_TextChanged(sender As Object, e As EventArgs) Handles TVNo.TextChanged
        T_VNo = TVNo.Text
    End Sub

 
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TSPage.SelectedIndexChanged
        Try
            ' Non-numeric page text makes Val return 0; an index error is swallowed, leaving
            ' PRINTTEXT unchanged.
            PRINTTEXT.Text = _PageList(CInt(Val(TSPage.Text)))
        Catch ex As Exception
        End Try
    End Sub

End Class
