Imports System.Drawing.Printing

''' <summary>
''' Sends ready-made text (a bill laid out in characters by the EVSANO designer) to a printer. The text is
''' printed as it stands, line by line in a fixed-pitch font, page after page; a form feed starts a new page.
''' A printer of that name that is not installed prints nothing (False), as the spooler refuses it.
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
            If szPrinterName = "" OrElse Not PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(szPrinterName) Then Return False
            Doc.PrinterSettings.PrinterName = szPrinterName
            Doc.PrintController = New PrinterPageController
            Doc.Print()
        End Using
        Return True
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
