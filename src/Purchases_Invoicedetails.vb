''' <summary>
''' A modal dialog that puts focus on TBillno once shown, then moves it on each Enter through TDate,
''' tamount and ttype to OK_Button; either button sets DialogResult and closes, so the caller reads
''' the choice from ShowDialog.
''' </summary>
Public Class Purchases_Invoicedetails

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shown fires after the form is visible, when focus can take effect.
    ''' </summary>
    Private Sub Purchases_Invoicedetails_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TBillno.Focus()
    End Sub

    Private Sub TBillno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        TBillno.KeyDown, _
        TDate.KeyDown, tamount.KeyDown, ttype.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The sender is matched by control Name, resolved at run time because sender is
            ' Object.
            Select Case sender.Name
                Case TBillno.Name
                    TDate.Focus()
                Case TDate.Name
                    tamount.Focus()
                Case tamount.Name
                    ttype.Focus()
                Case ttype.Name
                    OK_Button.Focus()

            End Select
        End If
    End Sub

 
End Class
