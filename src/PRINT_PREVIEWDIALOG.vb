''' <summary>
''' Preview of one voucher's bill before it is printed. The caller fills PREVIEWPANEL and sets Tag
''' to the kind of bill:
''' "gui"    - a PrintPreviewControl over the graphics bill's PrintDocument (GUI_Voucher.PRINT);
''' "evsano" - the text bill's RichTextBox, with PREVIEWPANEL.Tag holding the page text and
'''            EVSANO_PrinterName the printer it goes to as raw text (EVSANO_Voucher.PRINT).
''' LPRODUCT shows the layout name, BTN_VNO the voucher number and BTN_BILLID the layout ID.
''' </summary>
Public Class PRINT_PREVIEWDIALOG
    ''' <summary>
    ''' Printer a text (EVSANO) bill is sent to when Print is pressed.
    ''' </summary>
    Public EVSANO_PrinterName As String = ""

    Private Sub PRINT_PREVIEWDIALOG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Whatever the caller placed in the panel fills it.
        For Each c As Control In PREVIEWPANEL.Controls
            c.Dock = DockStyle.Fill
        Next
        If Text = "" OrElse Text = "Print Preview" Then Text = "Print Preview - " & LPRODUCT.Text
        If BTN_VNO.Text <> "" Then BTN_VNO.Text = "VNo:" & BTN_VNO.Text
        If BTN_BILLID.Text <> "" Then BTN_BILLID.Text = "Bill:" & BTN_BILLID.Text
    End Sub

    ''' <summary>
    ''' The preview control the graphics bill was placed in, or Nothing for a text bill.
    ''' </summary>
    Private Function PreviewControl() As PrintPreviewControl
        For Each c As Control In PREVIEWPANEL.Controls
            If TypeOf c Is PrintPreviewControl Then Return DirectCast(c, PrintPreviewControl)
        Next
        Return Nothing
    End Function

    Private Sub BTN_Print_Click(sender As Object, e As EventArgs) Handles BTN_Print.Click
        If CStr(Tag).ToLower = "evsano" Then
            ' A text bill goes to its printer as raw text, as EVSANO_Voucher.PRINT sends it.
            Dim PageText As String = CStr(PREVIEWPANEL.Tag)
            If My.Forms.MAINFORM.PrinterArrayList.Count = 0 Then
                MsgBox("No Printers Available")
                Exit Sub
            ElseIf Not My.Forms.MAINFORM.PrinterArrayList.Contains(EVSANO_PrinterName) Then
                MsgBox(EVSANO_PrinterName & " Not Connected Properly" & vbCrLf & "Or Accessed By Other Resource")
                Exit Sub
            End If
            Try
                RawPrinterHelper.SendStringToPrinter(EVSANO_PrinterName, PageText)
            Catch ex As Exception
                MsgBox(EVSANO_PrinterName & " Printer Not Working...")
                Exit Sub
            End Try
        Else
            Dim PPC As PrintPreviewControl = PreviewControl()
            If PPC Is Nothing OrElse PPC.Document Is Nothing Then Exit Sub
            Using printdialog1 As New PrintDialog
                printdialog1.PrinterSettings = PPC.Document.PrinterSettings
                If printdialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
                PPC.Document.PrinterSettings.PrinterName = printdialog1.PrinterSettings.PrinterName
            End Using
            Try
                ' Printed through the program's printer controller (Mono: the preview control leaves its own on the document).
                PPC.Document.PrintController = New PrinterPageController
                PPC.Document.Print()
            Catch ex As Exception
                MsgBox(PPC.Document.PrinterSettings.PrinterName & " Printer Not Working...")
                Exit Sub
            End Try
        End If
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTN_Close_Click(sender As Object, e As EventArgs) Handles BTN_Close.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub PRINT_PREVIEWDIALOG_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Esc closes the preview.
        If e.KeyCode = Keys.Escape Then
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub
End Class
