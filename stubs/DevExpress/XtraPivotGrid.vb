' Stand-in for DevExpress.XtraPivotGrid (DevExpress WinForms pivot grid): PivotGridControl hosts a
' System.Windows.Forms.DataGridView showing a cross-tab of its DataSource - one line per distinct combination of the
' Row-area fields, one column per distinct combination of the Column-area fields and Data-area field, cells holding the
' Sum of the Data-area fields, with grand totals. Only the members SelnoNix uses.
Imports System.Linq
Imports DevExpress.XtraGrid

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea = 0
        ColumnArea = 1
        FilterArea = 2
        DataArea = 3
    End Enum

    Public Enum UnboundExpressionMode
        [Default] = 0
        DataSource = 1
        UseSummaryValues = 2
    End Enum

    ''' <summary>A field of the pivot: FieldName of the data source, shown in Area at AreaIndex.</summary>
    Public Class PivotGridField
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, area As PivotArea)
            Me.FieldName = fieldName
            Me.Area = area
        End Sub

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property AreaIndex As Integer = -1
        Public Property Visible As Boolean = True
        Public Property Width As Integer = 100
        ''' <summary>
        ''' Stored but never read in this stub, so it changes nothing, whereas in DevExpress this
        ''' setting chooses how a field's unbound expression is evaluated.
        ''' </summary>
        Public Property UnboundExpressionMode As UnboundExpressionMode = UnboundExpressionMode.Default
        Public ReadOnly Property CellFormat As New DevExpress.Utils.FormatInfo()
        Public Property Tag As Object

        Friend Function GetCaption() As String
            If Caption <> "" Then Return Caption
            Return FieldName
        End Function

        Friend Function FormatCell(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If CellFormat.FormatType <> DevExpress.Utils.FormatType.None AndAlso CellFormat.FormatString <> "" Then
                Try
                    If CellFormat.FormatString.Contains("{0") Then Return String.Format(CellFormat.FormatString, value)
                Catch ex As FormatException
                End Try
                Return CellFormat.GetDisplayText(value)
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class PivotGridFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of PivotGridField)

        Private ReadOnly _owner As PivotGridControl

        Friend Sub New(owner As PivotGridControl)
            _owner = owner
        End Sub

        Public Sub AddRange(fields As PivotGridField())
            For Each f As PivotGridField In fields
                Add(f)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            MyBase.InsertItem(index, item)
            _owner.Invalidate_Data()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.Invalidate_Data()
        End Sub
    End Class

    ''' <summary>A pivot grid: the cross-tab of DataSource shown in a DataGridView.</summary>
    Public Class PivotGridControl
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>
        ''' The cross-tab is shown as a plain read-only DataGridView of string cells, so this stub
        ''' has no dragging of fields between areas and no expanding or collapsing of field values,
        ''' both of which the DevExpress control offers.
        ''' </summary>
        Private ReadOnly _grid As DataGridView
        Private ReadOnly _fields As PivotGridFieldCollection
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _table As DataTable
        Private _initializing As Boolean
        Private _dirty As Boolean
        Private _scheduled As Boolean

        Public Sub New()
            _fields = New PivotGridFieldCollection(Me)
            _grid = New DataGridView()
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.RowHeadersVisible = False
            _grid.BackgroundColor = SystemColors.Window
            _grid.Name = "PivotGridGrid"
            AddHandler _grid.Paint, AddressOf Grid_Paint
            AddHandler _grid.Click, Sub(s, e) OnClick(e)
            Controls.Add(_grid)
        End Sub

        Public ReadOnly Property Fields As PivotGridFieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Rebind()
            End Set
        End Property

        Private Sub Rebind()
            Dim t As DataTable = GridDataHelper.ResolveTable(_dataSource, _dataMember)
            If t IsNot _table Then
                If _table IsNot Nothing Then
                    RemoveHandler _table.RowChanged, AddressOf Table_Changed
                    RemoveHandler _table.RowDeleted, AddressOf Table_Changed
                    RemoveHandler _table.TableCleared, AddressOf Table_Cleared
                End If
                _table = t
                If _table IsNot Nothing Then
                    AddHandler _table.RowChanged, AddressOf Table_Changed
                    AddHandler _table.RowDeleted, AddressOf Table_Changed
                    AddHandler _table.TableCleared, AddressOf Table_Cleared
                End If
            End If
            Invalidate_Data()
        End Sub

        Private Sub Table_Changed(sender As Object, e As DataRowChangeEventArgs)
            Invalidate_Data()
        End Sub

        Private Sub Table_Cleared(sender As Object, e As DataTableClearEventArgs)
            Invalidate_Data()
        End Sub

        ''' <summary>Marks the cross-tab stale; it is rebuilt once the control is idle or painted.</summary>
        Friend Sub Invalidate_Data()
            _dirty = True
            If _initializing OrElse _scheduled Then Return
            If IsHandleCreated Then
                _scheduled = True
                BeginInvoke(New MethodInvoker(AddressOf RunScheduled))
            End If
        End Sub

        Private Sub RunScheduled()
            _scheduled = False
            If _dirty Then RefreshData()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _dirty Then RefreshData()
        End Sub

        Private Sub Grid_Paint(sender As Object, e As PaintEventArgs)
            If _dirty AndAlso Not _initializing Then BeginInvoke(New MethodInvoker(AddressOf RunScheduled))
        End Sub

        ''' <summary>Rebuilds the cross-tab from the data source.</summary>
        Public Sub RefreshData()
            _dirty = False
            Dim result As DataTable = BuildCrossTab()
            _grid.DataSource = result
            For Each c As DataGridViewColumn In _grid.Columns
                ' Header clicks never sort here; row and column keys are always sorted ascending
                ' by value when the table is built.
                c.SortMode = DataGridViewColumnSortMode.NotSortable
                Dim f As PivotGridField = TryCast(result.Columns(c.DataPropertyName).ExtendedProperties("Field"), PivotGridField)
                If f IsNot Nothing Then c.Width = Math.Max(f.Width, 20)
                If CBool(If(result.Columns(c.DataPropertyName).ExtendedProperties("Right"), False)) Then c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next
        End Sub

        Private Function AreaFields(area As PivotArea) As List(Of PivotGridField)
            Dim lst As New List(Of PivotGridField)()
            For Each f As PivotGridField In _fields
                If f.Visible AndAlso f.Area = area AndAlso _table IsNot Nothing AndAlso _table.Columns.Contains(f.FieldName) Then lst.Add(f)
            Next
            Return lst.OrderBy(Function(f) f.AreaIndex).ToList()
        End Function

        Private Shared Function KeyOf(row As DataRow, fields As List(Of PivotGridField)) As Object()
            Dim k(fields.Count - 1) As Object
            For i As Integer = 0 To fields.Count - 1
                k(i) = row(fields(i).FieldName)
            Next
            Return k
        End Function

        Private Shared Function KeyText(k As Object()) As String
            Return String.Join(" | ", k.Select(Function(v) If(v Is DBNull.Value, "", Convert.ToString(v))).ToArray())
        End Function

        Private Shared Function CompareKeys(a As Object(), b As Object()) As Integer
            For i As Integer = 0 To a.Length - 1
                Dim x As Object = a(i), y As Object = b(i)
                Dim c As Integer
                If x Is DBNull.Value OrElse y Is DBNull.Value Then
                    c = If(x Is DBNull.Value, 0, 1) - If(y Is DBNull.Value, 0, 1)
                Else
                    Try
                        c = Comparer.Default.Compare(x, y)
                    Catch ex As ArgumentException
                        c = String.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCulture)
                    End Try
                End If
                If c <> 0 Then Return c
            Next
            Return 0
        End Function

        Private Function BuildCrossTab() As DataTable
            Dim result As New DataTable("Pivot")
            If _table Is Nothing Then Return result
            Dim rowFields As List(Of PivotGridField) = AreaFields(PivotArea.RowArea)
            Dim colFields As List(Of PivotGridField) = AreaFields(PivotArea.ColumnArea)
            Dim dataFields As List(Of PivotGridField) = AreaFields(PivotArea.DataArea)

            ' Distinct row and column keys, each kept with its sums per data field.
            Dim rowKeys As New Dictionary(Of String, Object())()
            Dim colKeys As New Dictionary(Of String, Object())()
            Dim sums As New Dictionary(Of String, Decimal)()
            Dim rows As New List(Of DataRow)()
            For Each r As DataRow In _table.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                Dim rk As Object() = KeyOf(r, rowFields)
                Dim ck As Object() = KeyOf(r, colFields)
                Dim rt As String = KeyText(rk), ct As String = KeyText(ck)
                If Not rowKeys.ContainsKey(rt) Then rowKeys(rt) = rk
                If Not colKeys.ContainsKey(ct) Then colKeys(ct) = ck
                For d As Integer = 0 To dataFields.Count - 1
                    ' Every Data-area field is summed in this stub, and values that give no number
                    ' are skipped; DevExpress fields have a SummaryType, which defaults to Sum but
                    ' can also be Count, Average, Min or Max.
                    Dim n As Decimal? = GridDataHelper.ToNumber(r(dataFields(d).FieldName))
                    If Not n.HasValue Then Continue For
                    ' Only four sums are kept for each value: cell, row total, column total and
                    ' grand total. So with two or more Row-area or Column-area fields there are no
                    ' subtotals per outer field value, which DevExpress shows by default.
                    For Each key As String In {rt & vbLf & ct & vbLf & d, rt & vbLf & vbLf & d & "T", vbLf & ct & vbLf & d & "C", "G" & vbLf & d}
                        Dim s As Decimal = 0
                        sums.TryGetValue(key, s)
                        sums(key) = s + n.Value
                    Next
                Next
            Next
            Dim rowList As List(Of KeyValuePair(Of String, Object())) = rowKeys.ToList()
            rowList.Sort(Function(a, b) CompareKeys(a.Value, b.Value))
            Dim colList As List(Of KeyValuePair(Of String, Object())) = colKeys.ToList()
            colList.Sort(Function(a, b) CompareKeys(a.Value, b.Value))

            For Each f As PivotGridField In rowFields
                Dim dc As DataColumn = result.Columns.Add(UniqueName(result, f.GetCaption()), GetType(String))
                dc.ExtendedProperties("Field") = f
            Next
            If rowFields.Count = 0 Then result.Columns.Add(UniqueName(result, " "), GetType(String))
            Dim cells As New List(Of Tuple(Of String, Integer, String))()
            If colFields.Count > 0 Then
                For Each ck As KeyValuePair(Of String, Object()) In colList
                    For d As Integer = 0 To dataFields.Count - 1
                        Dim head As String = If(ck.Key = "", " ", ck.Key)
                        If dataFields.Count > 1 Then head &= " - " & dataFields(d).GetCaption()
                        cells.Add(Tuple.Create(UniqueName(result, head), d, ck.Key))
                        AddDataColumn(result, cells.Last().Item1, dataFields(d))
                    Next
                Next
                For d As Integer = 0 To dataFields.Count - 1
                    Dim head As String = "Grand Total" & If(dataFields.Count > 1, " - " & dataFields(d).GetCaption(), "")
                    cells.Add(Tuple.Create(UniqueName(result, head), d, CStr(Nothing)))
                    AddDataColumn(result, cells.Last().Item1, dataFields(d))
                Next
            Else
                For d As Integer = 0 To dataFields.Count - 1
                    cells.Add(Tuple.Create(UniqueName(result, dataFields(d).GetCaption()), d, CStr(Nothing)))
                    AddDataColumn(result, cells.Last().Item1, dataFields(d))
                Next
            End If

            For Each rk As KeyValuePair(Of String, Object()) In rowList
                Dim nr As DataRow = result.NewRow()
                For i As Integer = 0 To rowFields.Count - 1
                    nr(i) = rowFields(i).FormatCell(rk.Value(i))
                Next
                For Each c As Tuple(Of String, Integer, String) In cells
                    Dim key As String = If(c.Item3 Is Nothing, rk.Key & vbLf & vbLf & c.Item2 & "T", rk.Key & vbLf & c.Item3 & vbLf & c.Item2)
                    Dim s As Decimal
                    If sums.TryGetValue(key, s) Then nr(c.Item1) = dataFields(c.Item2).FormatCell(s)
                Next
                result.Rows.Add(nr)
            Next
            If rowFields.Count > 0 AndAlso dataFields.Count > 0 Then
                Dim gt As DataRow = result.NewRow()
                gt(0) = "Grand Total"
                For Each c As Tuple(Of String, Integer, String) In cells
                    Dim key As String = If(c.Item3 Is Nothing, "G" & vbLf & c.Item2, vbLf & c.Item3 & vbLf & c.Item2 & "C")
                    Dim s As Decimal
                    If sums.TryGetValue(key, s) Then gt(c.Item1) = dataFields(c.Item2).FormatCell(s)
                Next
                result.Rows.Add(gt)
            End If
            Return result
        End Function

        Private Shared Sub AddDataColumn(result As DataTable, name As String, f As PivotGridField)
            Dim dc As DataColumn = result.Columns.Add(name, GetType(String))
            dc.ExtendedProperties("Field") = f
            dc.ExtendedProperties("Right") = True
        End Sub

        Private Shared Function UniqueName(t As DataTable, name As String) As String
            Dim n As String = name
            Dim i As Integer = 2
            While t.Columns.Contains(n)
                n = name & " (" & i & ")"
                i += 1
            End While
            Return n
        End Function

        ''' <summary>The cross-tab as header texts, widths and rows, for printing.</summary>
        Friend Function GetPrintTable() As DevExpress.XtraPrinting.PrintTable
            Dim result As DataTable = BuildCrossTab()
            Dim t As New DevExpress.XtraPrinting.PrintTable()
            For Each dc As DataColumn In result.Columns
                t.Headers.Add(dc.ColumnName)
                Dim f As PivotGridField = TryCast(dc.ExtendedProperties("Field"), PivotGridField)
                t.Widths.Add(If(f IsNot Nothing, Math.Max(f.Width, 20), 100))
                t.RightAligned.Add(CBool(If(dc.ExtendedProperties("Right"), False)))
            Next
            For Each r As DataRow In result.Rows
                t.Rows.Add(r.ItemArray.Select(Function(v) If(v Is DBNull.Value, "", Convert.ToString(v))).ToArray())
            Next
            Return t
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Invalidate_Data()
        End Sub
    End Class

End Namespace
