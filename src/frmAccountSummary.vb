''' <summary>
''' A form whose only code is an empty click handler for LAddress.
''' </summary>
Public Class frmAccountSummary

    ''' <summary>
    ''' The Handles clause, not the method name, binds this to LAddress.
    ''' </summary>
    Private Sub LabelControl3_Click(sender As Object, e As EventArgs) Handles LAddress.Click

    End Sub
End Class
