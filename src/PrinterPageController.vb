Imports System.Drawing.Printing

''' <summary>
''' Prints a document to its printer page by page, as StandardPrintController does, for the program's print paths.
''' Under Mono, libgdiplus places the text of a printer page (a PostScript surface) without the page unit's scale, and
''' clips it where the unscaled text is not: each page is therefore given in points with a world transform of 72/100,
''' so that what the program draws in hundredths of an inch, text, lines and clipping alike, lands where it is drawn
''' (the fonts come out at 72% of their size). Elsewhere the page is left as the printer gives it.
''' </summary>
Public Class PrinterPageController
    Inherits StandardPrintController

    Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
        Dim G As Graphics = MyBase.OnStartPage(document, e)
        If G IsNot Nothing AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            G.PageUnit = GraphicsUnit.Point
            G.ResetTransform()
            G.ScaleTransform(72.0F / 100.0F, 72.0F / 100.0F)
        End If
        Return G
    End Function
End Class
