' Stand-in for DevExpress.XtraGrid (the DevExpress WinForms data grid): GridControl is a UserControl hosting a
' System.Windows.Forms.DataGridView bound to its DataSource; GridView is the view over it (columns, row handles, cell
' values, focus, grouping as a sort, summaries in a footer line, events); GridColumn maps to a DataGridViewColumn.
' Only the members SelnoNix uses; designer-only settings just hold their values.
Imports System.IO
Imports System.Text
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>A grid control: a DataGridView showing the rows of DataSource through MainView (a GridView).</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly _grid As DataGridView
        Private ReadOnly _footer As Label
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _initializing As Boolean

        Public Sub New()
            _grid = New DataGridView()
            _grid.Dock = DockStyle.Fill
            _grid.AutoGenerateColumns = False
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.BackgroundColor = SystemColors.Window
            _grid.Name = "GridControlGrid"
            _footer = New Label()
            _footer.Dock = DockStyle.Bottom
            _footer.AutoSize = False
            _footer.Height = 22
            _footer.TextAlign = ContentAlignment.MiddleLeft
            _footer.BorderStyle = BorderStyle.FixedSingle
            _footer.Visible = False
            _footer.Name = "GridControlFooter"
            Controls.Add(_grid)
            Controls.Add(_footer)
        End Sub

        ''' <summary>The DataGridView that shows the rows.</summary>
        Friend ReadOnly Property Grid As DataGridView
            Get
                Return _grid
            End Get
        End Property

        ''' <summary>The grid's context menu opens on the rows as well.</summary>
        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            _grid.ContextMenuStrip = ContextMenuStrip
        End Sub

        Friend Sub SetFooter(text As String, font As Font)
            _footer.Text = text
            If font IsNot Nothing Then _footer.Font = font
            _footer.Visible = Not String.IsNullOrEmpty(text)
        End Sub

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If _mainView Is value Then Return
                _mainView = value
                If value IsNot Nothing Then
                    If value.GridControl IsNot Me Then value.GridControl = Me
                    If _dataSource IsNot Nothing AndAlso Not _initializing Then OnDataChanged()
                End If
            End Set
        End Property

        Public ReadOnly Property ViewCollection As New List(Of BaseView)()

        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)()

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If Not _initializing Then OnDataChanged()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                If _dataSource IsNot Nothing AndAlso Not _initializing Then OnDataChanged()
            End Set
        End Property

        Private Sub OnDataChanged()
            If _mainView Is Nothing Then
                Dim v As New GridView()
                v.Name = "gridView1"
                MainView = v
                Return
            End If
            _mainView.OnDataSourceChanged()
        End Sub

        ''' <summary>Header texts, widths and display texts of the shown rows, for printing and export.</summary>
        Friend Function GetPrintTable() As DevExpress.XtraPrinting.PrintTable
            If _mainView Is Nothing Then Return New DevExpress.XtraPrinting.PrintTable()
            Return _mainView.GetPrintTable()
        End Function

        Private Sub ExportRows(path As String)
            Dim sb As New StringBuilder()
            For Each r As String() In ExportLines(GetPrintTable())
                sb.AppendLine(String.Join(vbTab, r))
            Next
            File.WriteAllText(path, sb.ToString(), Encoding.UTF8)
        End Sub

        ''' <summary>The column headers, the shown rows and the summary line, as the exports write them.</summary>
        Private Shared Function ExportLines(t As DevExpress.XtraPrinting.PrintTable) As List(Of String())
            Dim l As New List(Of String()) From {t.Headers.ToArray()}
            l.AddRange(t.Rows)
            If t.Footer IsNot Nothing Then l.Add(t.Footer)
            Return l
        End Function

        ''' <summary>Writes the shown rows as a PDF (PdfPig, Helvetica 8): the grid's column widths fitted to an A4 page, turned when they are wide.</summary>
        Public Sub ExportToPdf(filePath As String)
            Dim t As DevExpress.XtraPrinting.PrintTable = GetPrintTable()
            Dim total As Double = Math.Max(1, t.Widths.Sum())
            Dim landscape As Boolean = total * 0.75 > 515
            Dim scale As Double = Math.Min(0.75, If(landscape, 762, 515) / total)
            Dim doc As New UglyToad.PdfPig.Writer.PdfDocumentBuilder()
            Dim font = doc.AddStandard14Font(UglyToad.PdfPig.Fonts.Standard14Fonts.Standard14Font.Helvetica)
            Dim page As UglyToad.PdfPig.Writer.PdfPageBuilder = Nothing
            Dim y As Double = 0
            For Each r As String() In ExportLines(t)
                If y < 40 Then
                    page = doc.AddPage(UglyToad.PdfPig.Content.PageSize.A4, Not landscape)
                    y = page.PageSize.Height - 40
                End If
                Dim x As Double = 40
                For i As Integer = 0 To r.Length - 1
                    Dim w As Double = t.Widths(i) * scale
                    ' Helvetica writes Latin-1 only (a City typed in the customer window is Tamil): other characters as "?".
                    Dim s As String = New String(If(r(i), "").Select(Function(ch) If(AscW(ch) < 256, ch, "?"c)).ToArray())
                    ' A text wider than its column is cut to it, as the grid's cell shows it.
                    Dim width As Func(Of Double) = Function() If(s = "", 0, page.MeasureText(s, 8, New UglyToad.PdfPig.Core.PdfPoint(0, 0), font).Last().EndBaseLine.X)
                    Do While s <> "" AndAlso width() > w - 4
                        s = s.Substring(0, s.Length - 1)
                    Loop
                    Dim at As Double = x + 2
                    If t.RightAligned(i) AndAlso s <> "" Then at = x + w - 2 - width()
                    page.AddText(s, 8, New UglyToad.PdfPig.Core.PdfPoint(at, y), font)
                    x += w
                Next
                y -= 12
            Next
            File.WriteAllBytes(filePath, doc.Build())
        End Sub

        ''' <summary>Writes the shown rows to a workbook's sheet (NPOI), a cell each; the numbers of right-aligned columns as numbers.</summary>
        Private Sub ExportBook(book As NPOI.SS.UserModel.IWorkbook, filePath As String)
            Dim t As DevExpress.XtraPrinting.PrintTable = GetPrintTable()
            Dim sheet = book.CreateSheet("Sheet1")
            Dim lines As List(Of String()) = ExportLines(t)
            For n As Integer = 0 To lines.Count - 1
                Dim row = sheet.CreateRow(n)
                For i As Integer = 0 To lines(n).Length - 1
                    Dim s As String = If(lines(n)(i), "")
                    If n > 0 AndAlso t.RightAligned(i) AndAlso IsNumeric(s) Then row.CreateCell(i).SetCellValue(CDbl(s)) Else row.CreateCell(i).SetCellValue(s)
                Next
            Next
            Using fs As FileStream = File.Create(filePath)
                book.Write(fs)
            End Using
        End Sub

        Public Sub ExportToXls(filePath As String)
            ExportBook(New NPOI.HSSF.UserModel.HSSFWorkbook(), filePath)
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            ExportBook(New NPOI.XSSF.UserModel.XSSFWorkbook(), filePath)
        End Sub

        Public Sub ExportToText(filePath As String)
            ExportRows(filePath)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _dataSource IsNot Nothing Then OnDataChanged()
        End Sub
    End Class

    ''' <summary>A summary (sum, count...) over a column's values.</summary>
    Public Class GridSummaryItem
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property SummaryType As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Public Property Tag As Object

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
    End Class

    ''' <summary>A column's footer summary; setting it refreshes the grid's footer line.</summary>
    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Private _column As GridColumn
        Private _type As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Private _format As String = ""

        Friend Sub New(column As GridColumn)
            _column = column
        End Sub

        Public Sub New()
        End Sub

        Public Shadows Property SummaryType As DevExpress.Data.SummaryItemType
            Get
                Return _type
            End Get
            Set(value As DevExpress.Data.SummaryItemType)
                _type = value
                MyBase.SummaryType = value
                If _column IsNot Nothing AndAlso _column.View IsNot Nothing Then _column.View.InvalidateFooter()
            End Set
        End Property

        Public Shadows Property DisplayFormat As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = If(value, "")
                MyBase.DisplayFormat = _format
                If _column IsNot Nothing AndAlso _column.View IsNot Nothing Then _column.View.InvalidateFooter()
            End Set
        End Property
    End Class

    ''' <summary>A summary shown for each group of rows.</summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Property ShowInGroupColumnFooter As GridColumn

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridGroupSummaryItem)

        Public Overloads Function Add(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String) As GridGroupSummaryItem
            Dim item As New GridGroupSummaryItem(summaryType, fieldName, showInGroupColumnFooter, displayFormat)
            Add(item)
            Return item
        End Function

        Public Overloads Function Add(summaryType As DevExpress.Data.SummaryItemType, fieldName As String) As GridGroupSummaryItem
            Return Add(summaryType, fieldName, Nothing, "")
        End Function
    End Class

    ''' <summary>Finds the DataTable behind a data source (DataTable, DataView, DataSet + member, BindingSource).</summary>
    Friend Module GridDataHelper
        Friend Function ResolveTable(source As Object, member As String) As DataTable
            If source Is Nothing Then Return Nothing
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable)
            If TypeOf source Is DataView Then Return DirectCast(source, DataView).Table
            If TypeOf source Is BindingSource Then
                Dim bs As BindingSource = DirectCast(source, BindingSource)
                If Not String.IsNullOrEmpty(bs.DataMember) Then Return ResolveTable(bs.DataSource, bs.DataMember)
                Return ResolveTable(bs.DataSource, member)
            End If
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = DirectCast(source, DataSet)
                If Not String.IsNullOrEmpty(member) AndAlso ds.Tables.Contains(member) Then Return ds.Tables(member)
                If ds.Tables.Count > 0 Then Return ds.Tables(0)
                Return Nothing
            End If
            If TypeOf source Is IListSource Then
                Dim lst As IList = DirectCast(source, IListSource).GetList()
                If TypeOf lst Is DataView Then Return DirectCast(lst, DataView).Table
            End If
            Return Nothing
        End Function

        ''' <summary>Decimal value of a cell for sums, or Nothing when it holds no number.</summary>
        Friend Function ToNumber(value As Object) As Decimal?
            If value Is Nothing OrElse value Is DBNull.Value Then Return Nothing
            If TypeOf value Is Boolean Then Return Nothing
            Try
                If TypeOf value Is String Then
                    Dim d As Decimal
                    If Decimal.TryParse(DirectCast(value, String), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
                    Return Nothing
                End If
                Return Convert.ToDecimal(value)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function
    End Module

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Enum FilterPopupMode
        [Default] = 0
        List = 1
        CheckedList = 2
        DateSmart = 3
        DateAlt = 4
        Custom = 5
    End Enum

    Public Class OptionsColumn
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class OptionsColumnFilter
        Public Property FilterPopupMode As FilterPopupMode = FilterPopupMode.Default
    End Class

    Public Class OptionsEditForm
        Public Property StartNewRow As Boolean
    End Class

    ''' <summary>A grid column: FieldName binds it to a field of the data source; shown as a DataGridViewColumn.</summary>
    Public Class GridColumn
        Inherits Component

        Private _view As GridView
        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _name As String = ""
        Private _width As Integer = 75
        Private _visibleIndex As Integer = -1
        Private ReadOnly _summaryItem As GridColumnSummaryItem

        Public Sub New()
            _summaryItem = New GridColumnSummaryItem(Me)
            AddHandler AppearanceCell.Changed, AddressOf OnAppearanceChanged
            AddHandler AppearanceHeader.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            If _view IsNot Nothing Then _view.OnColumnChanged(Me)
        End Sub

        ''' <summary>The DataGridViewColumn showing this column (set by the view).</summary>
        Friend Property GridCol As DataGridViewColumn

        Friend Sub Attach(view As GridView)
            _view = view
        End Sub

        Public ReadOnly Property View As GridView
            Get
                Return _view
            End Get
        End Property

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If _view IsNot Nothing Then _view.OnColumnChanged(Me)
            End Set
        End Property

        Friend Function GetCaption() As String
            If _caption <> "" Then Return _caption
            If _fieldName <> "" Then Return _fieldName
            Return _name
        End Function

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                If _view IsNot Nothing Then _view.OnColumnsChanged()
            End Set
        End Property

        ''' <summary>Key of the column's values: the field name, or the name for a column without one.</summary>
        Friend ReadOnly Property Key As String
            Get
                If _fieldName <> "" Then Return _fieldName
                Return _name
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = Math.Max(value, 0)
                If _view IsNot Nothing Then _view.OnColumnChanged(Me)
            End Set
        End Property

        Friend Sub SetWidthFromGrid(value As Integer)
            _width = value
        End Sub

        Public ReadOnly Property VisibleWidth As Integer
            Get
                If Visible Then Return _width
                Return 0
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                If _view IsNot Nothing Then Return _view.VisibleColumnOrder.Contains(Me)
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If _view IsNot Nothing Then
                    _view.SetColumnVisible(Me, value)
                ElseIf value Then
                    If _visibleIndex < 0 Then _visibleIndex = Integer.MaxValue
                Else
                    _visibleIndex = -1
                End If
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                If _view IsNot Nothing Then Return _view.VisibleColumnOrder.IndexOf(Me)
                If _visibleIndex = Integer.MaxValue Then Return 0
                Return _visibleIndex
            End Get
            Set(value As Integer)
                If _view IsNot Nothing Then
                    _view.SetColumnVisibleIndex(Me, value)
                Else
                    _visibleIndex = If(value < 0, -1, value)
                End If
            End Set
        End Property

        ''' <summary>Position asked for before the column joined a view (-1 hidden).</summary>
        Friend ReadOnly Property PendingVisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If _view Is Nothing Then Return -1
                Return _view.Columns.IndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                Return _summaryItem
            End Get
        End Property

        ''' <summary>Groups the view's rows by this column (the stand-in keeps equal values together by sorting).</summary>
        Public Sub Group()
            If _view IsNot Nothing Then _view.GroupByColumn(Me)
        End Sub

        ''' <summary>
        ''' The stub makes GroupIndex read-only: a column joins grouping only through Group(), and
        ''' nothing removes it until the data source changes. In DevExpress, GroupIndex can be set,
        ''' which groups or ungroups the column.
        ''' </summary>
        Public ReadOnly Property GroupIndex As Integer
            Get
                If _view Is Nothing Then Return -1
                Return _view.GroupIndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()
        Public ReadOnly Property OptionsEditForm As New OptionsEditForm()
        Public Property UnboundType As DevExpress.Data.UnboundColumnType = DevExpress.Data.UnboundColumnType.Bound
        Public Property UnboundExpression As String = ""
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property ImageAlignment As StringAlignment = StringAlignment.Near
        Public Property Tag As Object

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    ''' <summary>The columns of a view; Item(index) by position, Item(fieldName) by field name.</summary>
    Public Class GridColumnCollection
        Implements IEnumerable(Of GridColumn)

        Private ReadOnly _view As GridView
        Private ReadOnly _items As New List(Of GridColumn)()

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridColumn
            Get
                Return _items(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c As GridColumn In _items
                If String.Equals(c.FieldName, fieldName, StringComparison.Ordinal) Then Return c
            Next
            For Each c As GridColumn In _items
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(columnName As String) As GridColumn
            For Each c As GridColumn In _items
                If String.Equals(c.Name, columnName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function IndexOf(column As GridColumn) As Integer
            Return _items.IndexOf(column)
        End Function

        Public Function Add(column As GridColumn) As GridColumn
            AddCore(column)
            _view.OnColumnsChanged()
            Return column
        End Function

        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn()
            c.FieldName = fieldName
            c.Name = "col" & fieldName
            Return Add(c)
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c As GridColumn In columns
                AddCore(c)
            Next
            _view.OnColumnsChanged()
        End Sub

        Private Sub AddCore(column As GridColumn)
            If column Is Nothing OrElse _items.Contains(column) Then Return
            _items.Add(column)
            Dim pending As Integer = column.PendingVisibleIndex
            column.Attach(_view)
            If pending >= 0 Then _view.SetColumnVisibleIndex(column, pending, False)
        End Sub

        Public Sub Remove(column As GridColumn)
            If _items.Remove(column) Then
                _view.SetColumnVisible(column, False, False)
                column.Attach(Nothing)
                _view.OnColumnsChanged()
            End If
        End Sub

        Public Sub Clear()
            For Each c As GridColumn In _items
                c.Attach(Nothing)
            Next
            _items.Clear()
            _view.VisibleColumnOrder.Clear()
            _view.OnColumnsChanged()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridColumn) Implements IEnumerable(Of GridColumn).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum GridAnimationType
        [Default] = 0
        AnimateAllContent = 1
        AnimateFocusedItem = 2
        NeverAnimate = 3
    End Enum

    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)
    Public Delegate Sub PrintInitializeEventHandler(sender As Object, e As PrintInitializeEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    ''' <summary>Asks for (IsGetData) or hands over (IsSetData) the value of an unbound column in one row.</summary>
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs

        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, value As Object, isGetData As Boolean, row As Object)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.IsGetData = isGetData
            Me.Row = row
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
        Public ReadOnly Property Row As Object
        Public Property Value As Object
    End Class

    Public Class PrintInitializeEventArgs
        Inherits EventArgs

        Public Sub New(printingSystem As DevExpress.XtraPrinting.PrintingSystemBase)
            Me.PrintingSystem = printingSystem
        End Sub

        Public ReadOnly Property PrintingSystem As DevExpress.XtraPrinting.PrintingSystemBase
    End Class

    ''' <summary>Base of the grid's views: the link to the GridControl, printing and key/click events.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As Global.DevExpress.XtraGrid.GridControl

        Public Property Name As String = ""

        Public Property GridControl As Global.DevExpress.XtraGrid.GridControl
            Get
                Return _gridControl
            End Get
            Set(value As Global.DevExpress.XtraGrid.GridControl)
                If _gridControl Is value Then Return
                _gridControl = value
                OnGridControlChanged()
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Public Event PrintInitialize As PrintInitializeEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event DoubleClick As EventHandler

        Friend Sub RaisePrintInitialize(ps As DevExpress.XtraPrinting.PrintingSystemBase)
            RaiseEvent PrintInitialize(Me, New PrintInitializeEventArgs(ps))
        End Sub

        Protected Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub

        Protected Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Overridable Sub OnGridControlChanged()
        End Sub

        Friend Overridable Sub OnDataSourceChanged()
        End Sub

        Friend MustOverride Function GetPrintTable() As DevExpress.XtraPrinting.PrintTable

        Public Overridable Sub RefreshData()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>What a row indicator cell shows.</summary>
    Public Class IndicatorObjectInfoArgs
        Public Property DisplayText As String
        Public Property ImageIndex As Integer = -1
        Public Property Bounds As Rectangle
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        None = 0
        CellFocus = 1
        RowFocus = 2
        RowFullFocus = 3
    End Enum

    Public Enum GroupFooterShowMode
        Hidden = 0
        VisibleIfExpanded = 1
        VisibleAlways = 2
    End Enum

    Public Enum NewItemRowPosition
        None = 0
        Top = 1
        Bottom = 2
    End Enum

    Public Delegate Sub CustomRowCellEditEventHandler(sender As Object, e As CustomRowCellEditEventArgs)
    Public Delegate Sub RowIndicatorCustomDrawEventHandler(sender As Object, e As RowIndicatorCustomDrawEventArgs)

    Public Class CustomRowCellEditEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, repositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.RepositoryItem = repositoryItem
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property RepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, graphics As Graphics, bounds As Rectangle)
            Me.RowHandle = rowHandle
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.Info = New ViewInfo.IndicatorObjectInfoArgs()
            Me.Info.Bounds = bounds
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Info As ViewInfo.IndicatorObjectInfoArgs
        Public Property Handled As Boolean
    End Class

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowGroupedColumns As Boolean
        ''' <summary>
        ''' Ignored by the stub: the footer line shows whenever a visible column has a summary,
        ''' since SetFooter shows it for any non-empty text. DevExpress shows the view footer only
        ''' when ShowFooter is True.
        ''' </summary>
        Public Property ShowFooter As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property AnimationType As GridAnimationType = GridAnimationType.Default
        Public Property WaitAnimationOptions As DevExpress.XtraEditors.WaitAnimationOptions
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowDeleteRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindMode As DevExpress.XtraEditors.FindMode
        Public Property SearchInPreview As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridOptionsPrint
        Public Property RtfPageHeader As String = ""
        Public Property RtfPageFooter As String = ""
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Row As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property FooterPanel As New DevExpress.Utils.AppearanceObject()
    End Class

    ''' <summary>
    ''' The grid's table view. Row handles are positions in the shown order (0 .. RowCount - 1) over a DataView of the
    ''' bound table; values of unbound columns, and values a bound field cannot take, are kept per row.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        Private Const InvalidRowHandle As Integer = Integer.MinValue

        Private ReadOnly _columns As GridColumnCollection
        Private ReadOnly _visibleOrder As New List(Of GridColumn)()
        Private ReadOnly _groupColumns As New List(Of GridColumn)()
        Private ReadOnly _cellValues As New Dictionary(Of DataRow, Dictionary(Of String, Object))()
        Private _table As DataTable
        Private _dv As DataView
        Private _autoColumns As Boolean
        Private _hooked As DataGridView
        Private _footerDirty As Boolean
        Private _indicatorWidth As Integer = -1
        Private _updatingGrid As Boolean

        Public Sub New()
            _columns = New GridColumnCollection(Me)
            AddHandler Appearance.HeaderPanel.Changed, AddressOf OnAppearanceChanged
            AddHandler Appearance.Row.Changed, AddressOf OnAppearanceChanged
            AddHandler Appearance.FooterPanel.Changed, AddressOf OnAppearanceChanged
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Friend ReadOnly Property VisibleColumnOrder As List(Of GridColumn)
            Get
                Return _visibleOrder
            End Get
        End Property

        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation()
        Public ReadOnly Property OptionsFind As New GridOptionsFind()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        ''' <summary>
        ''' Only kept in the stub: nothing computes or shows these items. DevExpress shows group
        ''' summaries in group rows or group footers.
        ''' </summary>
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection()
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property GroupFormat As String = "{0}: [#image]{1} {2}"

        Public Property IndicatorWidth As Integer
            Get
                Return _indicatorWidth
            End Get
            Set(value As Integer)
                _indicatorWidth = value
                ApplyOptions()
            End Set
        End Property

        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
        Public Event CustomRowCellEditForEditing As CustomRowCellEditEventHandler
        Public Event CustomDrawRowIndicator As RowIndicatorCustomDrawEventHandler

        Private ReadOnly Property Grid As DataGridView
            Get
                If GridControl Is Nothing Then Return Nothing
                Return GridControl.Grid
            End Get
        End Property

