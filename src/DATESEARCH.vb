''' <summary>
''' Modal date-picker dialog. Loading keeps it on top and caps the calendar at MAINFORM.ValidDate.
''' Showing it focuses the calendar. OK or Enter closes it with OK, Cancel closes it with Cancel,
''' and dragging the title label moves the borderless window.
''' </summary>
Public Class DATESEARCH
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2


    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releases the label's mouse capture so the window, not the label, handles the drag
            ' that follows.
            TITLELabel.Capture = False
            ' Wparam 2 matches HTCaption, so Windows treats the press as a title-bar click and
            ' moves the form.
            Dim msg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(2), IntPtr.Zero)
            Call Me.DefWndProc(msg)
        End If
    End Sub

    Private List As New Hashtable
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub DATESEARCH_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.TopMost = True
            ' If ValidDate cannot convert or breaks the calendar's range, the empty Catch keeps
            ' the default maximum.
            Me.MCalender.MaxDate = CDate(MAINFORM.ValidDate)
        Catch ex As Exception

        End Try
        Me.MCalender.Font = New Font("Times New Roman", 11, FontStyle.Regular)
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub DATESEARCH_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.MCalender.Focus()
    End Sub

    Private Sub MCalender_KeyDown(sender As Object, e As KeyEventArgs) Handles MCalender.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Setting DialogResult on a modal form closes it.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
End Class
