Imports System.Drawing.Printing

''' <summary>
''' Sends ready-made text (a bill laid out in characters by the EVSANO designer) to a printer. The text is
''' printed as it stands, line by line in a fixed-pitch font, page after page; a form feed starts a new page.
''' When no printer of that name is installed, the pages are shown in the print preview (PRINT_PREVIEWDIALOG) instead.
''' </summary>
Public Class RawPrinterHelper
    Private Text As String = ""
    Private Lines As New List(Of String)
    Private LineIndex As Integer

    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        Dim Helper As New RawPrinterHelper
        Helper.Text = If(szString, "")
        Using Doc As New PrintDocument
            Doc.DocumentName = "Bill"
            AddHandler Doc.BeginPrint, AddressOf Helper.Doc_BeginPrint
            AddHandler Doc.PrintPage, AddressOf Helper.Doc_PrintPage
            ' Only an installed printer is named: Mono fails on a PrinterName it does not know.
            If szPrinterName <> "" AndAlso PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(szPrinterName) Then
                Doc.PrinterSettings.PrinterName = szPrinterName
                Doc.Print()
            Else
                ' The pages are drawn onto page images here: Mono renders a PrintDocument (and so a
                ' PrintPreviewDialog) only for an installed printer.
                Using Preview As New PRINT_PREVIEWDIALOG
                    Preview.Text = If(szPrinterName, "") & " - Print Preview"
                    Preview.LPRODUCT.Text = If(szPrinterName, "")
                    Preview.PREVIEWPANEL.Controls.Add(Helper.PageImages(Doc))
                    Preview.ShowDialog()
                End Using
            End If
        End Using
        Return True
    End Function

    ''' <summary>The text's pages on A4 page images (1 pixel = 1/100 inch, 1 inch margins), one picture each.</summary>
    Private Function PageImages(ByVal Doc As PrintDocument) As Control
        Dim View As New FlowLayoutPanel With {.AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
        Doc_BeginPrint(Doc, New PrintEventArgs)
        Dim MorePages As Boolean = True
        While MorePages AndAlso View.Controls.Count < 500
            Dim Page As New Bitmap(827, 1169)
            Using G As Graphics = Graphics.FromImage(Page)
                G.Clear(Color.White)
                Dim E As New PrintPageEventArgs(G, New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), Doc.DefaultPageSettings)
                Doc_PrintPage(Doc, E)
                MorePages = E.HasMorePages
            End Using
            View.Controls.Add(New PictureBox With {.Image = Page, .SizeMode = PictureBoxSizeMode.AutoSize, .Name = "Page" & (View.Controls.Count + 1)})
        End While
        Return View
    End Function

    ''' <summary>Splits the text into lines; a form feed becomes a Nothing entry that ends the page.</summary>
    Private Sub Doc_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        Lines.Clear()
        LineIndex = 0
        Dim Pages() As String = Text.Split(Chr(12))
        For P As Integer = 0 To Pages.Length - 1
            If P > 0 Then Lines.Add(Nothing)
            Lines.AddRange(Pages(P).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf)))
        Next
    End Sub

    Private Sub Doc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Using PFont As New Font("Courier New", 10)
            Dim LineHeight As Single = PFont.GetHeight(e.Graphics)
            Dim Y As Single = e.MarginBounds.Top
            While LineIndex < Lines.Count
                If Lines(LineIndex) Is Nothing Then
                    LineIndex += 1
                    e.HasMorePages = LineIndex < Lines.Count
                    Exit Sub
                End If
                If Y + LineHeight > e.MarginBounds.Bottom AndAlso Y > e.MarginBounds.Top Then
                    e.HasMorePages = True
                    Exit Sub
                End If
                e.Graphics.DrawString(Lines(LineIndex), PFont, Brushes.Black, e.MarginBounds.Left, Y)
                Y += LineHeight
                LineIndex += 1
            End While
        End Using
        e.HasMorePages = False
    End Sub
End Class