#Region "binding"
        Friend Overrides Sub OnGridControlChanged()
            Dim g As DataGridView = Grid
            If _hooked Is g Then Return
            If _hooked IsNot Nothing Then
                RemoveHandler _hooked.CellFormatting, AddressOf Grid_CellFormatting
                RemoveHandler _hooked.CellValueChanged, AddressOf Grid_CellValueChanged
                RemoveHandler _hooked.CellBeginEdit, AddressOf Grid_CellBeginEdit
                RemoveHandler _hooked.CellPainting, AddressOf Grid_CellPainting
                RemoveHandler _hooked.DataError, AddressOf Grid_DataError
                RemoveHandler _hooked.ColumnWidthChanged, AddressOf Grid_ColumnWidthChanged
                RemoveHandler _hooked.KeyDown, AddressOf Grid_KeyDown
                RemoveHandler _hooked.DoubleClick, AddressOf Grid_DoubleClick
                RemoveHandler _hooked.Paint, AddressOf Grid_Paint
            End If
            _hooked = g
            If g Is Nothing Then Return
            AddHandler g.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler g.CellValueChanged, AddressOf Grid_CellValueChanged
            AddHandler g.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler g.CellPainting, AddressOf Grid_CellPainting
            AddHandler g.DataError, AddressOf Grid_DataError
            AddHandler g.ColumnWidthChanged, AddressOf Grid_ColumnWidthChanged
            AddHandler g.KeyDown, AddressOf Grid_KeyDown
            AddHandler g.DoubleClick, AddressOf Grid_DoubleClick
            AddHandler g.Paint, AddressOf Grid_Paint
            BuildGridColumns()
            ApplyOptions()
        End Sub

        Friend Overrides Sub OnDataSourceChanged()
            Dim gc As Global.DevExpress.XtraGrid.GridControl = GridControl
            If gc Is Nothing Then Return
            _cellValues.Clear()
            _groupColumns.Clear()
            _table = GridDataHelper.ResolveTable(gc.DataSource, gc.DataMember)
            If _table Is Nothing Then
                _dv = Nothing
            ElseIf TypeOf gc.DataSource Is DataView Then
                _dv = DirectCast(gc.DataSource, DataView)
            Else
                _dv = New DataView(_table)
            End If
            If _table IsNot Nothing Then
                If _columns.Count = 0 Then
                    PopulateColumns()
                ElseIf _autoColumns AndAlso Not SameFields() Then
                    PopulateColumns()
                End If
            End If
            _updatingGrid = True
            Try
                Dim g As DataGridView = Grid
                g.DataSource = Nothing
                BuildGridColumns()
                If _dv IsNot Nothing Then g.DataSource = _dv Else g.DataSource = gc.DataSource
            Finally
                _updatingGrid = False
            End Try
            ApplyOptions()
            InvalidateFooter()
        End Sub

        Private Function SameFields() As Boolean
            If _columns.Count <> _table.Columns.Count Then Return False
            For i As Integer = 0 To _table.Columns.Count - 1
                If Not String.Equals(_columns(i).FieldName, _table.Columns(i).ColumnName, StringComparison.OrdinalIgnoreCase) Then Return False
            Next
            Return True
        End Function

        ''' <summary>Makes one visible column for each field of the data source (named "col" + field name).</summary>
        Public Sub PopulateColumns()
            If _table Is Nothing AndAlso GridControl IsNot Nothing Then _table = GridDataHelper.ResolveTable(GridControl.DataSource, GridControl.DataMember)
            If _table Is Nothing Then Return
            Dim cols As New List(Of GridColumn)()
            For Each dc As DataColumn In _table.Columns
                Dim c As New GridColumn()
                c.FieldName = dc.ColumnName
                c.Caption = dc.Caption
                c.Name = "col" & dc.ColumnName
                c.Visible = True
                cols.Add(c)
            Next
            _columns.Clear()
            _columns.AddRange(cols.ToArray())
            _autoColumns = True
        End Sub

        ''' <summary>A look-up column: its cells show and take the editor's display text.</summary>
        Private Shared Function IsLookUp(c As GridColumn) As Boolean
            Return TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase
        End Function

        Private Function IsBound(c As GridColumn) As Boolean
            Return _table IsNot Nothing AndAlso c.FieldName <> "" AndAlso _table.Columns.Contains(c.FieldName)
        End Function

        Private Sub BuildGridColumns()
            Dim g As DataGridView = Grid
            If g Is Nothing Then Return
            Dim wasUpdating As Boolean = _updatingGrid
            _updatingGrid = True
            Try
                g.Columns.Clear()
                For Each c As GridColumn In _columns
                    Dim dc As New DataGridViewTextBoxColumn()
                    If IsLookUp(c) Then dc.CellTemplate = New LookUpCell()
                    dc.Name = If(c.Name <> "", c.Name, c.Key)
                    dc.HeaderText = c.GetCaption()
                    If IsBound(c) Then dc.DataPropertyName = _table.Columns(c.FieldName).ColumnName
                    dc.Width = Math.Max(c.Width, 5)
                    dc.Visible = False
                    dc.Tag = c
                    If c.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False Then dc.SortMode = DataGridViewColumnSortMode.NotSortable
                    If c.AppearanceCell.HasFont Then dc.DefaultCellStyle.Font = c.AppearanceCell.Font
                    If c.AppearanceHeader.HasFont Then dc.HeaderCell.Style.Font = c.AppearanceHeader.Font
                    ' In the stub, ImageAlignment Far right-aligns the column's cell text, and
                    ' GetPrintTable marks such a column right-aligned for exports. In DevExpress,
                    ' ImageAlignment places the image in the column header and leaves cell text
                    ' alignment to AppearanceCell.
                    If c.ImageAlignment = StringAlignment.Far Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    If Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly Then dc.ReadOnly = True
                    c.GridCol = dc
                    g.Columns.Add(dc)
                Next
                ApplyColumnOrder()
            Finally
                _updatingGrid = wasUpdating
            End Try
        End Sub

        Private Sub ApplyColumnOrder()
            Dim g As DataGridView = Grid
            If g Is Nothing Then Return
            For i As Integer = 0 To _visibleOrder.Count - 1
                Dim dc As DataGridViewColumn = _visibleOrder(i).GridCol
                If dc Is Nothing OrElse dc.DataGridView IsNot g Then Continue For
                dc.Visible = True
                dc.DisplayIndex = i
            Next
            For Each c As GridColumn In _columns
                If c.GridCol IsNot Nothing AndAlso c.GridCol.DataGridView Is g AndAlso Not _visibleOrder.Contains(c) Then c.GridCol.Visible = False
            Next
        End Sub

        Private Sub ApplyOptions()
            Dim g As DataGridView = Grid
            If g Is Nothing Then Return
            g.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly
            Dim allowAdd As Boolean
            Select Case CInt(OptionsBehavior.AllowAddRows)
                Case CInt(DevExpress.Utils.DefaultBoolean.False)
                    allowAdd = False
                Case CInt(DevExpress.Utils.DefaultBoolean.Default)
                    ' Top and Bottom both just allow the DataGridView's new row, which always sits
                    ' after the last row. DevExpress places its new item row at the position
                    ' chosen.
                    allowAdd = OptionsView.NewItemRowPosition <> NewItemRowPosition.None
                Case Else
                    allowAdd = True
            End Select
            g.AllowUserToAddRows = allowAdd AndAlso Not g.ReadOnly AndAlso (_dv Is Nothing OrElse _dv.AllowNew)
            g.RowHeadersVisible = OptionsView.ShowIndicator
            If _indicatorWidth >= 4 Then g.RowHeadersWidth = _indicatorWidth
            If Appearance.HeaderPanel.HasFont Then g.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
            If Appearance.Row.HasFont Then g.DefaultCellStyle.Font = Appearance.Row.Font
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            ApplyOptions()
            InvalidateFooter()
        End Sub

        Public Overrides Sub EndInit()
            ApplyOptions()
        End Sub

        Friend Sub OnColumnsChanged()
            If Not _updatingGrid Then BuildGridColumns()
        End Sub

        Friend Sub OnColumnChanged(c As GridColumn)
            Dim dc As DataGridViewColumn = c.GridCol
            If dc Is Nothing OrElse dc.DataGridView Is Nothing Then Return
            Dim wasUpdating As Boolean = _updatingGrid
            _updatingGrid = True
            Try
                dc.HeaderText = c.GetCaption()
                dc.Width = Math.Max(c.Width, 5)
                If c.AppearanceCell.HasFont Then dc.DefaultCellStyle.Font = c.AppearanceCell.Font
                If c.AppearanceHeader.HasFont Then dc.HeaderCell.Style.Font = c.AppearanceHeader.Font
            Finally
                _updatingGrid = wasUpdating
            End Try
            InvalidateFooter()
        End Sub

        Friend Sub SetColumnVisible(c As GridColumn, value As Boolean, Optional apply As Boolean = True)
            If value Then
                If Not _visibleOrder.Contains(c) Then _visibleOrder.Add(c)
            Else
                _visibleOrder.Remove(c)
            End If
            If apply Then ApplyColumnOrder() : InvalidateFooter()
        End Sub

        Friend Sub SetColumnVisibleIndex(c As GridColumn, value As Integer, Optional apply As Boolean = True)
            _visibleOrder.Remove(c)
            If value >= 0 Then _visibleOrder.Insert(Math.Min(value, _visibleOrder.Count), c)
            If apply Then ApplyColumnOrder() : InvalidateFooter()
        End Sub

        Friend Sub GroupByColumn(c As GridColumn)
            If Not _groupColumns.Contains(c) Then _groupColumns.Add(c)
            ApplyGroupSort()
        End Sub

        Friend Function GroupIndexOf(c As GridColumn) As Integer
            Return _groupColumns.IndexOf(c)
        End Function

        Private Sub ApplyGroupSort()
            If _dv Is Nothing Then Return
            Dim parts As New List(Of String)()
            For Each c As GridColumn In _groupColumns
                If IsBound(c) Then parts.Add("[" & _table.Columns(c.FieldName).ColumnName.Replace("]", "\]") & "] ASC")
            Next
            Try
                _dv.Sort = String.Join(", ", parts.ToArray())
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' The stub's body is empty because it builds no group rows. DevExpress expands every group
        ''' row here.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>
        ''' The stub's body is empty because it builds no group rows. DevExpress collapses every
        ''' group row here.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub

        Public Overrides Sub RefreshData()
            Dim g As DataGridView = Grid
            If g IsNot Nothing Then g.Invalidate()
            InvalidateFooter()
        End Sub
#End Region

#Region "rows and values"
        ''' <summary>Number of data rows shown.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                If _dv Is Nothing Then Return 0
                Return _dv.Count
            End Get
        End Property

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        ''' <summary>
        ''' The stub returns the handle unchanged because it has no group rows, so a handle already
        ''' is a visible position. In DevExpress, group rows with negative handles share the visible
        ''' order when rows are grouped, so the two numbers can differ.
        ''' </summary>
        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return rowHandle
        End Function

        ''' <summary>Row handle of the row at the given position of the data source.</summary>
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            If _table Is Nothing OrElse dataSourceIndex < 0 OrElse dataSourceIndex >= _table.Rows.Count Then Return InvalidRowHandle
            Dim row As DataRow = _table.Rows(dataSourceIndex)
            For i As Integer = 0 To _dv.Count - 1
                If _dv(i).Row Is row Then Return i
            Next
            Return InvalidRowHandle
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            If Not IsDataRow(rowHandle) Then Return Nothing
            Return _dv(rowHandle).Row
        End Function

        Private Function ResolveColumn(fieldName As String) As GridColumn
            Dim c As GridColumn = _columns.ColumnByFieldName(fieldName)
            If c Is Nothing Then c = _columns.ColumnByName(fieldName)
            Return c
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing OrElse Not IsDataRow(rowHandle) Then Return Nothing
            Return GetValue(_dv(rowHandle).Row, column)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If Not IsDataRow(rowHandle) Then Return Nothing
            Dim c As GridColumn = ResolveColumn(fieldName)
            If c IsNot Nothing Then Return GetValue(_dv(rowHandle).Row, c)
            If _table.Columns.Contains(fieldName) Then Return _dv(rowHandle).Row(fieldName)
            Return Nothing
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing OrElse Not IsDataRow(rowHandle) Then Return
            SetValue(_dv(rowHandle).Row, column, value)
            AfterValueSet(rowHandle, column, value)
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            If Not IsDataRow(rowHandle) Then Return
            Dim c As GridColumn = ResolveColumn(fieldName)
            If c IsNot Nothing Then
                SetRowCellValue(rowHandle, c, value)
            ElseIf _table.Columns.Contains(fieldName) Then
                Try
                    _dv(rowHandle).Row(fieldName) = If(value, DBNull.Value)
                Catch ex As Exception
                End Try
            End If
        End Sub

        Private Sub AfterValueSet(rowHandle As Integer, column As GridColumn, value As Object)
            Dim g As DataGridView = Grid
            If g IsNot Nothing AndAlso rowHandle < g.Rows.Count Then g.InvalidateRow(rowHandle)
            InvalidateFooter()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Private Function StoredValue(row As DataRow, key As String, ByRef found As Boolean) As Object
            Dim d As Dictionary(Of String, Object) = Nothing
            found = False
            If _cellValues.TryGetValue(row, d) AndAlso d.ContainsKey(key) Then
                found = True
                Return d(key)
            End If
            Return Nothing
        End Function

        Private Sub StoreValue(row As DataRow, key As String, value As Object)
            Dim d As Dictionary(Of String, Object) = Nothing
            If Not _cellValues.TryGetValue(row, d) Then
                d = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                _cellValues(row) = d
            End If
            d(key) = value
        End Sub

        Private Sub ForgetValue(row As DataRow, key As String)
            Dim d As Dictionary(Of String, Object) = Nothing
            If _cellValues.TryGetValue(row, d) Then d.Remove(key)
        End Sub

        Private Function GetValue(row As DataRow, column As GridColumn) As Object
            Dim found As Boolean
            Dim stored As Object = StoredValue(row, column.Key, found)
            If IsBound(column) Then
                If found Then Return stored
                If row.RowState = DataRowState.Deleted OrElse row.RowState = DataRowState.Detached Then Return Nothing
                Return row(column.FieldName)
            End If
            Dim e As New CustomColumnDataEventArgs(column, _table.Rows.IndexOf(row), stored, True, row)
            RaiseEvent CustomUnboundColumnData(Me, e)
            Return e.Value
        End Function

        Private Sub SetValue(row As DataRow, column As GridColumn, value As Object)
            If IsBound(column) Then
                Try
                    row(column.FieldName) = If(value, DBNull.Value)
                    ForgetValue(row, column.Key)
                Catch ex As Exception
                    ' The field cannot hold the value (e.g. "12.50.Cr" in a number column): the grid keeps it for the row.
                    StoreValue(row, column.Key, value)
                End Try
                Return
            End If
            StoreValue(row, column.Key, value)
            RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(column, _table.Rows.IndexOf(row), value, False, row))
        End Sub

        Friend Function GetDisplayText(rowHandle As Integer, column As GridColumn) As String
            Return FormatValue(column, GetRowCellValue(rowHandle, column))
        End Function

        Private Function FormatValue(column As GridColumn, value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If IsLookUp(column) Then Return column.ColumnEdit.GetDisplayText(value)
            If column.DisplayFormat.FormatString <> "" Then
                Dim fs As String = column.DisplayFormat.FormatString
                Try
                    If fs.Contains("{0") Then Return String.Format(fs, value)
                Catch ex As FormatException
                End Try
                Return column.DisplayFormat.GetDisplayText(value)
            End If
            If TypeOf value Is DateTime Then
                Dim d As DateTime = DirectCast(value, DateTime)
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToShortDateString()
            End If
            Return Convert.ToString(value)
        End Function
#End Region

#Region "focus and editing"
        Public Property FocusedRowHandle As Integer
            Get
                Dim g As DataGridView = Grid
                If g IsNot Nothing AndAlso g.CurrentCell IsNot Nothing Then Return g.CurrentCell.RowIndex
                If RowCount > 0 Then Return 0
                Return InvalidRowHandle
            End Get
            Set(value As Integer)
                Dim g As DataGridView = Grid
                If g Is Nothing OrElse value < 0 OrElse value >= g.Rows.Count Then Return
                Dim col As GridColumn = FocusedColumn
                Try
                    If col IsNot Nothing AndAlso col.GridCol IsNot Nothing AndAlso col.GridCol.Visible Then
                        g.CurrentCell = g.Rows(value).Cells(col.GridCol.Index)
                    Else
                        For Each dc As DataGridViewColumn In g.Columns
                            If dc.Visible Then g.CurrentCell = g.Rows(value).Cells(dc.Index) : Exit For
                        Next
                    End If
                Catch ex As Exception
                End Try
            End Set
        End Property

        ''' <summary>The column of the focused cell (the first shown column until a cell is focused).</summary>
        Public Property FocusedColumn As GridColumn
            Get
                Dim g As DataGridView = Grid
                If g IsNot Nothing AndAlso g.CurrentCell IsNot Nothing Then
                    Dim c As GridColumn = TryCast(g.Columns(g.CurrentCell.ColumnIndex).Tag, GridColumn)
                    If c IsNot Nothing Then Return c
                End If
                If _visibleOrder.Count > 0 Then Return _visibleOrder(0)
                Return Nothing
            End Get
            Set(value As GridColumn)
                Dim g As DataGridView = Grid
                If g Is Nothing OrElse value Is Nothing OrElse value.GridCol Is Nothing OrElse Not value.GridCol.Visible Then Return
                Dim r As Integer = FocusedRowHandle
                If r < 0 OrElse r >= g.Rows.Count Then Return
                Try
                    g.CurrentCell = g.Rows(r).Cells(value.GridCol.Index)
                Catch ex As Exception
                End Try
            End Set
        End Property

        Public Function GetFocusedValue() As Object
            Return GetRowCellValue(FocusedRowHandle, FocusedColumn)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Sub MoveFirst()
            If RowCount > 0 Then FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            If RowCount > 0 Then FocusedRowHandle = RowCount - 1
        End Sub

        ''' <summary>Adds an empty row to the data source and focuses it.</summary>
        Public Sub AddNewRow()
            ' The stub ends the new row's edit at once and focuses it by its position, so the row
            ' gets an ordinary handle from 0 up and is already in the DataView. In DevExpress, the
            ' added row keeps the new item row handle until it is posted.
            If _dv Is Nothing Then Return
            Try
                Dim drv As DataRowView = _dv.AddNew()
                drv.EndEdit()
                Dim h As Integer = -1
                For i As Integer = _dv.Count - 1 To 0 Step -1
                    If _dv(i).Row Is drv.Row Then h = i : Exit For
                Next
                If h >= 0 Then FocusedRowHandle = h
            Catch ex As Exception
            End Try
            InvalidateFooter()
        End Sub

        ''' <summary>Deletes the rows that hold selected cells (or the focused row).</summary>
        Public Sub DeleteSelectedRows()
            Dim g As DataGridView = Grid
            If g Is Nothing OrElse _dv Is Nothing Then Return
            Dim rows As New List(Of DataRow)()
            For Each cell As DataGridViewCell In g.SelectedCells
                If IsDataRow(cell.RowIndex) AndAlso Not rows.Contains(_dv(cell.RowIndex).Row) Then rows.Add(_dv(cell.RowIndex).Row)
            Next
            For Each r As DataGridViewRow In g.SelectedRows
                If IsDataRow(r.Index) AndAlso Not rows.Contains(_dv(r.Index).Row) Then rows.Add(_dv(r.Index).Row)
            Next
            If rows.Count = 0 AndAlso IsDataRow(FocusedRowHandle) Then rows.Add(_dv(FocusedRowHandle).Row)
            For Each row As DataRow In rows
                _cellValues.Remove(row)
                Try
                    row.Delete()
                Catch ex As Exception
                End Try
            Next
            InvalidateFooter()
        End Sub
#End Region

#Region "grid events"
        Private Function ColumnAt(columnIndex As Integer) As GridColumn
            Dim g As DataGridView = Grid
            If g Is Nothing OrElse columnIndex < 0 OrElse columnIndex >= g.Columns.Count Then Return Nothing
            Return TryCast(g.Columns(columnIndex).Tag, GridColumn)
        End Function

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If Not IsDataRow(e.RowIndex) Then Return
            Dim c As GridColumn = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim row As DataRow = _dv(e.RowIndex).Row
            Dim found As Boolean
            StoredValue(row, c.Key, found)
            If found OrElse Not IsBound(c) OrElse c.DisplayFormat.FormatString <> "" OrElse IsLookUp(c) Then
                Try
                    e.Value = FormatValue(c, GetValue(row, c))
                    e.FormattingApplied = True
                Catch ex As Exception
                End Try
            End If
        End Sub

        Private Sub Grid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If _updatingGrid OrElse e.RowIndex < 0 Then Return
            Dim c As GridColumn = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim g As DataGridView = Grid
            Dim value As Object = g.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            If IsDataRow(e.RowIndex) Then
                Dim row As DataRow = _dv(e.RowIndex).Row
                If IsBound(c) Then
                    ForgetValue(row, c.Key)
                Else
                    SetValue(row, c, value)
                End If
            End If
            InvalidateFooter()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, c, value))
        End Sub

        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim c As GridColumn = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim value As Object = If(IsDataRow(e.RowIndex), GetRowCellValue(e.RowIndex, c), Nothing)
            ' Neither handler's RepositoryItem is read back after the event, so setting it changes
            ' no editor. In DevExpress, assigning e.RepositoryItem in CustomRowCellEdit gives that
            ' cell the other editor.
            RaiseEvent CustomRowCellEdit(Me, New CustomRowCellEditEventArgs(e.RowIndex, c, value, c.ColumnEdit))
            RaiseEvent CustomRowCellEditForEditing(Me, New CustomRowCellEditEventArgs(e.RowIndex, c, value, c.ColumnEdit))
        End Sub

        Private Sub Grid_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.ColumnIndex <> -1 OrElse e.RowIndex < 0 OrElse CustomDrawRowIndicatorEvent Is Nothing Then Return
            Dim args As New RowIndicatorCustomDrawEventArgs(e.RowIndex, e.Graphics, e.CellBounds)
            RaiseEvent CustomDrawRowIndicator(Me, args)
            ' The stub only draws Info.DisplayText, right-aligned in the row header font. It does
            ' not read Info.ImageIndex or Handled. DevExpress draws the indicator image and leaves
            ' out its own painting when Handled is set.
            If args.Info.DisplayText Is Nothing Then Return
            e.PaintBackground(e.ClipBounds, False)
            Dim g As DataGridView = Grid
            TextRenderer.DrawText(e.Graphics, args.Info.DisplayText, g.RowHeadersDefaultCellStyle.Font, e.CellBounds, g.RowHeadersDefaultCellStyle.ForeColor,
                                  TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            e.Handled = True
        End Sub

        Private Sub Grid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

        Private Sub Grid_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _updatingGrid Then Return
            Dim c As GridColumn = TryCast(e.Column.Tag, GridColumn)
            If c IsNot Nothing Then c.SetWidthFromGrid(e.Column.Width)
        End Sub

        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            RaiseKeyDown(e)
        End Sub

        Private Sub Grid_DoubleClick(sender As Object, e As EventArgs)
            RaiseDoubleClick(e)
        End Sub

        Private Sub Grid_Paint(sender As Object, e As PaintEventArgs)
            If _footerDirty Then UpdateFooter()
        End Sub
#End Region

#Region "summaries and printing"
        Friend Sub InvalidateFooter()
            _footerDirty = True
            Dim g As DataGridView = Grid
            If g IsNot Nothing Then g.Invalidate()
        End Sub

        Private Function SummaryText(c As GridColumn) As String
            Dim t As DevExpress.Data.SummaryItemType = c.SummaryItem.SummaryType
            ' The stub gives a Custom summary no text and raises no event for it. DevExpress gets
            ' a Custom summary's value from the view's CustomSummaryCalculate event.
            If t = DevExpress.Data.SummaryItemType.None OrElse t = DevExpress.Data.SummaryItemType.Custom Then Return Nothing
            Dim count As Integer = 0
            Dim sum As Decimal = 0
            Dim min As Decimal? = Nothing
            Dim max As Decimal? = Nothing
            For h As Integer = 0 To RowCount - 1
                Dim v As Object = GetRowCellValue(h, c)
                If t = DevExpress.Data.SummaryItemType.Count Then
                    If v IsNot Nothing AndAlso v IsNot DBNull.Value Then count += 1
                    Continue For
                End If
                Dim n As Decimal? = ToNumber(v)
                If Not n.HasValue Then Continue For
                count += 1
                sum += n.Value
                If Not min.HasValue OrElse n.Value < min.Value Then min = n
                If Not max.HasValue OrElse n.Value > max.Value Then max = n
            Next
            Dim result As Object
            Select Case t
                Case DevExpress.Data.SummaryItemType.Sum : result = sum
                Case DevExpress.Data.SummaryItemType.Count : result = count
                Case DevExpress.Data.SummaryItemType.Min : result = If(min.HasValue, CObj(min.Value), CObj(""))
                Case DevExpress.Data.SummaryItemType.Max : result = If(max.HasValue, CObj(max.Value), CObj(""))
                Case Else : result = If(count > 0, CObj(sum / count), CObj(""))
            End Select
            Dim fmt As String = c.SummaryItem.DisplayFormat
            If String.IsNullOrEmpty(fmt) Then fmt = "{0}"
            Try
                Return String.Format(fmt, result)
            Catch ex As FormatException
                Return Convert.ToString(result)
            End Try
        End Function

        Private Sub UpdateFooter()
            _footerDirty = False
            If GridControl Is Nothing Then Return
            Dim parts As New List(Of String)()
            For Each c As GridColumn In _visibleOrder
                Dim s As String = SummaryText(c)
                If s IsNot Nothing Then parts.Add(c.GetCaption() & ": " & s)
            Next
            ' The stub puts all summaries on one line as "caption: value", separated by five
            ' spaces, in visible column order. DevExpress shows each summary in the footer cell
            ' under its own column.
            GridControl.SetFooter(String.Join("     ", parts.ToArray()), If(Appearance.FooterPanel.HasFont, Appearance.FooterPanel.Font, Nothing))
        End Sub

        Friend Overrides Function GetPrintTable() As DevExpress.XtraPrinting.PrintTable
            Dim t As New DevExpress.XtraPrinting.PrintTable()
            For Each c As GridColumn In _visibleOrder
                t.Headers.Add(c.GetCaption())
                t.Widths.Add(Math.Max(c.Width, 10))
                Dim right As Boolean = c.ImageAlignment = StringAlignment.Far
                If Not right AndAlso IsBound(c) Then right = IsNumericType(_table.Columns(c.FieldName).DataType)
                t.RightAligned.Add(right)
            Next
            For h As Integer = 0 To RowCount - 1
                Dim r(_visibleOrder.Count - 1) As String
                For i As Integer = 0 To _visibleOrder.Count - 1
                    r(i) = GetDisplayText(h, _visibleOrder(i))
                Next
                t.Rows.Add(r)
            Next
            Dim anySummary As Boolean = False
            Dim f(_visibleOrder.Count - 1) As String
            For i As Integer = 0 To _visibleOrder.Count - 1
                f(i) = SummaryText(_visibleOrder(i))
                If f(i) IsNot Nothing Then anySummary = True Else f(i) = ""
            Next
            If anySummary Then t.Footer = f
            t.Font = If(Appearance.Row.HasFont, Appearance.Row.Font, Nothing)
            t.HeaderFont = If(Appearance.HeaderPanel.HasFont, Appearance.HeaderPanel.Font, Nothing)
            Return t
        End Function

        Private Shared Function IsNumericType(t As Type) As Boolean
            Return t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Integer) OrElse
                t Is GetType(Long) OrElse t Is GetType(Short) OrElse t Is GetType(Byte)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' A cell of a look-up column: typed text takes the value of the first row of the editor's DataSource whose
    ''' DisplayMember is that text or starts with it, as the look-up editor's auto-complete does.
    ''' </summary>
    Friend Class LookUpCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Dim c = TryCast(If(OwningColumn Is Nothing, Nothing, OwningColumn.Tag), DevExpress.XtraGrid.Columns.GridColumn)
            Dim lookup = If(c Is Nothing, Nothing, TryCast(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase))
            Dim text As String = TryCast(formattedValue, String)
            Dim t = If(lookup Is Nothing, Nothing, TryCast(lookup.DataSource, DataTable))
            If t IsNot Nothing AndAlso Not String.IsNullOrEmpty(text) AndAlso t.Columns.Contains(lookup.DisplayMember) AndAlso t.Columns.Contains(lookup.ValueMember) Then
                Dim rows = t.Rows.Cast(Of DataRow)()
                Dim hit = rows.FirstOrDefault(Function(r) String.Equals(Convert.ToString(r(lookup.DisplayMember)), text, StringComparison.OrdinalIgnoreCase))
                If hit Is Nothing Then hit = rows.FirstOrDefault(Function(r) Convert.ToString(r(lookup.DisplayMember)).StartsWith(text, StringComparison.OrdinalIgnoreCase))
                If hit IsNot Nothing Then Return hit(lookup.ValueMember)
            End If
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

End Namespace
