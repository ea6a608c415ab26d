' Stand-in for DevExpress.XtraPrinting and DevExpress.XtraPrintingLinks (DevExpress printing system): a
' PrintableComponentLink renders the rows of its linked GridControl or PivotGridControl, with the page header and footer
' texts, into a System.Drawing.Printing.PrintDocument; the preview window shows its pages drawn into bitmaps (so it
' works where no printer is installed), Print sends the document to the printer.
Imports System.Collections.Specialized
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    Public Enum BrickAlignment
        None = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    ''' <summary>Header texts, widths and display texts of the rows a grid or pivot shows (for printing/export).</summary>
    Friend Class PrintTable
        Public ReadOnly Headers As New List(Of String)()
        Public ReadOnly Widths As New List(Of Integer)()
        Public ReadOnly RightAligned As New List(Of Boolean)()
        Public ReadOnly Rows As New List(Of String())()
        Public Footer As String()
        Public Font As Font
        Public HeaderFont As Font
    End Class

    ''' <summary>One band of the page header or footer: up to three texts (left, centre, right).</summary>
    Public Class PageArea
        Public ReadOnly Property Content As New StringCollection()
        Public Property Font As Font
        Public Property LineAlignment As BrickAlignment = BrickAlignment.Near
    End Class

    Public Class PageHeaderArea
        Inherits PageArea
    End Class

    Public Class PageFooterArea
        Inherits PageArea
    End Class

    Public Class PageHeaderFooter
        Public Sub New()
            Me.New(New PageHeaderArea(), New PageFooterArea())
        End Sub

        Public Sub New(header As PageHeaderArea, footer As PageFooterArea)
            Me.Header = header
            Me.Footer = footer
        End Sub

        Public ReadOnly Property Header As PageHeaderArea
        Public ReadOnly Property Footer As PageFooterArea
    End Class

    Public Class XtraPageSettingsBase
        Public Property Landscape As Boolean
        Public Property PaperKind As PaperKind = PaperKind.A4
    End Class

    Public Class PrintingSystemBase
        Inherits Component

        Public ReadOnly Property PageSettings As New XtraPageSettingsBase()
    End Class

    Public Class PrintingSystem
        Inherits PrintingSystemBase

        Private _preview As PreviewForm

        ''' <summary>The window a link's ShowPreview shows this system's pages in (made again once closed).</summary>
        Public ReadOnly Property PreviewFormEx As PreviewForm
            Get
                If _preview Is Nothing OrElse _preview.IsDisposed Then _preview = New PreviewForm()
                Return _preview
            End Get
        End Property
    End Class

    ''' <summary>Prints a grid or pivot through a PrintingSystem: Component, PaperKind, Landscape, PageHeaderFooter.</summary>
    Public Class PrintableComponentLink
        Inherits DevExpress.XtraPrintingLinks.PrintableComponentLinkBase

        Public Sub New()
            MyBase.New(New PrintingSystem())
        End Sub

        Public Sub New(ps As PrintingSystemBase)
            MyBase.New(ps)
        End Sub
    End Class

    ''' <summary>The document a link prints: page header, column headers, rows, summary line and page footer.</summary>
    Friend Class ComponentPrintDocument
        Inherits PrintDocument

        Private ReadOnly _table As PrintTable
        Private ReadOnly _hf As PageHeaderFooter
        Private _next As Integer
        Private _page As Integer
        Private _pages As Integer
        Private _footerDone As Boolean

        Public Sub New(table As PrintTable, hf As PageHeaderFooter)
            _table = table
            _hf = hf
        End Sub

        ''' <summary>Paper size in hundredths of an inch (portrait) and orientation, used for the preview pages.</summary>
        Public PaperWidth As Integer = 827
        Public PaperHeight As Integer = 1169
        Public Landscape As Boolean
        Public MarginSize As Integer = 50

        ''' <summary>The lines of the table the pages print (headers, rows, total line), tab-separated.</summary>
        Public Function Lines() As String()
            Dim l As New List(Of String) From {String.Join(vbTab, _table.Headers.ToArray())}
            For Each r As String() In _table.Rows
                l.Add(String.Join(vbTab, r))
            Next
            If _table.Footer IsNot Nothing Then l.Add(String.Join(vbTab, _table.Footer))
            Return l.ToArray()
        End Function

        ''' <summary>Draws every page into a bitmap at 100 dpi (no printer needed).</summary>
        Public Function RenderPages() As List(Of Bitmap)
            Dim w As Integer = If(Landscape, PaperHeight, PaperWidth)
            Dim h As Integer = If(Landscape, PaperWidth, PaperHeight)
            Dim pageBounds As New Rectangle(0, 0, w, h)
            Dim marginBounds As New Rectangle(MarginSize, MarginSize, w - 2 * MarginSize, h - 2 * MarginSize)
            Dim pages As New List(Of Bitmap)()
            OnBeginPrint(New PrintEventArgs())
            Dim more As Boolean
            Do
                Dim bmp As New Bitmap(w, h)
                bmp.SetResolution(100, 100)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    g.PageUnit = GraphicsUnit.Pixel
                    Dim e As New PrintPageEventArgs(g, marginBounds, pageBounds, Nothing)
                    OnPrintPage(e)
                    more = e.HasMorePages
                End Using
                pages.Add(bmp)
            Loop While more AndAlso pages.Count < 2000
            OnEndPrint(New PrintEventArgs())
            Return pages
        End Function

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            _next = 0
            _page = 0
            _pages = 0
            _footerDone = False
            MyBase.OnBeginPrint(e)
        End Sub

        Private Function BodyFont() As Font
            If _table.Font IsNot Nothing Then Return _table.Font
            Return New Font("Tahoma", 8.0!)
        End Function

        Private Function HeaderFont() As Font
            If _hf.Header.Font IsNot Nothing Then Return _hf.Header.Font
            Return New Font("Tahoma", 10.0!, FontStyle.Bold)
        End Function

        Private Function FooterFont() As Font
            If _hf.Footer.Font IsNot Nothing Then Return _hf.Footer.Font
            Return New Font("Tahoma", 8.0!)
        End Function

        Private Function Slot(area As PageArea, i As Integer) As String
            If i < area.Content.Count Then Return ExpandText(area.Content(i))
            Return ""
        End Function

        Private Function ExpandText(s As String) As String
            If s Is Nothing Then Return ""
            ' Only these five placeholders are filled in. DevExpress also fills in [User Name],
            ' which here prints as written, like any other bracketed text.
            Return s.Replace("[Page # of Pages #]", "Page " & _page & " of " & _pages) _
                    .Replace("[Page #]", _page.ToString()) _
                    .Replace("[Pages #]", _pages.ToString()) _
                    .Replace("[Date Printed]", Date.Today.ToShortDateString()) _
                    .Replace("[Time Printed]", Date.Now.ToShortTimeString())
        End Function

        Private Function AreaHeight(g As Graphics, area As PageArea, font As Font, width As Integer) As Single
            Dim h As Single = 0
            For i As Integer = 0 To Math.Min(area.Content.Count, 3) - 1
                Dim t As String = ExpandText(area.Content(i))
                If t = "" Then Continue For
                h = Math.Max(h, g.MeasureString(t, font, width).Height)
            Next
            Return h
        End Function

        Private Sub DrawArea(g As Graphics, area As PageArea, font As Font, r As RectangleF)
            Dim aligns() As StringAlignment = {StringAlignment.Near, StringAlignment.Center, StringAlignment.Far}
            For i As Integer = 0 To 2
                Dim t As String = Slot(area, i)
                If t = "" Then Continue For
                Using sf As New StringFormat()
                    sf.Alignment = aligns(i)
                    Select Case area.LineAlignment
                        Case BrickAlignment.Center : sf.LineAlignment = StringAlignment.Center
                        Case BrickAlignment.Far : sf.LineAlignment = StringAlignment.Far
                        Case Else : sf.LineAlignment = StringAlignment.Near
                    End Select
                    g.DrawString(t, font, Brushes.Black, r, sf)
                End Using
            Next
        End Sub

        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim g As Graphics = e.Graphics
            ' A printer page (the preview's bitmaps have no page settings): under Mono libgdiplus places its text
            ' without the page unit's scale, so the page is given in points scaled to hundredths of an inch.
            If e.PageSettings IsNot Nothing AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
                g.PageUnit = GraphicsUnit.Point
                g.ResetTransform()
                g.ScaleTransform(72.0F / 100.0F, 72.0F / 100.0F)
            End If
            Dim m As Rectangle = e.MarginBounds
            Dim body As Font = BodyFont()
            Dim hFont As Font = HeaderFont()
            Dim fFont As Font = FooterFont()
            Dim bold As New Font(body, FontStyle.Bold)
            Dim headerH As Single = AreaHeight(g, _hf.Header, hFont, m.Width)
            Dim footerH As Single = Math.Max(AreaHeight(g, _hf.Footer, fFont, m.Width), fFont.GetHeight(g))
            Dim rowH As Single = body.GetHeight(g) + 4
            Dim colHeadH As Single = bold.GetHeight(g) + 6
            Dim usable As Single = m.Height - headerH - 10 - colHeadH - footerH - 10
            Dim perPage As Integer = Math.Max(1, CInt(Math.Floor(usable / rowH)))
            If _page = 0 Then
                Dim lines As Integer = _table.Rows.Count + If(_table.Footer IsNot Nothing, 1, 0)
                _pages = Math.Max(1, CInt(Math.Ceiling(lines / CDbl(perPage))))
            End If
            _page += 1

            Dim y As Single = m.Top
            DrawArea(g, _hf.Header, hFont, New RectangleF(m.Left, y, m.Width, headerH + 2))
            y += headerH + 10

            ' Column widths share the page width in the proportion of the grid's widths.
            Dim n As Integer = _table.Headers.Count
            Dim total As Single = 0
            For Each w As Integer In _table.Widths
                total += w
            Next
            Dim xs(n) As Single
            xs(0) = m.Left
            For i As Integer = 0 To n - 1
                xs(i + 1) = xs(i) + If(total > 0, _table.Widths(i) * m.Width / total, 0)
            Next

            Using sf As New StringFormat(StringFormatFlags.NoWrap)
                sf.Trimming = StringTrimming.EllipsisCharacter
                sf.LineAlignment = StringAlignment.Center
                For i As Integer = 0 To n - 1
                    sf.Alignment = If(_table.RightAligned(i), StringAlignment.Far, StringAlignment.Near)
                    g.DrawString(_table.Headers(i), bold, Brushes.Black, New RectangleF(xs(i) + 2, y, xs(i + 1) - xs(i) - 4, colHeadH), sf)
                Next
                y += colHeadH
                g.DrawLine(Pens.Black, m.Left, y, m.Right, y)

                Dim printed As Integer = 0
                While _next < _table.Rows.Count AndAlso printed < perPage
                    Dim r As String() = _table.Rows(_next)
                    For i As Integer = 0 To n - 1
                        sf.Alignment = If(_table.RightAligned(i), StringAlignment.Far, StringAlignment.Near)
                        g.DrawString(r(i), body, Brushes.Black, New RectangleF(xs(i) + 2, y + 2, xs(i + 1) - xs(i) - 4, rowH - 2), sf)
                    Next
                    y += rowH
                    _next += 1
                    printed += 1
                End While
                If _next >= _table.Rows.Count AndAlso _table.Footer IsNot Nothing AndAlso printed < perPage Then
                    g.DrawLine(Pens.Black, m.Left, y, m.Right, y)
                    For i As Integer = 0 To n - 1
                        sf.Alignment = If(_table.RightAligned(i), StringAlignment.Far, StringAlignment.Near)
                        g.DrawString(_table.Footer(i), bold, Brushes.Black, New RectangleF(xs(i) + 2, y + 2, xs(i + 1) - xs(i) - 4, rowH - 2), sf)
                    Next
                    _footerDone = True
                End If
            End Using

            DrawArea(g, _hf.Footer, fFont, New RectangleF(m.Left, m.Bottom - footerH, m.Width, footerH))
            e.HasMorePages = _next < _table.Rows.Count OrElse (_table.Footer IsNot Nothing AndAlso Not _footerDone)
            If _page >= _pages AndAlso e.HasMorePages Then _pages = _page + 1
        End Sub
    End Class

    ''' <summary>Preview window: the rendered pages one under the other, with Print and Close.</summary>
    Public Class PreviewForm
        Inherits Form

        Private _document As ComponentPrintDocument

        Friend Sub New(document As ComponentPrintDocument)
            Me.New()
            ShowPages(document)
        End Sub

        Public Sub New()
            Text = "Print Preview"
            Width = 900
            Height = 700
            StartPosition = FormStartPosition.CenterScreen
            Dim pagesPanel As New FlowLayoutPanel()
            pagesPanel.Name = "Pages"
            pagesPanel.Dock = DockStyle.Fill
            pagesPanel.AutoScroll = True
            pagesPanel.FlowDirection = FlowDirection.TopDown
            pagesPanel.WrapContents = False
            pagesPanel.BackColor = Color.DarkGray
            ' The bar holds only Print and Close. The DevExpress preview also zooms, moves between
            ' pages and exports, and this window does none of these.
            Dim bar As New ToolStrip()
            bar.Name = "PreviewBar"
            bar.Items.Add("Print", Nothing, AddressOf PrintClick).Name = "Print"
            bar.Items.Add("Close", Nothing, Sub(s, e) Close()).Name = "Close"
            Controls.Add(pagesPanel)
            Controls.Add(bar)
        End Sub

        ''' <summary>Shows the document's rendered pages one under the other.</summary>
        Friend Sub ShowPages(document As ComponentPrintDocument)
            _document = document
            Controls("Pages").Controls.Clear()
            For Each page As Bitmap In document.RenderPages()
                Dim pb As New PictureBox()
                pb.Image = page
                pb.SizeMode = PictureBoxSizeMode.AutoSize
                pb.Margin = New Padding(10)
                Controls("Pages").Controls.Add(pb)
            Next
        End Sub

        ''' <summary>Number of pages shown.</summary>
        Public ReadOnly Property PageCount As Integer
            Get
                Return Controls("Pages").Controls.Count
            End Get
        End Property

        ''' <summary>The table's lines the pages show: column headers, then each row, then the total line (tab-separated).</summary>
        Public ReadOnly Property Lines As String()
            Get
                Return _document.Lines()
            End Get
        End Property

        Private Sub PrintClick(sender As Object, e As EventArgs)
            Try
                _document.Print()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraPrintingLinks

    ''' <summary>A link printing a component (GridControl or PivotGridControl) through a PrintingSystem.</summary>
    Public Class PrintableComponentLinkBase
        Inherits Component

        Private _landscape As Boolean
        Private _document As DevExpress.XtraPrinting.ComponentPrintDocument

        Public Sub New(ps As DevExpress.XtraPrinting.PrintingSystemBase)
            PrintingSystem = If(ps, New DevExpress.XtraPrinting.PrintingSystem())
        End Sub

        Public ReadOnly Property PrintingSystem As DevExpress.XtraPrinting.PrintingSystemBase

        Public Property Component As IComponent

        Public Property PaperKind As PaperKind = PaperKind.A4

        Public Property Landscape As Boolean
            Get
                Return _landscape
            End Get
            Set(value As Boolean)
                _landscape = value
                PrintingSystem.PageSettings.Landscape = value
            End Set
        End Property

        ''' <summary>The page header and footer (a DevExpress.XtraPrinting.PageHeaderFooter).</summary>
        Public Property PageHeaderFooter As Object = New DevExpress.XtraPrinting.PageHeaderFooter()

        ''' <summary>Lays the linked component's rows out as a document.</summary>
        Public Sub CreateDocument()
            Dim table As DevExpress.XtraPrinting.PrintTable
            PrintingSystem.PageSettings.Landscape = _landscape
            PrintingSystem.PageSettings.PaperKind = PaperKind
            If TypeOf Component Is DevExpress.XtraGrid.GridControl Then
                Dim gc As DevExpress.XtraGrid.GridControl = DirectCast(Component, DevExpress.XtraGrid.GridControl)
                If gc.MainView IsNot Nothing Then gc.MainView.RaisePrintInitialize(PrintingSystem)
                table = gc.GetPrintTable()
            ElseIf TypeOf Component Is DevExpress.XtraPivotGrid.PivotGridControl Then
                table = DirectCast(Component, DevExpress.XtraPivotGrid.PivotGridControl).GetPrintTable()
            Else
                table = New DevExpress.XtraPrinting.PrintTable()
            End If
            Dim hf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
            If hf Is Nothing Then hf = New DevExpress.XtraPrinting.PageHeaderFooter()
            _document = New DevExpress.XtraPrinting.ComponentPrintDocument(table, hf)
            _document.DocumentName = If(Component IsNot Nothing AndAlso Component.Site IsNot Nothing, Component.Site.Name, "Document")
            Dim size As PaperSize = PaperSizeFor(PaperKind)
            _document.PaperWidth = size.Width
            _document.PaperHeight = size.Height
            _document.Landscape = PrintingSystem.PageSettings.Landscape
            Try
                ' Printer page settings (reading them fails where no printer is installed).
                _document.DefaultPageSettings.Landscape = _document.Landscape
                _document.DefaultPageSettings.PaperSize = size
                _document.DefaultPageSettings.Margins = New Margins(50, 50, 50, 50)
            Catch ex As Exception
            End Try
        End Sub

        Private Shared Function PaperSizeFor(kind As PaperKind) As PaperSize
            ' Only Letter, Legal, A5 and A3 have their own size here. Every other PaperKind is
            ' laid out and printed at A4's 827 by 1169 hundredths of an inch, whereas DevExpress
            ' uses the size of the kind chosen.
            Select Case kind
                Case PaperKind.Letter : Return New PaperSize("Letter", 850, 1100)
                Case PaperKind.Legal : Return New PaperSize("Legal", 850, 1400)
                Case PaperKind.A5 : Return New PaperSize("A5", 583, 827)
                Case PaperKind.A3 : Return New PaperSize("A3", 1169, 1654)
                Case Else : Return New PaperSize("A4", 827, 1169)
            End Select
        End Function

        ''' <summary>Shows the document in a preview window (not modal).</summary>
        Public Sub ShowPreview()
            CreateDocument()
            Dim ps = TryCast(PrintingSystem, DevExpress.XtraPrinting.PrintingSystem)
            Dim frm = If(ps IsNot Nothing, ps.PreviewFormEx, New DevExpress.XtraPrinting.PreviewForm())
            frm.ShowPages(_document)
            frm.Show()
        End Sub

        Public Sub ShowPreviewDialog()
            CreateDocument()
            Using frm As New DevExpress.XtraPrinting.PreviewForm(_document)
                frm.ShowDialog()
            End Using
        End Sub

        Public Sub Print()
            CreateDocument()
            _document.Print()
        End Sub
    End Class

End Namespace
