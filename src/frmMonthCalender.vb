''' <summary>
''' A modal date picker: it caps the calendar at MAINFORM.ValidDate when that is set and focuses the
''' calendar once shown. It closes with OK from the OK button or Enter, or Cancel from the cancel
''' button, and the title label acts as a drag handle.
''' </summary>
Public Class frmMonthCalender

#Region "ONLY Allow Drag Of Form..."

    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Releasing the label's mouse capture and sending a non-client button-down with the
            ' caption hit-test makes Windows treat the press as a title-bar grab, so the form
            ' follows the mouse.
            DefWndProc(Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero))
        End If
    End Sub
#End Region
    Private List As New Hashtable

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click


        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
    Private Sub frmMonthCalender_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An empty ValidDate skips this, leaving the calendar's own default maximum.
        If MAINFORM.ValidDate <> "" Then MCalender.MaxDate = MAINFORM.ValidDate
        MCalender.Font = New System.Drawing.Font("Times New Roman", 11!, System.Drawing.FontStyle.Regular)
        Return

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Return
    End Sub

    Private Sub frmMonthCalender_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focusing after Shown lets Enter and the arrow keys reach the calendar at once.
        MCalender.Focus()
    End Sub

    Private Sub MCalender_KeyDown(sender As Object, e As KeyEventArgs) Handles MCalender.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Setting DialogResult closes the dialog, just as the OK button does.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If
    End Sub
End Class
