''' <summary>
''' Shows a small dialog whose buttons depend on the form's Tag text, read once when the form loads.
''' Tag is matched case-insensitively against fixed layout names, and each matching layout makes its
''' buttons visible and sizes them across Panel1. Any of the five buttons closes the form, passing
''' its DialogResult and its Name back on the form. Pressing Enter in txtBOX closes the form with
''' OK.
''' </summary>
Public Class Message_Box

    Private Sub Message_Box_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim msgString As String = "OK"
        Try
            ' If Tag is Nothing, ToString throws and the default "OK" layout is kept; an unmatched
            ' value leaves all blocks skipped.
            msgString = Me.Tag.ToString.ToUpper
        Catch ex As Exception
        End Try

        If msgString = "YES" Then
            Yes.Visible = True
            Yes.Dock = DockStyle.Fill
            Yes.Focus()
        End If

        If msgString = "NO" Then
            No.Visible = True
            No.Dock = DockStyle.Fill
            No.Focus()
        End If

        If msgString = "OK" Then
            OK.Visible = True
            OK.Dock = DockStyle.Fill
            OK.Focus()
        End If

        If msgString = "CANCEL" Then
            Cancel.Visible = True
            Cancel.Dock = DockStyle.Fill
            Cancel.Focus()
        End If

        If msgString = "YESNO" Then
            Yes.Visible = True
            No.Visible = True
            Yes.Dock = DockStyle.Left
            No.Dock = DockStyle.Left
            ' Math.Round rounds halves to even, so a Panel1 width of 301 gives 150 for each
            ' button.
            Yes.Width = Math.Round(Panel1.Width / 2, 0)
            No.Width = Math.Round(Panel1.Width / 2, 0)
            Yes.Focus()
        End If

        If msgString = "INPUTOKCANCEL" Then
            OK.Visible = True
            Cancel.Visible = True
            OK.Dock = DockStyle.Left
            Cancel.Dock = DockStyle.Left
            OK.Width = Math.Round(Panel1.Width / 2, 0)
            Cancel.Width = Math.Round(Panel1.Width / 2, 0)
            txtBOX.Focus()
        End If

        If msgString = "INPUTOKDELETECANCEL" Then
            OK.Visible = True
            Delete.Visible = True
            Cancel.Visible = True
            OK.Dock = DockStyle.Left
            Cancel.Dock = DockStyle.Left
            ' Each of the three buttons gets a third of the panel, e.g. 100 pixels when Panel1 is
            ' 300 wide.
            OK.Width = Math.Round(Panel1.Width / 3, 0)
            Cancel.Width = Math.Round(Panel1.Width / 3, 0)
            Delete.Width = Math.Round(Panel1.Width / 3, 0)
            txtBOX.Focus()
        End If

    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click, Cancel.Click, Yes.Click, No.Click, Delete.Click
        ' Keeps the clicked button's Name on the form after it closes, so buttons sharing a
        ' DialogResult can be told apart.
        Me.AccessibleName = sender.nAME
        Me.DialogResult = sender.DialogResulT
        Me.Close()
    End Sub

    Private Sub Message_Box_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' Focus is set again here because the form is now on screen.
        If txtBOX.Visible Then txtBOX.Focus()
    End Sub


    Private Sub TxtBOX_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtBOX.KeyDown
        Try
            ' Enter always gives OK and bypasses the button handler, so AccessibleName is not set.
            If e.KeyCode = Keys.Enter Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
