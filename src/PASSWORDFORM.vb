''' <summary>
''' Asks for a password. The caller reads TextBox1.Text after OK and checks it against
''' Master_User itself; this form checks nothing.
''' </summary>
Public Class PASSWORDFORM

    ''' <summary>
    ''' The form is also used as the default instance, which is hidden, not disposed, after each
    ''' ShowDialog; so the box is emptied every time the form is shown again.
    ''' </summary>
    Private Sub PASSWORDFORM_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            TextBox1.Text = ""
            TextBox1.Focus()
        End If
    End Sub

    Private Sub PASSWORDFORM_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextBox1.Focus()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub
End Class
