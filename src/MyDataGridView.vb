''' <summary>
''' A DataGridView where Enter moves like Tab instead of going to the next row, in both grid and
''' dialog-key processing. Exceptions from the base grid's key handling are swallowed and treated as
''' unhandled keys.
''' </summary>
Public Class MyDataGridView
    Inherits DataGridView
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        If e.KeyCode = Keys.Enter Then
            Me.ProcessTabKey(e.KeyData)
            Return True
        Else
            Try
                Return MyBase.ProcessDataGridViewKey(e)
            Catch ex As Exception
                Return False
            Finally

            End Try
        End If
    End Function


    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = System.Windows.Forms.Keys.Return Then
            Me.ProcessTabKey(keyData)
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

End Class
