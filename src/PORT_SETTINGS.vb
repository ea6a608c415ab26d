' A dialog that edits five serial port options, restoring them on load from a comma-separated text
' file beside the executable and, on save, writing them back to that file and to the application
' settings. Dragging the title label moves the window.
Imports System.IO

Public Class PORT_SETTINGS
    Dim PRINTER_PATH As String = Application.StartupPath & "\PORT_NAME.TXT"

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BTN_SAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSAVE.Click
        Dim sw As StreamWriter = Nothing

        Try

            sw = New StreamWriter(PRINTER_PATH)
            sw.Flush()
            ' Field order must match the indexes read in the Load handler; a value containing a
            ' comma would shift later fields on reload.
            sw.Write(OPTION1.Text & "," & OPTION2.Text & "," & OPTION3.Text & "," & OPTION4.Text & "," & OPTION5.Text)


            ' Settings are assigned only after the file write succeeds, so a failed write leaves
            ' them unchanged and DialogResult unset.
            My.Settings.BaudRate = OPTION1.Text
            My.Settings.Databits = OPTION2.Text
            My.Settings.PortName = OPTION3.Text
            My.Settings.ParityBit = OPTION4.Text
            My.Settings.StopBit = OPTION5.Text

            sw.Close()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK


        Catch ex As Exception
            If sw IsNot Nothing Then sw.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PORT_SETTINGS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sr As StreamReader = Nothing
        Dim tmp As String
        Dim ary() As String
        Try
            sr = New StreamReader(PRINTER_PATH)
            tmp = sr.ReadToEnd
            ' A missing file or fewer than five fields throws into the catch, so boxes filled
            ' before the failure keep their new text.
            ary = tmp.Split(",")
            OPTION1.Text = ary(0)
            OPTION2.Text = ary(1)
            OPTION3.Text = ary(2)
            OPTION4.Text = ary(3)

            OPTION5.Text = ary(4)

            sr.Close()
        Catch ex As Exception
            If sr IsNot Nothing Then sr.Close()
        End Try

        OPTION1.Items.Clear()
        OPTION2.Items.Clear()
        OPTION3.Items.Clear()
        OPTION4.Items.Clear()
        OPTION5.Items.Clear()

        Try
            ' Only the third box gets choices; a failure listing ports is ignored, leaving it
            ' empty.
            For Each Port As String In System.IO.Ports.SerialPort.GetPortNames()
                OPTION3.Items.Add(Port)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Public Const WM_LBLKeyDown As Integer = &HA1 'This variable indicates that you pressed the mouse
    Public Const HTCaption As Integer = &H2  'This variable indicates the area where you push/press the mouse

    Private Sub TITLELabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Releasing capture and sending a caption-area button-down lets Windows run its normal
            ' window drag.
            Me.TITLELabel.Capture = False
            Dim msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
End Class
