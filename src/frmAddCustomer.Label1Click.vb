Partial Class frmAddCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Does nothing when invoked, because the method body is empty.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

End Class
