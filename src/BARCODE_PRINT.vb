Imports System.Drawing.Printing

''' <summary>
''' Prints barcode labels for the lines of a purchase bill. DGV is the bill's grid (or a one-line
''' copy of it); each line with a product gives one label row here, with as many labels as its
''' quantity. A label holds the product, the batch number as a Code 39 barcode, the MRP and the
''' packing date (Pkdate).
''' </summary>
Public Class BARCODE_PRINT
    Public Packingdate As String = ""
    Public Pkdate As String = ""

    Private WithEvents LabelDocument As New PrintDocument
    Private PrintList As New List(Of String())
    Private PrintIndex As Integer = 0

    ''' <summary>The cell of the named column, or "" when the grid has no such column.</summary>
    Private Function Cell(ByVal Row As DataGridViewRow, ByVal Column As String) As String
        If DGV Is Nothing OrElse Not DGV.Columns.Contains(Column) Then Return ""
        Return Convert.ToString(Row.Cells(Column).Value)
    End Function

    Private Sub BARCODE_PRINT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PackingDatetxt.Text = Packingdate
        LGrid.Rows.Clear()
        If DGV Is Nothing Then Exit Sub
        For Each Row As DataGridViewRow In DGV.Rows
            If Row.IsNewRow Then Continue For
            Dim Product As String = Cell(Row, "Product")
            If Product = "" Then Continue For
            Dim Barcode As String = Cell(Row, "BatchNO")
            If Barcode = "" Then Barcode = Cell(Row, "Barcode")
            Dim Rate As String = Cell(Row, "MRPRate")
            If Val(Rate) = 0 Then Rate = Cell(Row, "SalesRate")
            Dim Copies As Integer = CInt(Val(Cell(Row, "Quantity")))
            If Copies < 1 Then Copies = 1
            LGrid.Rows.Add(Barcode, Product, Format(Val(Rate), "0.00"), Copies)
        Next
    End Sub

    Private Sub BTN_Print_Click(sender As Object, e As EventArgs) Handles BTN_Print.Click
        PrintList.Clear()
        For Each Row As DataGridViewRow In LGrid.Rows
            Dim Copies As Integer = CInt(Val(Convert.ToString(Row.Cells(LCopies.Name).Value)))
            For i As Integer = 1 To Copies
                PrintList.Add(New String() {Convert.ToString(Row.Cells(LBarcode.Name).Value), Convert.ToString(Row.Cells(LProduct.Name).Value), Convert.ToString(Row.Cells(LRate.Name).Value)})
            Next
        Next
        If PrintList.Count = 0 Then
            MsgBox("No labels to print")
            Exit Sub
        End If
        Pkdate = IIf(PackingDatetxt.Text.Trim = "", Pkdate, PackingDatetxt.Text.Trim)
        PrintIndex = 0
        Using Preview As New PrintPreviewDialog
            Preview.Document = LabelDocument
            Preview.ShowDialog()
        End Using
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub LabelDocument_BeginPrint(sender As Object, e As PrintEventArgs) Handles LabelDocument.BeginPrint
        PrintIndex = 0
    End Sub

    ''' <summary>Labels of 2 x 1 inch, three across, as many rows as fit on the page.</summary>
    Private Sub LabelDocument_PrintPage(sender As Object, e As PrintPageEventArgs) Handles LabelDocument.PrintPage
        Dim LabelW As Integer = 200, LabelH As Integer = 100
        Dim Across As Integer = Math.Max(1, e.MarginBounds.Width \ LabelW)
        Dim Down As Integer = Math.Max(1, e.MarginBounds.Height \ LabelH)
        Using NameFont As New Font("Arial", 7, FontStyle.Bold), SmallFont As New Font("Arial", 6)
            For r As Integer = 0 To Down - 1
                For c As Integer = 0 To Across - 1
                    If PrintIndex >= PrintList.Count Then
                        e.HasMorePages = False
                        Exit Sub
                    End If
                    Dim L() As String = PrintList(PrintIndex)
                    Dim X As Integer = e.MarginBounds.Left + c * LabelW
                    Dim Y As Integer = e.MarginBounds.Top + r * LabelH
                    e.Graphics.DrawString(L(1), NameFont, Brushes.Black, New RectangleF(X + 4, Y + 2, LabelW - 8, 14))
                    DrawCode39(e.Graphics, L(0), New Rectangle(X + 6, Y + 18, LabelW - 12, 45))
                    e.Graphics.DrawString(L(0), SmallFont, Brushes.Black, X + 6, Y + 64)
                    e.Graphics.DrawString("MRP: " & L(2), NameFont, Brushes.Black, X + 6, Y + 76)
                    If Pkdate <> "" Then e.Graphics.DrawString("PKD: " & Pkdate, SmallFont, Brushes.Black, X + LabelW \ 2, Y + 78)
                    PrintIndex += 1
                Next
            Next
        End Using
        e.HasMorePages = PrintIndex < PrintList.Count
    End Sub

    ''' <summary>
    ''' Code 39 widths of the nine elements (bar, space, bar, ...) of each character: n narrow,
    ''' w wide (three of them).
    ''' </summary>
    Private Shared ReadOnly Code39 As New Dictionary(Of Char, String) From {
        {"0"c, "nnnwwnwnn"}, {"1"c, "wnnwnnnnw"}, {"2"c, "nnwwnnnnw"}, {"3"c, "wnwwnnnnn"}, {"4"c, "nnnwwnnnw"},
        {"5"c, "wnnwwnnnn"}, {"6"c, "nnwwwnnnn"}, {"7"c, "nnnwnnwnw"}, {"8"c, "wnnwnnwnn"}, {"9"c, "nnwwnnwnn"},
        {"A"c, "wnnnnwnnw"}, {"B"c, "nnwnnwnnw"}, {"C"c, "wnwnnwnnn"}, {"D"c, "nnnnwwnnw"}, {"E"c, "wnnnwwnnn"},
        {"F"c, "nnwnwwnnn"}, {"G"c, "nnnnnwwnw"}, {"H"c, "wnnnnwwnn"}, {"I"c, "nnwnnwwnn"}, {"J"c, "nnnnwwwnn"},
        {"K"c, "wnnnnnnww"}, {"L"c, "nnwnnnnww"}, {"M"c, "wnwnnnnwn"}, {"N"c, "nnnnwnnww"}, {"O"c, "wnnnwnnwn"},
        {"P"c, "nnwnwnnwn"}, {"Q"c, "nnnnnnwww"}, {"R"c, "wnnnnnwwn"}, {"S"c, "nnwnnnwwn"}, {"T"c, "nnnnwnwwn"},
        {"U"c, "wwnnnnnnw"}, {"V"c, "nwwnnnnnw"}, {"W"c, "wwwnnnnnn"}, {"X"c, "nwnnwnnnw"}, {"Y"c, "wwnnwnnnn"},
        {"Z"c, "nwwnwnnnn"}, {"-"c, "nwnnnnwnw"}, {"."c, "wwnnnnwnn"}, {" "c, "nwwnnnwnn"}, {"$"c, "nwnwnwnnn"},
        {"/"c, "nwnwnnnwn"}, {"+"c, "nwnnnwnwn"}, {"%"c, "nnnwnwnwn"}, {"*"c, "nwnnwnwnn"}}

    ''' <summary>Draws the text as a Code 39 barcode (with its * start and stop) inside Box.</summary>
    Private Sub DrawCode39(ByVal G As Graphics, ByVal Text As String, ByVal Box As Rectangle)
        Dim Data As String = "*" & Text.ToUpper & "*"
        ' Each character is 6 narrow + 3 wide (3 narrow each) = 15 units, plus a narrow gap.
        Dim Units As Integer = 0
        For Each ch As Char In Data
            If Code39.ContainsKey(ch) Then Units += 16
        Next
        If Units = 0 Then Exit Sub
        Dim Narrow As Single = Box.Width / CSng(Units)
        Dim X As Single = Box.Left
        For Each ch As Char In Data
            If Not Code39.ContainsKey(ch) Then Continue For
            Dim P As String = Code39(ch)
            For k As Integer = 0 To 8
                Dim W As Single = IIf(P(k) = "w"c, Narrow * 3, Narrow)
                If k Mod 2 = 0 Then G.FillRectangle(Brushes.Black, X, Box.Top, W, Box.Height)
                X += W
            Next
            X += Narrow
        Next
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
