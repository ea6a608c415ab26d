' Prints or previews the rows of the grid DGV as a paged table with a heading block, column
' headers and bordered cells. Print_BTN_Click runs first: it shows a print dialog, sets rows per
' page from the chosen orientation, stores each column's printed width in H_W, and sets the start
' row PN, end row TPN and page counter CPNumber from the chosen range. PrintDocument1_PrintPage
' then draws one page per call, advancing PN and CPNumber and asking for another page until TPN is
' passed, so Print_BTN_Click must reset those fields before each run. The navigation buttons move
' the shared preview control between pages using the 1-based number in BValue.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms.PrintDialog

Public Class PRINT_Preview_Control
    Private GridWidth As Int32 = 0
    Private DirPrint As Boolean = True
    Private PRowNumber As Int32 = 0
    ''' <summary>
    ''' Page number shown in each header as "CPNumber/PageNumber"; PrintPage increments it at each
    ''' page break, and PNumber compares against it to find the break.
    ''' </summary>
    Private CPNumber As Int32 = 0
    ''' <summary>
    ''' Total page count, the row count over P_Line rounded up; also the upper limit for BNext and
    ''' BLast and the ToPage handed to the next dialog.
    ''' </summary>
    Private PageNumber As Int32 = 0
    ''' <summary>
    ''' Rows per page: 48 in portrait and 33 in landscape, set only after the dialog closes with OK.
    ''' </summary>
    Private P_Line As Int32 = 0
    ''' <summary>
    ''' Maps column Name to printed width; PrintPage looks widths up by name, so every column,
    ''' hidden or not, gets an entry.
    ''' </summary>
    Private H_W As New Hashtable
    ''' <summary>
    ''' Any value other than "Portrait" starts the dialog in landscape.
    ''' </summary>
    Public Orientation As String = "Portrait"
    Public printtype As String = ""
    ''' <summary>
    ''' Runs the same setup with VLU "PREVIEW", which shows the document in OB_PC instead of sending
    ''' it to the printer.
    ''' </summary>
    Private Sub BTNPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPreview.Click
        Print_BTN_Click(sender, e, "PREVIEW")
    End Sub
    ''' <summary>
    ''' One preview control reused for every preview; the paging buttons set its StartPage.
    ''' </summary>
    Dim OB_PC As New PrintPreviewControl
    Dim G_Width As Integer = 0
    Dim G_Height As Integer = 0
    ''' <summary>
    ''' Index of the last grid row to print, inclusive; starts as the final row and is narrowed by
    ''' the chosen page range.
    ''' </summary>
    Dim TPN As Integer = 0
    Dim ReportTitle As String = ""
    ''' <summary>
    ''' Called with VLU "PREVIEW" from the preview button, or as the LPrint click handler with VLU
    ''' empty, which prints; any other VLU only configures the document. An empty Report_Title falls
    ''' back to Button2's text.
    ''' </summary>
    Public Sub Print_BTN_Click(ByVal sender As Object, ByVal e As System.EventArgs, Optional ByVal VLU As String = "", Optional ByVal Report_Title As String = "") Handles LPrint.Click
        Try
            DirPrint = True
            ReportTitle = Report_Title
            If ReportTitle = "" Then ReportTitle = Button2.Text
            GridWidth = 0

            ' PrintPage advances PN, so it is reset here before any range is applied.
            PN = 0
            TPN = DGV.RowCount - 1

            ' Cleared first because Add throws on a key left over from an earlier run.
            H_W.Clear()
            Dim W As Double = 0
            Dim H As Double = 0
            Dim PD As New PrintDialog

            Dim Fwight As Double = 0
            Dim ps As New PaperSize
            ps.RawKind = System.Drawing.Printing.PaperKind.Custom
            PD.UseEXDialog = True
            ' Only the dialog's starting orientation; the orientation the user leaves in the
            ' dialog decides the layout below.
            If Orientation = "Portrait" Then
                PD.PrinterSettings.DefaultPageSettings.Landscape = False
            Else
                PD.PrinterSettings.DefaultPageSettings.Landscape = True
            End If
            ' Preview offers no page-range choices in the dialog, so only printing can pick a
            ' range.
            If VLU = "PREVIEW" Then
                PD.AllowSomePages = False
                PD.AllowSelection = False
                PD.AllowCurrentPage = False
            Else
                PD.AllowSomePages = True
                PD.AllowSelection = True
                PD.AllowCurrentPage = True
            End If
            ' PageNumber still holds the count from the previous run here, 0 on the first.
            PD.PrinterSettings.ToPage = PageNumber
            Dim PPrName As String = ""
            If PD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Portrait uses W 1100 and H 750, so G_Width is 690 and 48 rows fit; landscape
                ' swaps them, giving G_Width 1040 and 33 rows. G_Width sizes the centred heading
                ' lines and places the time.
                If PD.PrinterSettings.DefaultPageSettings.Landscape = False Then
                    W = 1100
                    H = 750
                    P_Line = 48
                    PrintDocument1.DefaultPageSettings.Landscape = False
                Else
                    P_Line = 33
                    W = 750
                    H = 1100
                    PrintDocument1.DefaultPageSettings.Landscape = True
                End If

                G_Width = H - 60
                G_Height = W - 60

                Fwight = 0
                ' Sums FillWeight of visible columns only, so hidden columns take no share of the
                ' width below.
                For i As Integer = 0 To DGV.Columns.Count - 1
                    If DGV.Columns(i).Visible = False Then Continue For
                    Fwight = Fwight + Val(DGV.Columns(i).FillWeight)
                Next

                For i As Integer = 0 To DGV.Columns.Count - 1
                    If DGV.Columns(i).Visible = False Then
                        H_W.Add(DGV.Columns(i).Name, 0)
                    Else
                        GridWidth = GridWidth + DGV.Columns(i).Width
                        ' A column's width is its share of the visible FillWeight over H - 30. In
                        ' portrait, weight 10 of 100 gives 72. Hidden columns are stored as 0 so
                        ' lookups by name never miss. A repeated column Name makes Add throw, and
                        ' the whole print ends in the message box. The width is stored as an Integer: a
                        ' Double, passed late-bound, fits neither FillRectangle overload.
                        H_W.Add(DGV.Columns(i).Name, CInt(Math.Round((DGV.Columns(i).FillWeight / Fwight) * (H - 30), 0)))
                    End If
                Next
                ' Pages are rows over rows per page rounded up: 100 rows in portrait give ceil(100
                ' / 48) = 3.
                Dim PR = Math.Ceiling((DGV.Rows.Count * 1) / P_Line)
                PageNumber = Math.Round(PR, 0)
                Dim LeftMargin As Double = 50
                Dim TopMargin As Double = 50

                ps.Width = H
                Dim Width As Integer = 1100
                ps.Height = W
                PPrName = PD.PrinterSettings.PrinterName

                ' Each branch turns the chosen range into a row span. CurrentPage with BValue 2 in
                ' portrait gives PN 48, TPN min(95, last row) and CPNumber 2; Selection takes the
                ' same page from BValue. SomePages with FromPage 2 and ToPage 3 gives rows 48 to
                ' 143, clipped to the last row.
                If PD.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.AllPages Then
                    CPNumber = 1
                    PN = 0
                ElseIf PD.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.CurrentPage Then
                    PN = (Val(BValue.Text) - 1) * P_Line
                    TPN = Math.Min(PN + P_Line - 1, DGV.RowCount - 1)
                    ' With a whole page number in BValue, PN is a multiple of P_Line, so the
                    ' division yields that page number.
                    CPNumber = PN / P_Line + 1
                ElseIf PD.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.Selection Then
                    PN = (Val(BValue.Text) - 1) * P_Line
                    TPN = Math.Min(Val(BValue.Text) * P_Line - 1, DGV.RowCount - 1)
                    CPNumber = PN / P_Line + 1
                ElseIf PD.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages Then
                    PN = (PD.PrinterSettings.FromPage - 1) * P_Line
                    TPN = Math.Min(PD.PrinterSettings.ToPage * P_Line - 1, DGV.RowCount - 1)
                    CPNumber = PN / P_Line + 1
                End If
                PrintDocument1.DefaultPageSettings.PaperSize = ps
                PrintDocument1.DefaultPageSettings.PrinterSettings.PrinterName = PPrName
                PrintDocument1.DefaultPageSettings.Margins.Bottom = 0
                PrintDocument1.DefaultPageSettings.Margins.Top = 0
                PrintDocument1.DefaultPageSettings.Margins.Right = 0
                PrintDocument1.DefaultPageSettings.Margins.Left = 0
                PrintDocument1.DefaultPageSettings.PaperSize.Width = 827
                PrintDocument1.DefaultPageSettings.PaperSize.Height = 1169
                PRowNumber = 0

                ' OB_PC shows PrintDocument1 docked inside Panel2; its pages come from PrintPage
                ' when the control renders them.
                If VLU = "PREVIEW" Then
                    Try
                        OB_PC.Document = PrintDocument1
                        OB_PC.Zoom = 1.2
                        OB_PC.Dock = DockStyle.Fill
                        Panel2.Controls.Add(OB_PC)


                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally

                    End Try
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                ElseIf VLU = "" Then
                    ' Printed through the program's printer controller (Mono: the preview control leaves its own on the document).
                    PrintDocument1.PrintController = New PrinterPageController
                    PrintDocument1.Print()
                End If
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub



    ''' <summary>
    ''' Draws one page per call starting at row PN, using the fields set by Print_BTN_Click. Layout
    ''' is fixed: date, page counter and time at y 5, company name at 20, second line at 40, title
    ''' at 60, column headers at 80 and rows of height 20 below.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Try

            Dim leftMargin As Integer = 0
            Dim vLN As String = "|"
            Dim hLN As Integer = 60
            Dim cWidth As Integer = 25
            Dim cWidth1 As Integer = 25
            Dim cWidth2 As Integer = 25
            Dim hGridLine As Integer = hLN
            Dim vGridLine As Integer = cWidth1
            Dim StrF As New StringFormat
            ' Keeps the first format so it can be disposed at the end, since StrF is later pointed
            ' at StrFT or StrF_D.
            Dim StrF_N As StringFormat = StrF
            StrF.Alignment = StringAlignment.Near
            Dim StrFH As New StringFormat
            StrFH.Alignment = StringAlignment.Center
            Dim StrFT As New StringFormat
            StrFT.Alignment = StringAlignment.Far
            Dim StrF_D As New StringFormat
            Dim LW As Integer = 0
            Dim GridLineW As Integer = 0
            Dim TLeftMargin As Int32
            Dim Pen As Pen = Pens.Black
            Dim GridLinePen As Pen = Pens.Black
            Dim AlignMentText As String = ""
            Dim Value As String = ""
            Dim GValue As String = ""
            Dim Font5 As Font = New Font("Times New Roman", 11, FontStyle.Bold)
            Dim Font8 As Font = New Font("Times New Roman", 10, FontStyle.Bold)
            Dim Font10 As Font = New Font("Times New Roman", 9, FontStyle.Bold)
            Dim Font9 As Font = New Font("Times New Roman", 9, FontStyle.Regular)
            Dim Font7 As Font = New Font("Times New Roman", 8, FontStyle.Regular)


            e.Graphics.DrawString(Format(Now, "dd/MM/yyyy"), Font7, Brushes.Black, New RectangleF(60, 5, 100, 20), StrF)
            e.Graphics.DrawString(CPNumber & "/" & PageNumber, Font7, Brushes.Black, New RectangleF(G_Width / 2 + 20, 5, 80, 20), StrFH)
            e.Graphics.DrawString(Format(Now, "hh:mm ttt"), Font7, Brushes.Black, New RectangleF(G_Width, 5, 100, 20), StrFT)
            e.Graphics.DrawString(MAINFORM.CompanyName.Caption, Font5, Brushes.Black, New RectangleF(60, 20, G_Width, 40), StrFH)

            ' The text General_Class.SingleString gives for this query is drawn centred under the
            ' company name.
            e.Graphics.DrawString(General_Class.SingleString("Select City from Master_Company Where ID=1"), Font8, Brushes.Black, New RectangleF(60, 40, G_Width, 40), StrFH)
            e.Graphics.DrawString(ReportTitle, Font10, Brushes.Black, New RectangleF(60, 60, G_Width, 40), StrF)


            hGridLine = hLN
            vGridLine = 80

            ' A grid Tag of "*nh*" drops the header row, so data begins at y 80 instead of 110.
            If DGV.Tag <> "*nh*" Then
                For i As Integer = 0 To DGV.Columns.Count - 1
                    If DGV.Columns(i).Visible = False Then Continue For
                    ' Each visible column's header is a gray box of its H_W width, laid left to
                    ' right from x 60.
                    e.Graphics.FillRectangle(Brushes.LightGray, hGridLine, vGridLine, H_W(DGV.Columns(i).Name), 30)
                    e.Graphics.DrawString(DGV.Columns(i).HeaderText, Font10, Brushes.Black, New RectangleF(hGridLine, vGridLine, H_W(DGV.Columns(i).Name), 30), StrF)
                    e.Graphics.DrawRectangle(Pens.Black, hGridLine, vGridLine, H_W(DGV.Columns(i).Name), 30)
                    hGridLine = hGridLine + H_W(DGV.Columns(i).Name)
                Next
                vGridLine = 110
            End If

            Dim Global_Value As String = ""
            Dim Value1 As String = ""
            Dim Alignment As Int32 = 0
            ' The loop variable is the field PRowNumber; the loop runs from PN to TPN but exits
            ' early at the end of a page.
            For PRowNumber = PN To TPN

                hGridLine = hLN
                For i As Integer = 0 To DGV.Columns.Count - 1
                    If DGV.Columns(i).Visible = False Then Continue For

                    Alignment = 0
                    Try

                        ' A cell's own alignment wins; when unset, the column default decides.
                        ' Only BottomRight gives right alignment; every other value draws with the
                        ' default format.
                        If DGV.Rows(PRowNumber).Cells(i).Style.Alignment = DataGridViewContentAlignment.NotSet Then
                            If DGV.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight Then
                                StrF = StrFT
                            Else
                                StrF = StrF_D
                            End If
                        ElseIf DGV.Rows(PRowNumber).Cells(i).Style.Alignment = DataGridViewContentAlignment.BottomRight Then
                            StrF = StrFT
                        Else
                            StrF = StrF_D
                        End If
                        Global_Value = DGV.Rows(PRowNumber).Tag

                        Try
                            ' A cell tagged "*mc*" is skipped: no text, border or x advance. The
                            ' cell before it is widened by that column's width, held in Alignment,
                            ' so the two print as one box.
                            If DGV.Rows(PRowNumber).Cells(i).Tag = "*mc*" Then Continue For
                            If DGV.ColumnCount <> i + 1 Then
                                If DGV.Rows(PRowNumber).Cells(i + 1).Tag = "*mc*" Then Alignment = H_W(DGV.Columns(i + 1).Name)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            GValue = DGV.Rows(PRowNumber).Cells(i).Value
                            Value1 = DGV.Rows(PRowNumber).Cells(0).Value
                        Catch ex As Exception

                        End Try
                        ' Row style comes from the row Tag: the last grid row, "*sh*" and
                        ' "*total*" rows print bold 10; "*h*" rows print bold 9 centred across
                        ' G_Width from the cell's x, without borders; others print regular 9.
                        If DGV.Rows.Count - 1 = PRowNumber Or Global_Value = "*sh*" Then
                            e.Graphics.DrawString(DGV.Rows(PRowNumber).Cells(i).Value, Font8, Brushes.Black, New RectangleF(hGridLine, vGridLine, H_W(DGV.Columns(i).Name) + Alignment, 20), StrF)
                        ElseIf Global_Value = "*h*" Then
                            e.Graphics.DrawString(DGV.Rows(PRowNumber).Cells(i).Value, Font10, Brushes.Black, New RectangleF(hGridLine, vGridLine, G_Width, 20), StrFH)
                        ElseIf Global_Value = "*total*" Then
                            e.Graphics.DrawString(DGV.Rows(PRowNumber).Cells(i).Value, Font8, Brushes.Black, New RectangleF(hGridLine, vGridLine, H_W(DGV.Columns(i).Name) + Alignment, 20), StrF)
                        Else
                            e.Graphics.DrawString(DGV.Rows(PRowNumber).Cells(i).Value, Font9, Brushes.Black, New RectangleF(hGridLine, vGridLine, H_W(DGV.Columns(i).Name) + Alignment, 20), StrF)
                        End If
                    Catch ex As Exception

                    End Try

                    ' Errors while drawing a cell's text are ignored above, so its border and x
                    ' advance still happen.
                    If Global_Value <> "*h*" Then e.Graphics.DrawRectangle(Pens.Black, hGridLine, vGridLine, H_W(DGV.Columns(i).Name) + Alignment, 20)
                    hGridLine = hGridLine + H_W(DGV.Columns(i).Name) + Alignment
                Next
                vGridLine = vGridLine + 20
                ' PN moves with each drawn row so the next PrintPage call resumes after it.
                PN = PN + 1
                ' PNumber returns 1 when the row just drawn closes the current page: with P_Line
                ' 48 on page 1, after row index 47. HasMorePages is set only if rows up to TPN
                ' remain, and CPNumber moves on.
                If PNumber(PRowNumber + 1) = 1 Then
                    If PN < TPN + 1 Then e.HasMorePages = True
                    hGridLine = hLN
                    vGridLine = 100
                    PRowNumber = PRowNumber + 1
                    CPNumber = CPNumber + 1
                    Exit For
                End If
            Next
            Font5.Dispose()
            Font8.Dispose()
            Font10.Dispose()
            Font9.Dispose()
            Font7.Dispose()
            ' Disposes the original near format through StrF_N; StrF may point at StrFT or StrF_D,
            ' which are disposed on their own.
            StrF_N.Dispose()
            StrFH.Dispose()
            StrFT.Dispose()
            StrF_D.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns 1 exactly when a equals CPNumber * P_Line, e.g. 96 on page 2 in portrait; otherwise
    ''' 0.
    ''' </summary>
    Function PNumber(ByVal a) As Int32
        Dim APN As Int32
        APN = CPNumber * P_Line - a
        If APN = 0 Then Return 1
        Return 0
    End Function
    ''' <summary>
    ''' Next row index to draw, shared between Print_BTN_Click, which sets it, and PrintPage, which
    ''' advances it.
    ''' </summary>
    Dim PN As Int32 = 0


    ''' <summary>
    ''' BValue holds the shown page as a 1-based number while StartPage is 0-based, so each branch
    ''' sets StartPage to BValue minus 1. Next stops at PageNumber and Back stops at 1.
    ''' </summary>
    Private Sub BNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBack.Click, BFirst.Click, BLast.Click, BNext.Click
        If sender.Name = BNext.Name Then
            Try
                If PageNumber > Val(BValue.Text) Then
                    BValue.Text = Val(BValue.Text) + 1
                    OB_PC.StartPage = Val(BValue.Text) - 1
                End If
            Catch ex As Exception

            End Try
        ElseIf sender.Name = BBack.Name Then
            Try
                If Val(BValue.Text) > 1 Then
                    BValue.Text = Val(BValue.Text) - 1
                    OB_PC.StartPage = Val(BValue.Text) - 1
                End If
            Catch ex As Exception

            End Try

        ElseIf sender.Name = BFirst.Name Then
            BValue.Text = 1
            OB_PC.StartPage = 0
        ElseIf sender.Name = BLast.Name Then
            BValue.Text = PageNumber
            OB_PC.StartPage = PageNumber - 1
        End If
    End Sub

  
End Class
