' Stand-in for the DevExpress tile control (DevExpress.XtraEditors.TileControl, TileGroup, TileItem,
' TileItemElement and their enums), as the home screen uses it: tiles drawn as clickable panels that show
' their elements' text and raise ItemClick.

Namespace DevExpress.XtraEditors

    Public Enum TileItemCheckMode
        [Default] = 0
        None = 1
        [Single] = 2
        Multiple = 3
    End Enum

    Public Enum TileItemContentAlignment
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        Manual = 10
    End Enum

    Public Enum TileItemSize
        [Default] = 0
        Small = 1
        Medium = 2
        Wide = 3
        Large = 4
    End Enum

    Public Class TileItemEventArgs
        Inherits EventArgs

        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As TileItem
    End Class

    Public Delegate Sub TileItemClickEventHandler(sender As Object, e As TileItemEventArgs)

    Public Class TileItemAppearances
        Public Property Normal As New DevExpress.Utils.AppearanceObject()
        Public Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public Property Pressed As New DevExpress.Utils.AppearanceObject()
        Public Property Selected As New DevExpress.Utils.AppearanceObject()
    End Class

    ''' <summary>A text (and image) shown on a tile; setting Text redraws the tile.</summary>
    Public Class TileItemElement
        Private _text As String = ""
        Friend Owner As TileItem

        Public Property Appearance As New TileItemAppearances()
        Public Property TextAlignment As TileItemContentAlignment = TileItemContentAlignment.Default
        Public Property ImageAlignment As TileItemContentAlignment = TileItemContentAlignment.Default
        Public Property Image As Image
        Public Property TextLocation As Point

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Owner IsNot Nothing Then Owner.Redraw()
            End Set
        End Property
    End Class

    Public Class TileItemElementCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of TileItemElement)
        Private ReadOnly _owner As TileItem

        Friend Sub New(owner As TileItem)
            _owner = owner
        End Sub

        Public Sub Add(element As TileItemElement)
            If element Is Nothing Then Return
            _items.Add(element)
            element.Owner = _owner
            _owner.Redraw()
        End Sub

        Public Sub Clear()
            _items.Clear()
            _owner.Redraw()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As TileItemElement
            Get
                Return _items(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of TileItemElement)
            Return New List(Of TileItemElement)(_items)
        End Function
    End Class

    ''' <summary>A tile: drawn as a panel showing its elements; a click raises ItemClick (the item's and the control's).</summary>
    Public Class TileItem
        Inherits Component

        Private _visible As Boolean = True
        Private _itemSize As TileItemSize = TileItemSize.Default
        Friend Group As TileGroup
        Friend Panel As Panel

        Public Event ItemClick As TileItemClickEventHandler

        Public Sub New()
            Elements = New TileItemElementCollection(Me)
        End Sub

        Public ReadOnly Property Elements As TileItemElementCollection
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property AppearanceItem As New TileItemAppearances()

        Public Property Text As String
            Get
                Return If(Elements.Count > 0, Elements(0).Text, "")
            End Get
            Set(value As String)
                If Elements.Count = 0 Then Elements.Add(New TileItemElement())
                Elements(0).Text = value
            End Set
        End Property

        Public Property ItemSize As TileItemSize
            Get
                Return _itemSize
            End Get
            Set(value As TileItemSize)
                _itemSize = value
                If Panel IsNot Nothing Then Panel.Size = TileSize()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Panel IsNot Nothing Then Panel.Visible = value
            End Set
        End Property

        ''' <summary>Raises ItemClick as a click on the tile does.</summary>
        Public Sub PerformItemClick()
            Dim e As New TileItemEventArgs(Me)
            RaiseEvent ItemClick(Me, e)
            If Group IsNot Nothing AndAlso Group.Control IsNot Nothing Then Group.Control.RaiseItemClick(e)
        End Sub

        ''' <summary>
        ''' Tile sizes are fixed pixels here: a Medium or Default tile is always 140 by 140,
        ''' whatever TileControl.ItemSize holds. In DevExpress, ItemSize (120 by default) sets the
        ''' side of a medium tile, and the other sizes follow from it.
        ''' </summary>
        Friend Function TileSize() As Size
            Select Case _itemSize
                Case TileItemSize.Small
                    Return New Size(70, 70)
                Case TileItemSize.Wide
                    Return New Size(290, 140)
                Case TileItemSize.Large
                    Return New Size(290, 290)
                Case Else
                    Return New Size(140, 140)
            End Select
        End Function

        Friend Function CreatePanel() As Panel
            Dim p As New Panel() With {.Size = TileSize(), .BackColor = Color.FromArgb(43, 87, 154), .ForeColor = Color.White,
                .Margin = New Padding(6), .Name = "tile_" & Name, .Visible = _visible, .Cursor = Cursors.Hand, .Tag = Me}
            AddHandler p.Paint, AddressOf PaintTile
            AddHandler p.Click, Sub(s, e) PerformItemClick()
            Panel = p
            Return p
        End Function

        Friend Sub Redraw()
            If Panel IsNot Nothing Then Panel.Invalidate()
        End Sub

        ''' <summary>
        ''' Only element text is drawn, in the panel's fore colour. Element images and the back and
        ''' fore colours of Appearance and AppearanceItem are ignored here, where DevExpress draws
        ''' them; only a font with UseFont set is taken.
        ''' </summary>
        Private Sub PaintTile(sender As Object, e As PaintEventArgs)
            Dim area As Rectangle = Rectangle.Inflate(Panel.ClientRectangle, -8, -6)
            ' elements sharing an alignment are stacked one under another
            Dim used As New Dictionary(Of TileItemContentAlignment, Integer)
            For Each el As TileItemElement In Elements.ToList()
                Dim font As Font = Panel.Font
                If el.Appearance.Normal.Options.UseFont AndAlso el.Appearance.Normal.Font IsNot Nothing Then font = el.Appearance.Normal.Font
                Dim align As TileItemContentAlignment = If(el.TextAlignment = TileItemContentAlignment.Default, TileItemContentAlignment.TopLeft, el.TextAlignment)
                Dim offset As Integer = 0
                used.TryGetValue(align, offset)
                Dim size As Size = TextRenderer.MeasureText(el.Text, font)
                Dim x As Integer, y As Integer
                Select Case align
                    Case TileItemContentAlignment.TopCenter, TileItemContentAlignment.MiddleCenter, TileItemContentAlignment.BottomCenter
                        x = area.Left + (area.Width - size.Width) \ 2
                    Case TileItemContentAlignment.TopRight, TileItemContentAlignment.MiddleRight, TileItemContentAlignment.BottomRight
                        x = area.Right - size.Width
                    Case Else
                        x = area.Left
                End Select
                Select Case align
                    Case TileItemContentAlignment.MiddleLeft, TileItemContentAlignment.MiddleCenter, TileItemContentAlignment.MiddleRight
                        y = area.Top + (area.Height - size.Height) \ 2 + offset
                    Case TileItemContentAlignment.BottomLeft, TileItemContentAlignment.BottomCenter, TileItemContentAlignment.BottomRight
                        y = area.Bottom - size.Height - offset
                    Case Else
                        y = area.Top + offset
                End Select
                TextRenderer.DrawText(e.Graphics, el.Text, font, New Point(x, y), Panel.ForeColor)
                used(align) = offset + size.Height
            Next
        End Sub
    End Class

    Public Class TileItemCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of TileItem)
        Private ReadOnly _group As TileGroup

        Friend Sub New(group As TileGroup)
            _group = group
        End Sub

        Public Sub Add(item As TileItem)
            If item Is Nothing OrElse _items.Contains(item) Then Return
            _items.Add(item)
            item.Group = _group
            _group.OnItemsChanged()
        End Sub

        Public Sub AddRange(items As TileItem())
            For Each i As TileItem In items
                Add(i)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As TileItem
            Get
                Return _items(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of TileItem)
            Return New List(Of TileItem)(_items)
        End Function
    End Class

    Public Class TileGroup
        Inherits Component

        Friend Control As TileControl

        Public Sub New()
            Items = New TileItemCollection(Me)
        End Sub

        Public ReadOnly Property Items As TileItemCollection
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True

        Friend Sub OnItemsChanged()
            If Control IsNot Nothing Then Control.RebuildTiles()
        End Sub
    End Class

    Public Class TileGroupCollection
        Implements IEnumerable

        Private ReadOnly _groups As New List(Of TileGroup)
        Private ReadOnly _control As TileControl

        Friend Sub New(control As TileControl)
            _control = control
        End Sub

        Public Sub Add(group As TileGroup)
            If group Is Nothing OrElse _groups.Contains(group) Then Return
            _groups.Add(group)
            group.Control = _control
            _control.RebuildTiles()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _groups.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As TileGroup
            Get
                Return _groups(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _groups.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of TileGroup)
            Return New List(Of TileGroup)(_groups)
        End Function
    End Class

    ''' <summary>Tiles of all groups laid out left to right, wrapping, in a scrolling panel.</summary>
    Public Class TileControl
        Inherits Control

        Private ReadOnly _flow As FlowLayoutPanel

        Public Event ItemClick As TileItemClickEventHandler

        Public Sub New()
            Groups = New TileGroupCollection(Me)
            _flow = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .WrapContents = True, .Padding = New Padding(12), .Name = "tiles"}
            Controls.Add(_flow)
        End Sub

        Public ReadOnly Property Groups As TileGroupCollection
        Public Property DragSize As Size
        ''' <summary>
        ''' ItemCheckMode and AllowDrag are only held, so tiles cannot be checked or dragged to new
        ''' places here. In DevExpress, AllowDrag lets the user move tiles.
        ''' </summary>
        Public Property ItemCheckMode As TileItemCheckMode = TileItemCheckMode.Default
        Public Property MaxId As Integer
        Public Property AllowDrag As Boolean = True
        Public Property ItemSize As Integer = 120

        Friend Sub RaiseItemClick(e As TileItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Friend Sub RebuildTiles()
            _flow.SuspendLayout()
            For Each c As Control In DevExpress.XtraBars.BarLinkControls.ChildList(_flow)
                _flow.Controls.Remove(c)
                c.Dispose()
            Next
            ' Tiles of every group go into one flow, and TileGroup.Visible is never read, so a
            ' hidden group's tiles still show. DevExpress hides the tiles of an invisible group.
            For Each g As TileGroup In Groups.ToList()
                For Each item As TileItem In g.Items.ToList()
                    _flow.Controls.Add(item.CreatePanel())
                Next
            Next
            _flow.ResumeLayout()
        End Sub
    End Class

End Namespace
