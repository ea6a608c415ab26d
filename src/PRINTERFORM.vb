Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System
Imports System.IO
Imports Newtonsoft.Json.Linq
Public Class PRINTERFORM
    Dim PRINTER_PATH As String = Application.StartupPath & "\PRINTER_NAME.TXT" 'pathname where the user has placed his file
    'The const below is the message that will be sent when clicking the left mouse button on the label
    'This will handle the "drag" effect of the form based on the label
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub BTN_SAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSAVE.Click
        'DECLARING THE OBJECT IN WHICH WE WILL WRITE
        Dim MYSTREAMWRITER As StreamWriter = Nothing
        Try
            ' The file is overwritten, not appended.
            MYSTREAMWRITER = New StreamWriter(PRINTER_PATH)
            MYSTREAMWRITER.Flush()
            MYSTREAMWRITER.Write(PRINTER1.Text & "," & PRINTER2.Text & "," & PRINTER3.Text & "," & PRINTER4.Text & "," & PRINTER5.Text)
            My.Settings.PRINTER1 = PRINTER1.Text
            My.Settings.PRINTER2 = PRINTER2.Text
            My.Settings.PRINTER3 = PRINTER3.Text
            My.Settings.PRINTER4 = PRINTER4.Text
            My.Settings.PRINTER5 = PRINTER5.Text
            MYSTREAMWRITER.Close()
            ' Setting DialogResult closes the modal dialog; if writing fails it stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            If MYSTREAMWRITER IsNot Nothing Then
                MYSTREAMWRITER.Close()
            End If
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PRINTERFORM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim READER As StreamReader = New StreamReader(PRINTER_PATH)
            ' The file holds the five names comma-joined in PRINTER1 to PRINTER5 order, so this
            ' order must match the write in the save handler.
            Dim PRINTERNAMES() = READER.ReadToEnd().Split(",")
            READER.Close()
            ' A missing file or one with fewer than five fields throws and is swallowed: the boxes
            ' filled so far keep their names and the rest stay blank.
            PRINTER1.Text = PRINTERNAMES(0)
            PRINTER2.Text = PRINTERNAMES(1)
            PRINTER3.Text = PRINTERNAMES(2)
            PRINTER4.Text = PRINTERNAMES(3)
            PRINTER5.Text = PRINTERNAMES(4)
        Catch ex As Exception

        End Try
       
        PRINTER1.Items.Clear()
        PRINTER2.Items.Clear()
        PRINTER3.Items.Clear()
        PRINTER4.Items.Clear()
        PRINTER5.Items.Clear()
        For i As Integer = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            PRINTER1.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
            PRINTER2.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
            PRINTER3.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
            PRINTER4.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
            PRINTER5.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
        Next
      
    End Sub

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        'If the mouse button pressed was the left one then send a virtual windows message that mimic a drag operation on the form by the label.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The label must release capture first, or Windows cannot take over the mouse for the
            ' drag.
            TITLELabel.Capture = False
            ' Sending &HA1 with HTCaption makes Windows treat the press as one on the caption bar,
            ' so dragging the label moves the form.
            Dim msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub


End Class
