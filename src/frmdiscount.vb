''' <summary>
''' Discount entry dialog: Ctrl toggles a percent suffix on Nametxt, and Enter closes it with
''' DialogResult.OK for the caller to read the value.
''' </summary>
Public Class frmdiscount


    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles Nametxt.KeyDown
        If e.KeyCode = Keys.ControlKey Then
            If Nametxt.Text.Contains("%") = False Then
                Nametxt.Text = Val(Nametxt.Text) & "%"
            Else
                ' Val stops at the percent sign, so "10%" becomes "10".
                Nametxt.Text = Val(Nametxt.Text)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub frmdiscount_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.TopMost = True
        Nametxt.Focus()
    End Sub


End Class
