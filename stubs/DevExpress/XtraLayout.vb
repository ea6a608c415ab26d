' Stand-in for DevExpress.XtraLayout and DevExpress.XtraLayout.Utils (DevExpress WinForms suite): LayoutControl is a
' Panel that places the Control of each LayoutControlItem of its Root group in the table cell given by
' OptionsTableLayoutItem (ColumnIndex/RowIndex/ColumnSpan/RowSpan) with the group's ColumnDefinitions/RowDefinitions
' sizes, or, outside table mode, at the item's Location/Size. Item captions (TextVisible) are drawn beside the control.

Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutMode
        Regular = 0
        Flow = 1
        Table = 2
    End Enum

    ''' <summary>Spacing around a layout group or item (left, right, top, bottom as DevExpress orders them).</summary>
    Public Structure Padding
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub

        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer

        Public Property All As Integer
            Get
                If Left = Right AndAlso Left = Top AndAlso Left = Bottom Then Return Left
                Return -1
            End Get
            Set(value As Integer)
                Left = value : Right = value : Top = value : Bottom = value
            End Set
        End Property

        Public ReadOnly Property Width As Integer
            Get
                Return Left + Right
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return Top + Bottom
            End Get
        End Property
    End Structure

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default] = 0
        SupportHorzAlignment = 1
        Custom = 2
    End Enum

    ''' <summary>Width of a table-layout column (Absolute pixels, Percent of what is left, or AutoSize as Absolute).</summary>
    Public Class ColumnDefinition
        Public Property Width As Double = 100
        Public Property SizeType As SizeType = SizeType.Absolute
    End Class

    ''' <summary>Height of a table-layout row.</summary>
    Public Class RowDefinition
        Public Property Height As Double = 100
        Public Property SizeType As SizeType = SizeType.Absolute
    End Class

    Public Class ColumnDefinitions
        Inherits List(Of ColumnDefinition)

        Public Overloads Sub AddRange(items As ColumnDefinition())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class RowDefinitions
        Inherits List(Of RowDefinition)

        Public Overloads Sub AddRange(items As RowDefinition())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class OptionsTableLayoutGroup
        Public ReadOnly Property ColumnDefinitions As New ColumnDefinitions()
        Public ReadOnly Property RowDefinitions As New RowDefinitions()
    End Class

    Public Class OptionsTableLayoutItem
        Public Property ColumnIndex As Integer
        Public Property RowIndex As Integer
        Public Property ColumnSpan As Integer = 1
        Public Property RowSpan As Integer = 1
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
        Public Property ShowLayoutTreeView As Boolean = True
    End Class

    ''' <summary>Base of layout items and groups.</summary>
    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property TextVisible As Boolean = True
        Public Property TextSize As Size
        Public Property TextLocation As DevExpress.Utils.Locations = DevExpress.Utils.Locations.Default
        Public Property Location As Point
        Public Property Size As Size
        Public Property MinSize As Size
        ''' <summary>
        ''' MinSize, MaxSize and SizeConstraintsType are only stored in this stub; the layout code
        ''' never clamps an item to them, unlike DevExpress, where they limit how far an item can
        ''' shrink or grow.
        ''' </summary>
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType = SizeConstraintsType.Default
        Public Property Padding As DevExpress.XtraLayout.Utils.Padding = New DevExpress.XtraLayout.Utils.Padding(2)
        Public Property Spacing As DevExpress.XtraLayout.Utils.Padding
        Public Property Tag As Object
        Public ReadOnly Property OptionsTableLayoutItem As New OptionsTableLayoutItem()
        Public ReadOnly Property AppearanceItemCaption As New DevExpress.Utils.AppearanceObject()

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Item holding one control of the LayoutControl.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As Control
        ''' <summary>
        ''' ContentVisible is stored but never read in this stub, so a hidden content still gets its
        ''' control placed and shown, unlike DevExpress, where setting it to False hides the item's
        ''' control.
        ''' </summary>
        Public Property ContentVisible As Boolean = True
    End Class

    ''' <summary>Empty space in a layout.</summary>
    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    ''' <summary>The items of a layout group.</summary>
    Public Class LayoutGroupItemCollection
        Inherits List(Of BaseLayoutItem)

        Public Overloads Sub AddRange(items As BaseLayoutItem())
            MyBase.AddRange(items)
        End Sub
    End Class

    ''' <summary>Group of layout items (the Root of a LayoutControl is one).</summary>
    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New LayoutGroupItemCollection()
        Public Property LayoutMode As DevExpress.XtraLayout.Utils.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Regular
        ''' <summary>
        ''' GroupBordersVisible and AppearanceGroup have no effect in this stub: no group border or
        ''' group caption is ever painted, only item captions. In DevExpress, a group with visible
        ''' borders draws a frame with its caption.
        ''' </summary>
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public ReadOnly Property OptionsTableLayoutGroup As New OptionsTableLayoutGroup()
        Public ReadOnly Property AppearanceGroup As New DevExpress.Utils.AppearanceObject()

        Public Sub New()
            Padding = New DevExpress.XtraLayout.Utils.Padding(0)
        End Sub
    End Class

    ''' <summary>Panel that lays its controls out by the items of its Root group.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private _root As LayoutControlGroup
        Private _inLayout As Boolean
        Private ReadOnly _captions As New List(Of KeyValuePair(Of Rectangle, BaseLayoutItem))

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                PerformLayout()
            End Set
        End Property

        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property Appearance As New DevExpress.Utils.StateAppearances()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property AllowCustomization As Boolean = True

        Public ReadOnly Property Items As List(Of BaseLayoutItem)
            Get
                Dim all As New List(Of BaseLayoutItem)
                If _root IsNot Nothing Then Collect(_root, all)
                Return all
            End Get
        End Property

        Private Shared Sub Collect(g As LayoutControlGroup, all As List(Of BaseLayoutItem))
            For Each it In g.Items
                all.Add(it)
                If TypeOf it Is LayoutControlGroup Then Collect(CType(it, LayoutControlGroup), all)
            Next
        End Sub

        Public Sub BeginUpdate()
            SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            ResumeLayout(True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If _root Is Nothing OrElse _inLayout Then Return
            _inLayout = True
            Try
                _captions.Clear()
                Dim r = ClientRectangle
                If _root.Padding.Width + _root.Padding.Height > 0 Then
                    r = New Rectangle(r.X + _root.Padding.Left, r.Y + _root.Padding.Top,
                                      Math.Max(0, r.Width - _root.Padding.Width), Math.Max(0, r.Height - _root.Padding.Height))
                End If
                LayoutGroup(_root, r, Point.Empty)
            Finally
                _inLayout = False
            End Try
            Invalidate()
        End Sub

        ''' <summary>The form's auto-scaling scales the table columns and rows given in pixels with the controls placed in them.</summary>
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            If _root Is Nothing Then Return
            For Each g In Items.OfType(Of LayoutControlGroup)().Concat({_root})
                For Each c In g.OptionsTableLayoutGroup.ColumnDefinitions.Where(Function(d) d.SizeType <> SizeType.Percent)
                    c.Width *= factor.Width
                Next
                For Each rd In g.OptionsTableLayoutGroup.RowDefinitions.Where(Function(d) d.SizeType <> SizeType.Percent)
                    rd.Height *= factor.Height
                Next
            Next
        End Sub

        ''' <summary>Sizes of table columns or rows: Absolute/AutoSize in pixels, Percent share what is left.</summary>
        Private Shared Function Sizes(defs As IList(Of KeyValuePair(Of SizeType, Double)), total As Integer) As Integer()
            Dim result(defs.Count - 1) As Integer
            Dim fixedSum = 0
            Dim percentSum = 0.0
            For i = 0 To defs.Count - 1
                If defs(i).Key = SizeType.Percent Then
                    percentSum += defs(i).Value
                Else
                    result(i) = CInt(defs(i).Value)
                    fixedSum += result(i)
                End If
            Next
            Dim left = Math.Max(0, total - fixedSum)
            If percentSum > 0 Then
                For i = 0 To defs.Count - 1
                    If defs(i).Key = SizeType.Percent Then result(i) = CInt(Math.Floor(left * defs(i).Value / percentSum))
                Next
            End If
            Return result
        End Function

        Private Shared Function SumRange(sizes As Integer(), fromIndex As Integer, toIndex As Integer) As Integer
            Dim total = 0
            For i = fromIndex To toIndex - 1
                total += sizes(i)
            Next
            Return total
        End Function

        Private Sub LayoutGroup(g As LayoutControlGroup, area As Rectangle, origin As Point)
            Dim opts = g.OptionsTableLayoutGroup
            ' Every mode other than Table, including Flow, and a Table group with no column
            ' definitions, goes to the scaled designer positions below. In DevExpress, Flow
            ' arranges items one after another and wraps them.
            If g.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table AndAlso opts.ColumnDefinitions.Count > 0 Then
                Dim colDefs As New List(Of KeyValuePair(Of SizeType, Double))
                For Each c In opts.ColumnDefinitions
                    colDefs.Add(New KeyValuePair(Of SizeType, Double)(c.SizeType, c.Width))
                Next
                Dim rowDefs As New List(Of KeyValuePair(Of SizeType, Double))
                For Each rd In opts.RowDefinitions
                    rowDefs.Add(New KeyValuePair(Of SizeType, Double)(rd.SizeType, rd.Height))
                Next
                If rowDefs.Count = 0 Then rowDefs.Add(New KeyValuePair(Of SizeType, Double)(SizeType.Percent, 100))
                Dim cols = Sizes(colDefs, area.Width)
                Dim rows = Sizes(rowDefs, area.Height)
                For Each it In g.Items
                    Dim o = it.OptionsTableLayoutItem
                    Dim c0 = Math.Max(0, Math.Min(o.ColumnIndex, cols.Length - 1))
                    Dim r0 = Math.Max(0, Math.Min(o.RowIndex, rows.Length - 1))
                    Dim c1 = Math.Min(cols.Length, c0 + Math.Max(1, o.ColumnSpan))
                    Dim r1 = Math.Min(rows.Length, r0 + Math.Max(1, o.RowSpan))
                    Dim x = area.X + SumRange(cols, 0, c0)
                    Dim y = area.Y + SumRange(rows, 0, r0)
                    Dim w = SumRange(cols, c0, c1)
                    Dim h = SumRange(rows, r0, r1)
                    PlaceItem(it, New Rectangle(x, y, w, h))
                Next
            Else
                ' Regular mode: the designer's own item positions, stretched where the group is wider/taller than designed.
                Dim sx = If(g.Size.Width > 0, area.Width / CDbl(g.Size.Width), 1.0)
                Dim sy = If(g.Size.Height > 0, area.Height / CDbl(g.Size.Height), 1.0)
                If g.Size.Width <= 0 OrElse g.Size.Height <= 0 Then sx = 1 : sy = 1
                For Each it In g.Items
                    Dim rc As New Rectangle(area.X + CInt(it.Location.X * sx), area.Y + CInt(it.Location.Y * sy),
                                            CInt(it.Size.Width * sx), CInt(it.Size.Height * sy))
                    PlaceItem(it, rc)
                Next
            End If
        End Sub

        Private Sub PlaceItem(it As BaseLayoutItem, cell As Rectangle)
            Dim p = it.Padding
            Dim r As New Rectangle(cell.X + p.Left, cell.Y + p.Top, Math.Max(0, cell.Width - p.Width), Math.Max(0, cell.Height - p.Height))
            If TypeOf it Is LayoutControlGroup Then
                Dim g = CType(it, LayoutControlGroup)
                LayoutGroup(g, r, r.Location)
                Return
            End If
            Dim item = TryCast(it, LayoutControlItem)
            If item Is Nothing Then Return
            If item.TextVisible AndAlso Not String.IsNullOrEmpty(item.Text) Then
                Dim ts = item.TextSize
                If ts.Width <= 0 OrElse ts.Height <= 0 Then ts = TextRenderer.MeasureText(item.Text, Font)
                Dim cap As Rectangle
                If item.TextLocation = DevExpress.Utils.Locations.Top Then
                    cap = New Rectangle(r.X, r.Y, r.Width, ts.Height)
                    r = New Rectangle(r.X, r.Y + ts.Height + 2, r.Width, Math.Max(0, r.Height - ts.Height - 2))
                ElseIf item.TextLocation = DevExpress.Utils.Locations.Right Then
                    cap = New Rectangle(r.Right - ts.Width, r.Y, ts.Width, r.Height)
                    r = New Rectangle(r.X, r.Y, Math.Max(0, r.Width - ts.Width - 4), r.Height)
                ElseIf item.TextLocation = DevExpress.Utils.Locations.Bottom Then
                    cap = New Rectangle(r.X, r.Bottom - ts.Height, r.Width, ts.Height)
                    r = New Rectangle(r.X, r.Y, r.Width, Math.Max(0, r.Height - ts.Height - 2))
                Else
                    cap = New Rectangle(r.X, r.Y, ts.Width, r.Height)
                    r = New Rectangle(r.X + ts.Width + 4, r.Y, Math.Max(0, r.Width - ts.Width - 4), r.Height)
                End If
                _captions.Add(New KeyValuePair(Of Rectangle, BaseLayoutItem)(cap, item))
            End If
            Dim c = item.Control
            If c Is Nothing Then Return
            ' A control that is not already a child of this LayoutControl is never positioned
            ' here, and the stub never adds it to Controls. In DevExpress, the LayoutControl hosts
            ' the controls its items hold.
            If c.Parent IsNot Me Then Return
            If c.Dock <> DockStyle.None Then c.Dock = DockStyle.None
            If c.AutoSize Then c.AutoSize = False
            c.Bounds = r
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each kv In _captions
                Dim it = kv.Value
                Dim f = If(it.AppearanceItemCaption.HasFont, it.AppearanceItemCaption.Font, Font)
                Dim fc = If(it.AppearanceItemCaption.ForeColor.IsEmpty, ForeColor, it.AppearanceItemCaption.ForeColor)
                TextRenderer.DrawText(e.Graphics, it.Text, f, kv.Key, fc,
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
    End Class

End Namespace
