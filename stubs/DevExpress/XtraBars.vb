' Stand-in for DevExpress.XtraBars (DevExpress WinForms bars and ribbon): BarManager, BarItem and its kinds,
' PopupMenu, RibbonForm, RibbonControl, RibbonStatusBar, ApplicationMenu, the Backstage view, the gallery
' types, DocumentManager over MDI children (Docking2010), TabPane and AccordionControl (Navigation) and
' SkinHelper (Helpers). Only the members SelnoNix uses. The ribbon is a real control that shows its pages as
' tabs and each group's items as buttons that raise ItemClick, as a BarManager's dock controls show its bars;
' designer-only properties just hold values.

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum BarButtonStyle
        [Default] = 0
        Check = 1
        DropDown = 2
        CheckDropDown = 3
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum BarDockStyle
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Standalone = 5
    End Enum

    Public Enum BarItemLinkAlignment
        [Default] = 0
        Left = 1
        Right = 2
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    ''' <summary>Where a link is shown on screen; told when the link's item changes so it can lay out again.</summary>
    Friend Interface IBarLinkHost
        Sub OnLinkChanged(link As BarItemLink)
    End Interface

    ''' <summary>The appearance set of a bar item (ItemAppearance, ItemInMenuAppearance, BarAppearance).</summary>
    Public Class BarItemAppearance
        Public Property Normal As New DevExpress.Utils.AppearanceObject()
        Public Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public Property Pressed As New DevExpress.Utils.AppearanceObject()
        Public Property Disabled As New DevExpress.Utils.AppearanceObject()
    End Class

    ''' <summary>BarItem.ImageUri: the name of a built-in DevExpress image (held only).</summary>
    Public Class BarItemImageUri
        Public Property Uri As String = ""
    End Class

    ''' <summary>A command on a bar, ribbon or menu. Shown through its links; ItemClick fires when one is clicked.</summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _enabled As Boolean = True
        Friend ReadOnly Links As New List(Of BarItemLink)
        Friend Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Friend OwnerManager As BarManager

        Public Event ItemClick As ItemClickEventHandler

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        ''' <summary>
        ''' Hint is held only and no tooltip shows it in this stub, whereas DevExpress shows it as
        ''' the item's tooltip.
        ''' </summary>
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property AccessibleName As String
        Public Property AccessibleDescription As String
        ''' <summary>
        ''' Glyph, LargeGlyph and the image indexes are never read in this stub, so link controls
        ''' show only the caption text, whereas DevExpress draws the item's image on its links.
        ''' </summary>
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property ImageUri As New BarItemImageUri()
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        Public Property Alignment As BarItemLinkAlignment = BarItemLinkAlignment.Default
        Public Property AllowGlyphSkinning As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ItemAppearance As New BarItemAppearance()
        Public Property ItemInMenuAppearance As New BarItemAppearance()

        ''' <summary>The item's font, kept in its normal appearance.</summary>
        Public Property Font As Font
            Get
                Return ItemAppearance.Normal.Font
            End Get
            Set(value As Font)
                ItemAppearance.Normal.Font = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                RefreshLinks()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                If _visibility = value Then Return
                _visibility = value
                RefreshLinks()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                If _enabled = value Then Return
                _enabled = value
                RefreshLinks()
            End Set
        End Property

        Public ReadOnly Property Manager As BarManager
            Get
                Return OwnerManager
            End Get
        End Property

        ''' <summary>Whether a running program shows the item (Always and OnlyInRuntime do).</summary>
        Friend ReadOnly Property IsShownAtRuntime As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>Raises ItemClick as a click on the item's first link does.</summary>
        Public Sub PerformClick()
            RaiseItemClick(If(Links.Count > 0, Links(0), Nothing))
        End Sub

        Friend Sub RaiseItemClick(link As BarItemLink)
            Dim e As New ItemClickEventArgs(Me, link)
            OnItemClick(e)
            If Ribbon IsNot Nothing Then Ribbon.RaiseRibbonItemClick(e)
            If OwnerManager IsNot Nothing Then OwnerManager.RaiseManagerItemClick(e)
        End Sub

        Protected Overridable Sub OnItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Friend Sub RefreshLinks()
            For Each l As BarItemLink In Links.ToArray()
                l.Refresh()
            Next
        End Sub

        Public Overrides Function ToString() As String
            Return _caption
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Property ButtonStyle As BarButtonStyle = BarButtonStyle.Default
        Public Property DropDownControl As Object
        Public Property ActAsDropDown As Boolean
        Public Property DropDownEnabled As Boolean = True
        Public Property AllowDrawArrow As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        ''' <summary>
        ''' Down is held only in this stub: no click sets or clears it and no event reports it,
        ''' whereas in DevExpress a button with ButtonStyle Check flips Down on each click.
        ''' </summary>
        Public Property Down As Boolean
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        Public Property AutoSize As Integer
        ''' <summary>
        ''' Width is never read in this stub, so the label always takes the width its caption needs,
        ''' whereas DevExpress keeps a static item at Width when its auto-size mode is None.
        ''' </summary>
        Public Property Width As Integer
    End Class

    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
                RefreshLinks()
            End Set
        End Property
    End Class

    Public Class BarEditItem
        Inherits BarItem

        ''' <summary>
        ''' Edit and EditValue are held only in this stub: the link shows as a plain button with the
        ''' caption and raises ItemClick, whereas DevExpress embeds the editor named by Edit in the
        ''' bar or ribbon.
        ''' </summary>
        Public Property Edit As Object
        Public Property EditValue As Object
        Public Property EditWidth As Integer
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Nothing)
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function
    End Class

    Public Class BarListItem
        Inherits BarItem

        ''' <summary>
        ''' Strings is never read in this stub, so the item shows as one plain button, whereas
        ''' DevExpress lists the strings as entries the user can pick.
        ''' </summary>
        Public Property Strings As New List(Of String)
        Public Property ItemIndex As Integer = -1
        Public Property ShowChecks As Boolean
    End Class

    ''' <summary>
    ''' In this stub the item shows as a plain button with no entries, whereas DevExpress lists the
    ''' form's open MDI children under it.
    ''' </summary>
    Public Class BarMdiChildrenListItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' In this stub the item shows as a plain button with no entries, whereas DevExpress lists the
    ''' form's dock panels under it.
    ''' </summary>
    Public Class BarDockingMenuItem
        Inherits BarItem
    End Class

    Public Class BarHeaderItem
        Inherits BarItem
    End Class

    ''' <summary>A gallery shown as an item: its items as buttons in place, and a menu that lists them all.</summary>
    Public Class RibbonGalleryBarItem
        Inherits BarItem

        Public Event GalleryItemClick As DevExpress.XtraBars.Ribbon.GalleryItemClickEventHandler

        Public Property Gallery As New DevExpress.XtraBars.Ribbon.InRibbonGallery()

        Friend Sub RaiseGalleryItemClick(galleryItem As DevExpress.XtraBars.Ribbon.GalleryItem)
            Dim e As New DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs(Gallery, galleryItem)
            RaiseEvent GalleryItemClick(Me, e)
            Gallery.RaiseItemClick(e)
        End Sub
    End Class

    ''' <summary>One appearance of an item on a bar, ribbon group, status bar or menu.</summary>
    Public Class BarItemLink
        Private _visible As Boolean = True
        Private _beginGroup As Boolean
        Friend Host As IBarLinkHost
        ''' <summary>The control showing this link, once its host has built it.</summary>
        Friend Control As Control

        Friend Sub New(item As BarItem, host As IBarLinkHost)
            Me.Item = item
            Me.Host = host
        End Sub

        Public ReadOnly Property Item As BarItem

        Public ReadOnly Property Caption As String
            Get
                Return If(Item Is Nothing, "", Item.Caption)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                Refresh()
            End Set
        End Property

        Public Property BeginGroup As Boolean
            Get
                Return _beginGroup
            End Get
            Set(value As Boolean)
                ' In this stub BeginGroup is read only when a menu is built, where it puts a
                ' separator before the entry; bars, ribbon groups and the status bar draw no
                ' separator for it, whereas DevExpress does.
                _beginGroup = value
            End Set
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visible AndAlso Item IsNot Nothing AndAlso Item.IsShownAtRuntime
            End Get
        End Property

        ''' <summary>Brings the link's control in line with the item (text, enabled, shown) and tells the host.</summary>
        Friend Sub Refresh()
            If Control IsNot Nothing Then
                BarLinkControls.Update(Me)
            End If
            If Host IsNot Nothing Then Host.OnLinkChanged(Me)
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Implements IEnumerable

        Private ReadOnly _links As New List(Of BarItemLink)
        Friend Host As IBarLinkHost

        Friend Sub New(host As IBarLinkHost)
            Me.Host = host
        End Sub

        ''' <summary>Raised after a link is added or removed.</summary>
        Friend Event CollectionChanged As EventHandler

        Public Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, Host)
            link.BeginGroup = beginGroup
            If item IsNot Nothing Then item.Links.Add(link)
            _links.Add(link)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
            Return link
        End Function

        Public Sub AddRange(items As BarItem())
            For Each i As BarItem In items
                Add(i)
            Next
        End Sub

        Public Sub Remove(link As BarItemLink)
            If _links.Remove(link) Then
                If link.Item IsNot Nothing Then link.Item.Links.Remove(link)
                RaiseEvent CollectionChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Public Sub Clear()
            For Each l As BarItemLink In _links
                If l.Item IsNot Nothing Then l.Item.Links.Remove(l)
            Next
            _links.Clear()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _links.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As BarItemLink
            Get
                Return _links(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _links.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of BarItemLink)
            Return New List(Of BarItemLink)(_links)
        End Function
    End Class

    ''' <summary>A designer's record of a link (LinksPersistInfo.AddRange); adding it adds the link.</summary>
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)

        Private ReadOnly _target As BarItemLinkCollection

        Friend Sub New(target As BarItemLinkCollection)
            _target = target
        End Sub

        Public Overloads Sub Add(info As LinkPersistInfo)
            MyBase.Add(info)
            If info IsNot Nothing AndAlso info.Item IsNot Nothing Then _target.Add(info.Item, info.BeginGroup)
        End Sub

        Public Overloads Sub AddRange(infos As LinkPersistInfo())
            For Each i As LinkPersistInfo In infos
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>The items of a BarManager or RibbonControl, found by index or by Name.</summary>
    Public Class BarItems
        Implements IEnumerable

        Private ReadOnly _items As New List(Of BarItem)
        Private ReadOnly _ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Private ReadOnly _manager As BarManager

        Friend Sub New(ribbon As DevExpress.XtraBars.Ribbon.RibbonControl, manager As BarManager)
            _ribbon = ribbon
            _manager = manager
        End Sub

        Public Sub Add(item As BarItem)
            If item Is Nothing OrElse _items.Contains(item) Then Return
            _items.Add(item)
            If _ribbon IsNot Nothing Then item.Ribbon = _ribbon
            If _manager IsNot Nothing Then item.OwnerManager = _manager
        End Sub

        Public Sub AddRange(items As BarItem())
            For Each i As BarItem In items
                Add(i)
            Next
        End Sub

        Public Sub Remove(item As BarItem)
            _items.Remove(item)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As BarItem
            Get
                Return _items(index)
            End Get
        End Property

        ''' <summary>The item with this Name, or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As BarItem
            Get
                For Each i As BarItem In _items
                    If i.Name = name Then Return i
                Next
                Return Nothing
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    ''' <summary>Makes and updates the controls and menu entries that show links.</summary>
    Friend NotInheritable Class BarLinkControls
        Private Sub New()
        End Sub

        Friend Const RowHeight As Integer = 22
        ''' <summary>The DevExpress default font, shared rather than made for each control.</summary>
        Friend Shared ReadOnly DefaultFont As New Font("Tahoma", 8.25F)

        ''' <summary>A copy of a control's children, safe to loop over while removing them.</summary>
        Friend Shared Function ChildList(parent As Control) As Control()
            Dim list(parent.Controls.Count - 1) As Control
            parent.Controls.CopyTo(list, 0)
            Return list
        End Function

        ''' <summary>The control for a link: a label for static text, a check button, or a button.</summary>
        Friend Shared Function Create(link As BarItemLink, clicked As Action(Of BarItemLink, Control)) As Control
            Dim item As BarItem = link.Item
            Dim c As Control
            If TypeOf item Is BarStaticItem Then
                Dim lb As New Label() With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
                AddHandler lb.Click, Sub(s, e) clicked(link, lb)
                c = lb
            ElseIf TypeOf item Is BarCheckItem Then
                Dim cb As New CheckBox() With {.Appearance = Appearance.Button, .AutoCheck = False, .TextAlign = ContentAlignment.MiddleCenter}
                AddHandler cb.Click, Sub(s, e)
                                         Dim ci As BarCheckItem = DirectCast(item, BarCheckItem)
                                         ci.Checked = Not ci.Checked
                                         clicked(link, cb)
                                     End Sub
                c = cb
            ElseIf TypeOf item Is RibbonGalleryBarItem Then
                c = New Panel()
            Else
                Dim b As New Button() With {.FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleCenter, .UseVisualStyleBackColor = False}
                b.FlatAppearance.BorderColor = Color.LightSteelBlue
                AddHandler b.Click, Sub(s, e) clicked(link, b)
                c = b
            End If
            c.Name = "link_" & item.Name
            c.Tag = link
            link.Control = c
            Update(link)
            Return c
        End Function

        Friend Shared Sub Update(link As BarItemLink)
            Dim c As Control = link.Control
            Dim item As BarItem = link.Item
            Dim text As String = item.Caption
            If HasDropDown(item) Then text &= " " & ChrW(&H25BE)
            If c.Text <> text Then c.Text = text
            c.Enabled = item.Enabled
            If TypeOf c Is CheckBox Then DirectCast(c, CheckBox).Checked = DirectCast(item, BarCheckItem).Checked
            If TypeOf item Is RibbonGalleryBarItem Then FillGallery(c, DirectCast(item, RibbonGalleryBarItem))
            ' Only static items take the appearance font in this stub; buttons, check items and
            ' galleries keep their container's font, whereas DevExpress applies
            ' ItemAppearance.Normal.Font to every kind of item.
            If item.ItemAppearance.Normal.Options.UseFont AndAlso item.ItemAppearance.Normal.Font IsNot Nothing AndAlso TypeOf item Is BarStaticItem Then
                c.Font = item.ItemAppearance.Normal.Font
            End If
            c.Visible = link.IsShown
        End Sub

        Friend Shared Function HasDropDown(item As BarItem) As Boolean
            If TypeOf item Is BarSubItem OrElse TypeOf item Is RibbonGalleryBarItem Then Return True
            Dim bi As BarButtonItem = TryCast(item, BarButtonItem)
            Return bi IsNot Nothing AndAlso bi.DropDownControl IsNot Nothing AndAlso (bi.ActAsDropDown OrElse bi.ButtonStyle = BarButtonStyle.DropDown)
        End Function

        ''' <summary>
        ''' A gallery shown in place: its items as buttons in rows of the gallery's columns (three rows fit a ribbon
        ''' group) and a drop-down button that lists them all. A click on an item raises GalleryItemClick.
        ''' </summary>
        Private Shared Sub FillGallery(panel As Control, item As RibbonGalleryBarItem)
            Dim entries As New List(Of DevExpress.XtraBars.Ribbon.GalleryItem)
            For Each g As DevExpress.XtraBars.Ribbon.GalleryItemGroup In item.Gallery.Groups
                For Each gi As DevExpress.XtraBars.Ribbon.GalleryItem In g.Items
                    If g.Visible AndAlso gi.Visible Then entries.Add(gi)
                Next
            Next
            If panel.Controls.Count = entries.Count + 1 Then Return
            For Each old As Control In ChildList(panel)
                panel.Controls.Remove(old)
                old.Dispose()
            Next
            Dim cols As Integer = If(item.Gallery.ColumnCount > 0, item.Gallery.ColumnCount, 4)
            Dim w As Integer = 60
            For Each gi In entries
                w = Math.Max(w, TextRenderer.MeasureText(gi.Caption, panel.Font).Width + 10)
            Next
            For i As Integer = 0 To entries.Count - 1
                Dim entry As DevExpress.XtraBars.Ribbon.GalleryItem = entries(i)
                Dim b As New Button() With {.Text = entry.Caption, .Name = "gallery_" & entry.Caption, .FlatStyle = FlatStyle.Flat,
                    .UseVisualStyleBackColor = False, .Visible = i \ cols < 3}
                b.FlatAppearance.BorderColor = Color.LightSteelBlue
                b.SetBounds((i Mod cols) * (w + 2), (i \ cols) * (RowHeight + 2), w, RowHeight)
                AddHandler b.Click, Sub(s, e) item.RaiseGalleryItemClick(entry)
                panel.Controls.Add(b)
            Next
            Dim more As New Button() With {.Text = ChrW(&H25BE), .Name = "gallery_more", .FlatStyle = FlatStyle.Flat, .UseVisualStyleBackColor = False}
            more.SetBounds(cols * (w + 2), 0, 18, 3 * RowHeight + 4)
            AddHandler more.Click, Sub(s, e) ShowGalleryMenu(item, more)
            panel.Controls.Add(more)
            panel.Width = more.Right
        End Sub

        ''' <summary>Width a control needs for its item's caption (a gallery: for its columns).</summary>
        Friend Shared Function PreferredWidth(link As BarItemLink) As Integer
            Dim c As Control = link.Control
            If TypeOf link.Item Is RibbonGalleryBarItem Then Return Math.Max(c.Width, 24)
            Dim w As Integer = TextRenderer.MeasureText(If(c.Text, ""), c.Font).Width + 14
            Return Math.Max(w, 24)
        End Function

        ''' <summary>Places a row of shown links at height y: left to right, right-aligned ones from the right edge.</summary>
        Friend Shared Sub LayoutRow(links As BarItemLinkCollection, y As Integer, width As Integer)
            Dim left As Integer = 2
            Dim right As Integer = width - 2
            For Each link As BarItemLink In links.ToList()
                If link.Control Is Nothing OrElse Not link.IsShown Then Continue For
                Dim w As Integer = PreferredWidth(link)
                If link.Item.Alignment = BarItemLinkAlignment.Right Then
                    right -= w
                    link.Control.SetBounds(right, y, w, RowHeight)
                    right -= 2
                Else
                    link.Control.SetBounds(left, y, w, RowHeight)
                    left += w + 2
                End If
            Next
        End Sub

        ''' <summary>What a click on a link's control does: open its drop-down or raise ItemClick.</summary>
        Friend Shared Sub DefaultClick(link As BarItemLink, source As Control)
            Dim item As BarItem = link.Item
            If TypeOf item Is BarSubItem Then
                item.RaiseItemClick(link)
                ShowMenu(DirectCast(item, BarSubItem).ItemLinks, source)
            ElseIf TypeOf item Is RibbonGalleryBarItem Then
                ShowGalleryMenu(DirectCast(item, RibbonGalleryBarItem), source)
            ElseIf TypeOf item Is BarButtonItem AndAlso HasDropDown(item) Then
                Dim bi As BarButtonItem = DirectCast(item, BarButtonItem)
                If Not bi.ActAsDropDown Then item.RaiseItemClick(link)
                ' In this stub a drop-down control other than a PopupMenu, such as a
                ' PopupControlContainer, opens nothing, whereas DevExpress shows it under the
                ' button.
                Dim pm As PopupMenu = TryCast(bi.DropDownControl, PopupMenu)
                If pm IsNot Nothing Then
                    pm.ShowPopup(source.PointToScreen(New Point(0, source.Height)))
                End If
            ElseIf TypeOf item Is BarStaticItem Then
                item.RaiseItemClick(link)
            Else
                item.RaiseItemClick(link)
            End If
        End Sub

        ''' <summary>A menu of the shown links, made when it opens.</summary>
        Friend Shared Function BuildMenu(links As BarItemLinkCollection) As ContextMenuStrip
            Dim menu As New ContextMenuStrip()
            Fill(menu.Items, links)
            AddHandler menu.Closed, Sub(s, e) menu.BeginInvoke(New MethodInvoker(AddressOf menu.Dispose))
            Return menu
        End Function

        Friend Shared Sub Fill(target As ToolStripItemCollection, links As BarItemLinkCollection)
            For Each link As BarItemLink In links.ToList()
                If Not link.IsShown Then Continue For
                Dim item As BarItem = link.Item
                If link.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                Dim mi As New ToolStripMenuItem(item.Caption) With {.Name = "menu_" & item.Name, .Enabled = item.Enabled, .Tag = link}
                If TypeOf item Is BarSubItem Then
                    Fill(mi.DropDownItems, DirectCast(item, BarSubItem).ItemLinks)
                    Dim l As BarItemLink = link
                    AddHandler mi.DropDownOpening, Sub(s, e) item.RaiseItemClick(l)
                ElseIf TypeOf item Is BarButtonItem AndAlso TypeOf DirectCast(item, BarButtonItem).DropDownControl Is PopupMenu Then
                    Fill(mi.DropDownItems, DirectCast(DirectCast(item, BarButtonItem).DropDownControl, PopupMenu).ItemLinks)
                    If mi.DropDownItems.Count = 0 Then
                        Dim l As BarItemLink = link
                        AddHandler mi.Click, Sub(s, e) item.RaiseItemClick(l)
                    End If
                ElseIf TypeOf item Is BarCheckItem Then
                    mi.Checked = DirectCast(item, BarCheckItem).Checked
                    Dim l As BarItemLink = link
                    AddHandler mi.Click, Sub(s, e)
                                             DirectCast(item, BarCheckItem).Checked = Not DirectCast(item, BarCheckItem).Checked
                                             item.RaiseItemClick(l)
                                         End Sub
                Else
                    Dim l As BarItemLink = link
                    AddHandler mi.Click, Sub(s, e) item.RaiseItemClick(l)
                End If
                target.Add(mi)
            Next
        End Sub

        Friend Shared Sub ShowMenu(links As BarItemLinkCollection, source As Control)
            Dim menu As ContextMenuStrip = BuildMenu(links)
            If menu.Items.Count = 0 Then
                menu.Dispose()
                Return
            End If
            menu.Show(source, New Point(0, source.Height))
        End Sub

        Friend Shared Sub ShowGalleryMenu(item As RibbonGalleryBarItem, source As Control)
            Dim menu As New ContextMenuStrip()
            For Each g As DevExpress.XtraBars.Ribbon.GalleryItemGroup In item.Gallery.Groups
                For Each gi As DevExpress.XtraBars.Ribbon.GalleryItem In g.Items
                    Dim entry As DevExpress.XtraBars.Ribbon.GalleryItem = gi
                    Dim mi As New ToolStripMenuItem(gi.Caption)
                    AddHandler mi.Click, Sub(s, e) item.RaiseGalleryItemClick(entry)
                    menu.Items.Add(mi)
                Next
            Next
            If menu.Items.Count = 0 Then menu.Items.Add(New ToolStripMenuItem(item.Caption) With {.Enabled = False})
            AddHandler menu.Closed, Sub(s, e) menu.BeginInvoke(New MethodInvoker(AddressOf menu.Dispose))
            menu.Show(source, New Point(0, source.Height))
        End Sub
    End Class

    ''' <summary>A pop-up menu of item links (a ContextMenuStrip made when it opens).</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Nothing)
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property Name As String = ""
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property Manager As BarManager
        Public Property MenuCaption As String = ""
        Public Property ShowCaption As Boolean

        ''' <summary>The menu last shown, while it is open.</summary>
        Friend Property OpenMenu As ContextMenuStrip

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function

        Public Sub ShowPopup(screenPoint As Point)
            HidePopup()
            Dim menu As ContextMenuStrip = BarLinkControls.BuildMenu(ItemLinks)
            OpenMenu = menu
            AddHandler menu.Closed, Sub(s, e)
                                        If OpenMenu Is menu Then OpenMenu = Nothing
                                        RaiseEvent CloseUp(Me, EventArgs.Empty)
                                    End Sub
            RaiseEvent Popup(Me, EventArgs.Empty)
            If menu.Items.Count = 0 Then menu.Items.Add(New ToolStripMenuItem("(empty)") With {.Enabled = False})
            menu.Show(screenPoint)
        End Sub

        ''' <summary>
        ''' The manager argument is ignored in this stub; the menu is built from ItemLinks alone,
        ''' whereas DevExpress shows the menu through the BarManager passed in.
        ''' </summary>
        Public Sub ShowPopup(manager As BarManager, screenPoint As Point)
            ShowPopup(screenPoint)
        End Sub

        Public Sub HidePopup()
            If OpenMenu IsNot Nothing Then OpenMenu.Close()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarOptions
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property MultiLine As Boolean
        Public Property DrawSizeGrip As Boolean
        Public Property AllowRename As Boolean
    End Class

    ''' <summary>A toolbar, main menu or status bar of a BarManager, drawn by the dock control of its DockStyle.</summary>
    Public Class Bar
        Inherits Component

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Nothing)
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public Sub New(manager As BarManager, name As String)
            Me.New()
            BarName = name
            Text = name
            If manager IsNot Nothing Then manager.Bars.Add(Me)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property BarName As String = ""
        Public Property Text As String = ""
        ''' <summary>
        ''' DockCol is never read in this stub: each bar of a side gets a row of its own, ordered by
        ''' DockRow, whereas DevExpress places bars that share a DockRow side by side in DockCol
        ''' order.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property FloatLocation As Point
        Public Property OptionsBar As New BarOptions()
        Public Property BarAppearance As New BarItemAppearance()
        Public Property Visible As Boolean = True
    End Class

    Public Class Bars
        Inherits List(Of Bar)

        Public Overloads Sub AddRange(bars As Bar())
            MyBase.AddRange(bars)
        End Sub
    End Class

    Public Class BarDockControls
        Inherits List(Of BarDockControl)

        Friend Manager As BarManager

        Public Overloads Sub Add(dock As BarDockControl)
            MyBase.Add(dock)
            dock.Manager = Manager
        End Sub
    End Class

    ''' <summary>Holds the bars and items of a form; once initialised, its dock controls draw the bars.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            Items = New BarItems(Nothing, Me)
            DockControls = New BarDockControls() With {.Manager = Me}
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property Bars As New Bars()
        Public ReadOnly Property DockControls As BarDockControls
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property Controller As BarAndDockingController
        Public Property MaxItemId As Integer
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property AllowCustomization As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True

        Friend Sub RaiseManagerItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each dock As BarDockControl In DockControls
                dock.ShowBars()
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Where bars dock on a form: the manager's visible bars of its side (top or bottom) are drawn in it, one row
    ''' each in DockRow order, with their links as on the ribbon; it has no height without bars.
    ''' </summary>
    Public Class BarDockControl
        Inherits Control
        Implements IBarLinkHost

        Private Const BarHeight As Integer = BarLinkControls.RowHeight + 4
        Private ReadOnly _bars As New List(Of Bar)

        Public Sub New()
            MyBase.Font = BarLinkControls.DefaultFont
            MyBase.BackColor = Color.FromArgb(214, 226, 245)
        End Sub

        Public Property Manager As BarManager

        Friend Sub ShowBars()
            For Each c As Control In BarLinkControls.ChildList(Me)
                Controls.Remove(c)
                c.Dispose()
            Next
            _bars.Clear()
            ' Only top and bottom dock controls show bars in this stub; bars docked left, right or
            ' floating are not drawn, whereas DevExpress shows them there.
            Dim side As BarDockStyle = If(Dock = DockStyle.Top, BarDockStyle.Top, If(Dock = DockStyle.Bottom, BarDockStyle.Bottom, BarDockStyle.None))
            For Each b As Bar In Manager.Bars
                If b.Visible AndAlso side <> BarDockStyle.None AndAlso b.DockStyle = side Then _bars.Add(b)
            Next
            _bars.Sort(Function(a, b) a.DockRow.CompareTo(b.DockRow))
            For Each b As Bar In _bars
                ' Links get controls only here, when the manager's EndInit runs: a link added to a
                ' bar later gets no control and does not show, whereas DevExpress bars show such a
                ' link at once.
                For Each link As BarItemLink In b.ItemLinks.ToList()
                    link.Host = Me
                    Controls.Add(BarLinkControls.Create(link, AddressOf BarLinkControls.DefaultClick))
                Next
            Next
            Height = _bars.Count * BarHeight
            LayoutBars()
        End Sub

        Private Sub LayoutBars()
            For i As Integer = 0 To _bars.Count - 1
                BarLinkControls.LayoutRow(_bars(i).ItemLinks, i * BarHeight + 2, ClientSize.Width)
            Next
        End Sub

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom Then
                MyBase.SetBoundsCore(x, y, width, _bars.Count * BarHeight, specified)
            Else
                MyBase.SetBoundsCore(x, y, 0, height, specified)
            End If
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutBars()
        End Sub

        Private Sub OnLinkChanged(link As BarItemLink) Implements IBarLinkHost.OnLinkChanged
            LayoutBars()
        End Sub
    End Class

    Public Class BarPropertiesBar
        Public Property DefaultGlyphSize As Size = New Size(16, 16)
        Public Property DefaultLargeGlyphSize As Size = New Size(32, 32)
        Public Property AllowLinkLighting As Boolean = True
    End Class

    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property PropertiesBar As New BarPropertiesBar()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
        MacOffice = 4
        TabletOffice = 5
        OfficeUniversal = 6
        Office2019 = 7
    End Enum

    Public Enum RibbonControlColorScheme
        [Default] = 0
        Yellow = 1
        Blue = 2
        Green = 3
        Orange = 4
        DarkBlue = 5
        Purple = 6
        Red = 7
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default] = 0
        Above = 1
        Below = 2
        Hidden = 3
    End Enum

    Public Enum ShowPageHeadersMode
        [Default] = 0
        Show = 1
        Hide = 2
        ShowOnMultiplePages = 3
    End Enum

    Public Enum ReduceOperationBehavior
        [Default] = 0
        [Single] = 1
        UntilAvailable = 2
    End Enum

    Public Enum ReduceOperationType
        LargeButtons = 0
        SmallButtonsWithText = 1
        Gallery = 2
        ButtonGroups = 3
        CollapseGroup = 4
    End Enum

    ''' <summary>A ribbon main window: a form that keeps its Ribbon and StatusBar.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowDraggingByPageCategory As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    Public Class ReduceOperation
        Public Property Behavior As ReduceOperationBehavior
        Public Property Group As RibbonPageGroup
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class

    Public Class ReduceOperationCollection
        Inherits List(Of ReduceOperation)
    End Class

    Public Class RibbonMiniToolbar
        Inherits Component

        Public Sub New()
            ItemLinks = New DevExpress.XtraBars.BarItemLinkCollection(Nothing)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
    End Class

    Public Class RibbonMiniToolbarCollection
        Inherits List(Of RibbonMiniToolbar)
    End Class

    ''' <summary>A group of item links on a ribbon page.</summary>
    Public Class RibbonPageGroup
        Inherits Component
        Implements DevExpress.XtraBars.IBarLinkHost

        Private _visible As Boolean = True
        Private _text As String = ""
        Friend Page As RibbonPage
        ''' <summary>The panel showing the group, once its page has been shown.</summary>
        Friend Panel As Panel
        Friend CaptionLabel As Label

        Public Sub New()
            ItemLinks = New DevExpress.XtraBars.BarItemLinkCollection(Me)
            AddHandler ItemLinks.CollectionChanged, Sub(s, e) OnLinksChanged()
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
        Public Property Name As String = ""
        Public Property ShowCaptionButton As Boolean = True
        Public Property AllowTextClipping As Boolean = True
        Public Property Tag As Object
        Public Property ImageIndex As Integer = -1

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If CaptionLabel IsNot Nothing Then
                    CaptionLabel.Text = _text
                    Relayout()
                End If
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                Relayout()
            End Set
        End Property

        Public ReadOnly Property Ribbon As RibbonControl
            Get
                Return If(Page Is Nothing, Nothing, Page.Ribbon)
            End Get
        End Property

        Private Sub OnLinksChanged()
            If Panel Is Nothing Then Return
            Dim r As RibbonControl = Ribbon
            If r IsNot Nothing Then r.RebuildGroup(Me)
        End Sub

        Friend Sub Relayout()
            Dim r As RibbonControl = Ribbon
            If r IsNot Nothing AndAlso Page.Panel IsNot Nothing Then r.RequestPageLayout(Page)
        End Sub

        Private Sub OnLinkChanged(link As DevExpress.XtraBars.BarItemLink) Implements DevExpress.XtraBars.IBarLinkHost.OnLinkChanged
            If Panel IsNot Nothing Then Relayout()
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Implements IEnumerable

        Private ReadOnly _groups As New List(Of RibbonPageGroup)
        Private ReadOnly _page As RibbonPage

        Friend Sub New(page As RibbonPage)
            _page = page
        End Sub

        Public Sub Add(group As RibbonPageGroup)
            If group Is Nothing OrElse _groups.Contains(group) Then Return
            _groups.Add(group)
            group.Page = _page
            _page.OnGroupsChanged()
        End Sub

        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g As RibbonPageGroup In groups
                Add(g)
            Next
        End Sub

        Public Sub Remove(group As RibbonPageGroup)
            If _groups.Remove(group) Then
                group.Page = Nothing
                _page.OnGroupsChanged()
            End If
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _groups.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As RibbonPageGroup
            Get
                Return _groups(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As RibbonPageGroup
            Get
                Return GetGroupByName(name)
            End Get
        End Property

        Public Function GetGroupByName(name As String) As RibbonPageGroup
            For Each g As RibbonPageGroup In _groups
                If g.Name = name Then Return g
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _groups.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of RibbonPageGroup)
            Return New List(Of RibbonPageGroup)(_groups)
        End Function
    End Class

    ''' <summary>A page (tab) of the ribbon.</summary>
    Public Class RibbonPage
        Inherits Component

        Private _visible As Boolean = True
        Private _text As String = ""
        Friend Ribbon As RibbonControl
        ''' <summary>The panel showing the page's groups, made the first time the page is shown.</summary>
        Friend Panel As Panel

        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property Name As String = ""
        ''' <summary>
        ''' ReduceOperations is never read in this stub, so groups keep their full width and the
        ''' page panel scrolls instead, whereas DevExpress applies these steps when the ribbon is
        ''' too narrow.
        ''' </summary>
        Public Property ReduceOperations As New ReduceOperationCollection()
        Public Property Tag As Object
        Public Property ImageIndex As Integer = -1

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Ribbon IsNot Nothing Then Ribbon.OnPageChanged(Me)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.OnPageChanged(Me)
            End Set
        End Property

        Public Function GetGroupByName(name As String) As RibbonPageGroup
            Return Groups.GetGroupByName(name)
        End Function

        Friend Sub OnGroupsChanged()
            If Panel IsNot Nothing AndAlso Ribbon IsNot Nothing Then Ribbon.RebuildPage(Me)
        End Sub
    End Class

    Public Class RibbonPageCollection
        Implements IEnumerable

        Private ReadOnly _pages As New List(Of RibbonPage)
        Private ReadOnly _ribbon As RibbonControl

        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub

        Public Sub Add(page As RibbonPage)
            If page Is Nothing OrElse _pages.Contains(page) Then Return
            _pages.Add(page)
            page.Ribbon = _ribbon
            _ribbon.OnPagesChanged()
        End Sub

        Public Sub AddRange(pages As RibbonPage())
            For Each p As RibbonPage In pages
                Add(p)
            Next
        End Sub

        Public Sub Remove(page As RibbonPage)
            If _pages.Remove(page) Then
                page.Ribbon = Nothing
                _ribbon.OnPagesChanged()
            End If
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _pages.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As RibbonPage
            Get
                Return _pages(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As RibbonPage
            Get
                Return GetPageByName(name)
            End Get
        End Property

        ''' <summary>The page with this Name, or Nothing.</summary>
        Public Function GetPageByName(name As String) As RibbonPage
            For Each p As RibbonPage In _pages
                If p.Name = name Then Return p
            Next
            Return Nothing
        End Function

        Public Function IndexOf(page As RibbonPage) As Integer
            Return _pages.IndexOf(page)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _pages.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of RibbonPage)
            Return New List(Of RibbonPage)(_pages)
        End Function
    End Class

    ''' <summary>The quick access toolbar; its links are shown beside the application button.</summary>
    Public Class RibbonQuickAccessToolbar
        Public Sub New(ribbon As RibbonControl)
            ItemLinks = New DevExpress.XtraBars.BarItemLinkCollection(ribbon)
            AddHandler ItemLinks.CollectionChanged, Sub(s, e) ribbon.RequestHeaderLayout(True)
        End Sub

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
    End Class

    Public Class RibbonRepositoryItemCollection
        Inherits List(Of Object)

        Public Overloads Sub AddRange(items As Object())
            MyBase.AddRange(items)
        End Sub
    End Class

    ''' <summary>
    ''' The ribbon: a bar docked at the top with an application button, the quick access toolbar and one tab per
    ''' visible page; below, the selected page's groups with a button per shown item link. A page's buttons are made
    ''' the first time it is shown. While Minimized only the tabs show; clicking a tab shows the groups until an item
    ''' is clicked.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize, DevExpress.XtraBars.IBarLinkHost

        Private Const HeaderHeight As Integer = 28
        ' a group: three rows of items and its caption; the page area adds room for a horizontal scroll bar
        Private Const GroupHeight As Integer = 3 * DevExpress.XtraBars.BarLinkControls.RowHeight + 26
        Private Const GroupAreaHeight As Integer = GroupHeight + 4 + 17

        Private ReadOnly _header As Panel
        Private ReadOnly _pageHost As Panel
        Private ReadOnly _appButton As Button
        Private ReadOnly _tabButtons As New Dictionary(Of RibbonPage, Button)
        Private _initializing As Boolean
        Private _minimized As Boolean
        Private _groupsDropped As Boolean
        Private _selectedPage As RibbonPage
        Private _headerBuilt As Boolean
        Private _applicationButtonText As String

        Public Event ItemClick As DevExpress.XtraBars.ItemClickEventHandler
        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            Pages = New RibbonPageCollection(Me)
            Items = New DevExpress.XtraBars.BarItems(Me, Nothing)
            Toolbar = New RibbonQuickAccessToolbar(Me)
            PageHeaderItemLinks = New DevExpress.XtraBars.BarItemLinkCollection(Me)
            AddHandler PageHeaderItemLinks.CollectionChanged, Sub(s, e) RequestHeaderLayout(True)
            ExpandCollapseItem = New DevExpress.XtraBars.BarButtonItem()
            MyBase.Font = New Font("Tahoma", 8.25F)
            MyBase.BackColor = Color.FromArgb(235, 241, 250)
            MyBase.Dock = DockStyle.Top

            _pageHost = New Panel() With {.Dock = DockStyle.Fill, .Name = "ribbonPages"}
            _header = New Panel() With {.Dock = DockStyle.Top, .Height = HeaderHeight, .Name = "ribbonHeader", .BackColor = Color.FromArgb(214, 226, 245)}
            _appButton = New Button() With {.Name = "ribbonApplicationButton", .Text = "File", .FlatStyle = FlatStyle.Flat,
                .BackColor = Color.FromArgb(43, 87, 154), .ForeColor = Color.White, .UseVisualStyleBackColor = False}
            AddHandler _appButton.Click, AddressOf AppButtonClick
            _header.Controls.Add(_appButton)
            Controls.Add(_pageHost)
            Controls.Add(_header)
            UpdateHeight()
        End Sub

        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property Items As DevExpress.XtraBars.BarItems
        Public ReadOnly Property Toolbar As RibbonQuickAccessToolbar
        Public ReadOnly Property PageHeaderItemLinks As DevExpress.XtraBars.BarItemLinkCollection
        Public ReadOnly Property ExpandCollapseItem As DevExpress.XtraBars.BarButtonItem
        Public ReadOnly Property RepositoryItems As New RibbonRepositoryItemCollection()
        Public ReadOnly Property MiniToolbars As New RibbonMiniToolbarCollection()
        Public Property ApplicationButtonDropDownControl As Object
        Public Property ApplicationIcon As Bitmap
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar
        ''' <summary>
        ''' ToolbarLocation, ShowPageHeadersMode and ShowApplicationButton are never read in this
        ''' stub: the application button, the quick access toolbar in the header and the page tabs
        ''' always show, whereas DevExpress can hide them or move the toolbar below the ribbon.
        ''' </summary>
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation = RibbonQuickAccessToolbarLocation.Default
        Public Property RibbonStyle As RibbonControlStyle = RibbonControlStyle.Default
        Public Property ColorScheme As RibbonControlColorScheme = RibbonControlColorScheme.Default
        Public Property ShowPageHeadersMode As ShowPageHeadersMode = ShowPageHeadersMode.Default
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowExpandCollapseButton As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property AllowMinimizeRibbon As Boolean = True

        Public Property ApplicationButtonText As String
            Get
                Return _applicationButtonText
            End Get
            Set(value As String)
                _applicationButtonText = value
                _appButton.Text = If(String.IsNullOrEmpty(value), "File", value)
                RequestHeaderLayout(False)
            End Set
        End Property

        ''' <summary>When set, only the page tabs show; a click on a tab drops the groups down until an item is clicked.</summary>
        Public Property Minimized As Boolean
            Get
                Return _minimized
            End Get
            Set(value As Boolean)
                _minimized = value
                _groupsDropped = False
                UpdateHeight()
            End Set
        End Property

        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(value As RibbonPage)
                If value Is _selectedPage Then Return
                _selectedPage = value
                If Not _initializing Then ShowSelectedPage()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The group with this Name on any page, or Nothing.</summary>
        Public Function GetGroupByName(name As String) As RibbonPageGroup
            For Each p As RibbonPage In Pages.ToList()
                Dim g As RibbonPageGroup = p.GetGroupByName(name)
                If g IsNot Nothing Then Return g
            Next
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            BuildHeader()
            EnsureSelectedPage()
            ShowSelectedPage()
        End Sub

        Friend Sub RaiseRibbonItemClick(e As DevExpress.XtraBars.ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, DesiredHeight(), specified)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Not _headerBuilt Then BuildHeader()
            EnsureSelectedPage()
            ShowSelectedPage()
        End Sub

        Private Function DesiredHeight() As Integer
            Return HeaderHeight + If(_minimized AndAlso Not _groupsDropped, 0, GroupAreaHeight)
        End Function

        Private Sub UpdateHeight()
            If Height <> DesiredHeight() Then Height = DesiredHeight()
            _pageHost.Visible = Not _minimized OrElse _groupsDropped
        End Sub

        ' ---- header: application button, quick access toolbar, page tabs ----

        Private Sub BuildHeader()
            _headerBuilt = True
            For Each b As Button In _tabButtons.Values
                _header.Controls.Remove(b)
                b.Dispose()
            Next
            _tabButtons.Clear()
            For Each c As Control In DevExpress.XtraBars.BarLinkControls.ChildList(_header)
                If c IsNot _appButton Then
                    _header.Controls.Remove(c)
                    c.Dispose()
                End If
            Next
            For Each link As DevExpress.XtraBars.BarItemLink In Toolbar.ItemLinks.ToList()
                _header.Controls.Add(DevExpress.XtraBars.BarLinkControls.Create(link, AddressOf LinkClicked))
            Next
            For Each p As RibbonPage In Pages.ToList()
                Dim page As RibbonPage = p
                Dim b As New Button() With {.Name = "tab_" & p.Name, .Text = p.Text, .FlatStyle = FlatStyle.Flat, .UseVisualStyleBackColor = False, .Tag = p}
                b.FlatAppearance.BorderSize = 0
                AddHandler b.Click, Sub(s, e) TabClicked(page)
                _tabButtons(p) = b
                _header.Controls.Add(b)
            Next
            For Each link As DevExpress.XtraBars.BarItemLink In PageHeaderItemLinks.ToList()
                _header.Controls.Add(DevExpress.XtraBars.BarLinkControls.Create(link, AddressOf LinkClicked))
            Next
            LayoutHeader()
        End Sub

        Private Sub LayoutHeader()
            If Not _headerBuilt Then Return
            Dim x As Integer = 2
            Dim h As Integer = HeaderHeight - 4
            _appButton.SetBounds(x, 2, TextRenderer.MeasureText(_appButton.Text, _appButton.Font).Width + 20, h)
            x += _appButton.Width + 6
            For Each link As DevExpress.XtraBars.BarItemLink In Toolbar.ItemLinks.ToList()
                If link.Control Is Nothing OrElse Not link.IsShown Then Continue For
                link.Control.SetBounds(x, 2, DevExpress.XtraBars.BarLinkControls.PreferredWidth(link), h)
                x += link.Control.Width + 2
            Next
            x += 8
            For Each p As RibbonPage In Pages.ToList()
                Dim b As Button = Nothing
                If Not _tabButtons.TryGetValue(p, b) Then Continue For
                b.Text = p.Text
                b.Visible = p.Visible
                If Not p.Visible Then Continue For
                b.Font = New Font(Font, If(p Is _selectedPage, FontStyle.Bold, FontStyle.Regular))
                b.BackColor = If(p Is _selectedPage, BackColor, _header.BackColor)
                b.SetBounds(x, 2, TextRenderer.MeasureText(p.Text, b.Font).Width + 20, h + 2)
                x += b.Width + 2
            Next
            Dim right As Integer = Math.Max(x, _header.ClientSize.Width) - 2
            For Each link As DevExpress.XtraBars.BarItemLink In PageHeaderItemLinks.ToList()
                If link.Control Is Nothing OrElse Not link.IsShown Then Continue For
                Dim w As Integer = DevExpress.XtraBars.BarLinkControls.PreferredWidth(link)
                right -= w
                link.Control.SetBounds(right, 2, w, h)
                right -= 2
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutHeader()
        End Sub

        Friend Sub RequestHeaderLayout(rebuild As Boolean)
            If Not _headerBuilt OrElse _initializing Then Return
            If rebuild Then BuildHeader() Else LayoutHeader()
        End Sub

        Private Sub OnHeaderLinkChanged(link As DevExpress.XtraBars.BarItemLink) Implements DevExpress.XtraBars.IBarLinkHost.OnLinkChanged
            LayoutHeader()
        End Sub

        Private Sub TabClicked(page As RibbonPage)
            If _minimized Then
                If page Is _selectedPage Then
                    _groupsDropped = Not _groupsDropped
                Else
                    _groupsDropped = True
                End If
                UpdateHeight()
            End If
            SelectedPage = page
        End Sub

        Private Sub AppButtonClick(sender As Object, e As EventArgs)
            Dim target As Object = ApplicationButtonDropDownControl
            If TypeOf target Is DevExpress.XtraBars.PopupMenu Then
                DirectCast(target, DevExpress.XtraBars.PopupMenu).ShowPopup(_appButton.PointToScreen(New Point(0, _appButton.Height)))
            ElseIf TypeOf target Is Control Then
                Dim c As Control = DirectCast(target, Control)
                c.Visible = Not c.Visible
                If c.Visible Then c.BringToFront()
            End If
        End Sub

        ' ---- pages ----

        Friend Sub OnPagesChanged()
            If _initializing Then Return
            If _headerBuilt Then BuildHeader()
            EnsureSelectedPage()
            ShowSelectedPage()
        End Sub

        Friend Sub OnPageChanged(page As RibbonPage)
            If _initializing OrElse Not _headerBuilt Then Return
            If page Is _selectedPage AndAlso Not page.Visible Then
                _selectedPage = Nothing
                EnsureSelectedPage()
                ShowSelectedPage()
            ElseIf _selectedPage Is Nothing Then
                EnsureSelectedPage()
                ShowSelectedPage()
            End If
            LayoutHeader()
        End Sub

        Private Sub EnsureSelectedPage()
            If _selectedPage IsNot Nothing AndAlso _selectedPage.Visible AndAlso Pages.IndexOf(_selectedPage) >= 0 Then Return
            _selectedPage = Nothing
            For Each p As RibbonPage In Pages.ToList()
                If p.Visible Then
                    _selectedPage = p
                    Exit For
                End If
            Next
        End Sub

        Private Sub ShowSelectedPage()
            If _initializing Then Return
            Dim page As RibbonPage = _selectedPage
            If page IsNot Nothing AndAlso page.Panel Is Nothing Then BuildPage(page)
            For Each p As RibbonPage In Pages.ToList()
                If p.Panel IsNot Nothing Then p.Panel.Visible = (p Is page)
            Next
            If page IsNot Nothing AndAlso _dirtyPages.Contains(page) Then LayoutPage(page)
            LayoutHeader()
        End Sub

        Private Sub BuildPage(page As RibbonPage)
            Dim panel As New Panel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .Name = "page_" & page.Name, .Visible = False}
            page.Panel = panel
            For Each g As RibbonPageGroup In page.Groups.ToList()
                BuildGroup(g)
                panel.Controls.Add(g.Panel)
            Next
            _pageHost.Controls.Add(panel)
            LayoutPage(page)
        End Sub

        Private Sub BuildGroup(group As RibbonPageGroup)
            Dim gp As New Panel() With {.Name = "group_" & group.Name, .Height = GroupHeight}
            AddHandler gp.Paint, Sub(s, e) e.Graphics.DrawLine(Pens.LightSteelBlue, gp.Width - 1, 2, gp.Width - 1, gp.Height - 4)
            Dim caption As New Label() With {.Text = group.Text, .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter, .ForeColor = Color.DimGray, .Name = "caption"}
            gp.Controls.Add(caption)
            group.CaptionLabel = caption
            For Each link As DevExpress.XtraBars.BarItemLink In group.ItemLinks.ToList()
                gp.Controls.Add(DevExpress.XtraBars.BarLinkControls.Create(link, AddressOf LinkClicked))
            Next
            group.Panel = gp
        End Sub

        Friend Sub RebuildGroup(group As RibbonPageGroup)
            Dim old As Panel = group.Panel
            If old Is Nothing Then Return
            Dim parent As Control = old.Parent
            Dim index As Integer = If(parent Is Nothing, -1, parent.Controls.GetChildIndex(old))
            For Each link As DevExpress.XtraBars.BarItemLink In group.ItemLinks.ToList()
                link.Control = Nothing
            Next
            BuildGroup(group)
            If parent IsNot Nothing Then
                parent.Controls.Remove(old)
                parent.Controls.Add(group.Panel)
                parent.Controls.SetChildIndex(group.Panel, index)
            End If
            old.Dispose()
            If group.Page IsNot Nothing Then RequestPageLayout(group.Page)
        End Sub

        Friend Sub RebuildPage(page As RibbonPage)
            If page.Panel Is Nothing Then Return
            _pageHost.Controls.Remove(page.Panel)
            page.Panel.Dispose()
            page.Panel = Nothing
            ShowSelectedPage()
        End Sub

        Private ReadOnly _dirtyPages As New HashSet(Of RibbonPage)

        ''' <summary>Lays the page out now if it is the one showing, else when it is next shown.</summary>
        Friend Sub RequestPageLayout(page As RibbonPage)
            If page.Panel Is Nothing Then Return
            If page Is _selectedPage Then
                LayoutPage(page)
            Else
                _dirtyPages.Add(page)
            End If
        End Sub

        Private Sub LayoutPage(page As RibbonPage)
            _dirtyPages.Remove(page)
            If page.Panel Is Nothing Then Return
            Dim x As Integer = 2
            For Each g As RibbonPageGroup In page.Groups.ToList()
                If g.Panel Is Nothing Then Continue For
                Dim shown As Integer = LayoutGroup(g)
                Dim show As Boolean = g.Visible AndAlso shown > 0
                g.Panel.Visible = show
                If Not show Then Continue For
                g.Panel.Location = New Point(x + page.Panel.AutoScrollPosition.X, 2)
                x += g.Panel.Width + 2
            Next
        End Sub

        ''' <summary>Places the group's shown links in columns of three (a large item takes a whole column); returns how many show.</summary>
        Private Function LayoutGroup(group As RibbonPageGroup) As Integer
            Const rowH As Integer = DevExpress.XtraBars.BarLinkControls.RowHeight
            Dim x As Integer = 4, row As Integer = 0, colW As Integer = 0, shown As Integer = 0
            For Each link As DevExpress.XtraBars.BarItemLink In group.ItemLinks.ToList()
                Dim c As Control = link.Control
                If c Is Nothing Then Continue For
                c.Visible = link.IsShown
                If Not link.IsShown Then Continue For
                shown += 1
                Dim w As Integer = DevExpress.XtraBars.BarLinkControls.PreferredWidth(link)
                Dim style As RibbonItemStyles = link.Item.RibbonStyle
                Dim large As Boolean = TypeOf link.Item Is DevExpress.XtraBars.RibbonGalleryBarItem OrElse
                    ((style And RibbonItemStyles.Large) <> 0 AndAlso
                    (style And (RibbonItemStyles.SmallWithText Or RibbonItemStyles.SmallWithoutText)) = 0 AndAlso
                    Not TypeOf link.Item Is DevExpress.XtraBars.BarStaticItem)
                If large Then
                    If row > 0 Then
                        x += colW + 2
                        row = 0
                        colW = 0
                    End If
                    c.SetBounds(x, 2, Math.Max(w, 56), 3 * rowH + 4)
                    x += c.Width + 2
                Else
                    c.SetBounds(x, 2 + row * (rowH + 2), w, rowH)
                    colW = Math.Max(colW, w)
                    row += 1
                    If row = 3 Then
                        x += colW + 2
                        row = 0
                        colW = 0
                    End If
                End If
            Next
            If row > 0 Then x += colW + 2
            Dim captionW As Integer = TextRenderer.MeasureText(group.Text, group.CaptionLabel.Font).Width + 12
            Dim width As Integer = Math.Max(x + 4, captionW)
            group.Panel.Size = New Size(width, GroupHeight)
            group.CaptionLabel.SetBounds(0, group.Panel.Height - 18, width, 16)
            Return shown
        End Function

        Private Sub LinkClicked(link As DevExpress.XtraBars.BarItemLink, source As Control)
            DevExpress.XtraBars.BarLinkControls.DefaultClick(link, source)
            If _minimized AndAlso _groupsDropped Then
                _groupsDropped = False
                UpdateHeight()
            End If
        End Sub
    End Class

    ''' <summary>The status bar under a ribbon form: its links shown left to right, right-aligned ones at the right.</summary>
    Public Class RibbonStatusBar
        Inherits Control
        Implements DevExpress.XtraBars.IBarLinkHost

        Public Sub New()
            ItemLinks = New DevExpress.XtraBars.BarItemLinkCollection(Me)
            AddHandler ItemLinks.CollectionChanged, Sub(s, e) Rebuild()
            MyBase.Font = New Font("Tahoma", 8.25F)
            MyBase.Dock = DockStyle.Bottom
            MyBase.BackColor = Color.FromArgb(214, 226, 245)
            MyBase.Height = 26
        End Sub

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
        Public Property Ribbon As RibbonControl

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, 26, specified)
        End Sub

        Private Sub Rebuild()
            For Each c As Control In DevExpress.XtraBars.BarLinkControls.ChildList(Me)
                Controls.Remove(c)
                c.Dispose()
            Next
            For Each link As DevExpress.XtraBars.BarItemLink In ItemLinks.ToList()
                Controls.Add(DevExpress.XtraBars.BarLinkControls.Create(link, AddressOf DevExpress.XtraBars.BarLinkControls.DefaultClick))
            Next
            LayoutLinks()
        End Sub

        Private Sub LayoutLinks()
            DevExpress.XtraBars.BarLinkControls.LayoutRow(ItemLinks, 2, ClientSize.Width)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutLinks()
        End Sub

        Private Sub OnLinkChanged(link As DevExpress.XtraBars.BarItemLink) Implements DevExpress.XtraBars.IBarLinkHost.OnLinkChanged
            LayoutLinks()
        End Sub
    End Class

    ''' <summary>The application button's menu; RibbonControl shows it under its application button.</summary>
    Public Class ApplicationMenu
        Inherits DevExpress.XtraBars.PopupMenu

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property ShowRightPane As Boolean
        Public Property RightPaneControlContainer As Object
        Public Property RightPaneWidth As Integer
        Public Property BottomPaneControlContainer As Object
    End Class

    ' ---- galleries ----

    Public Class GalleryItem
        Public Sub New()
        End Sub

        Public Sub New(image As Image, caption As String, description As String)
            Me.Image = image
            Me.Caption = caption
            Me.Description = description
        End Sub

        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property Hint As String = ""
        Public Property Image As Image
        Public Property HoverImage As Image
        Public Property Value As Object
        Public Property Tag As Object
        Public Property Checked As Boolean
        Public Property Visible As Boolean = True
    End Class

    Public Class GalleryItemCollection
        Inherits List(Of GalleryItem)

        Public Overloads Sub AddRange(items As GalleryItem())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String = ""
        Public Property Items As New GalleryItemCollection()
        Public Property Visible As Boolean = True
    End Class

    Public Class GalleryItemGroupCollection
        Inherits List(Of GalleryItemGroup)

        Public Overloads Sub AddRange(groups As GalleryItemGroup())
            MyBase.AddRange(groups)
        End Sub
    End Class

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs

        Public Sub New(gallery As DevExpress.XtraBars.Ribbon.Gallery.BaseGallery, item As GalleryItem)
            Me.Gallery = gallery
            Me.Item = item
        End Sub

        Public ReadOnly Property Gallery As DevExpress.XtraBars.Ribbon.Gallery.BaseGallery
        Public ReadOnly Property Item As GalleryItem
    End Class

    Public Delegate Sub GalleryItemClickEventHandler(sender As Object, e As GalleryItemClickEventArgs)

    ''' <summary>The gallery of a RibbonGalleryBarItem (values held; the item shows Groups' items).</summary>
    Public Class InRibbonGallery
        Inherits DevExpress.XtraBars.Ribbon.Gallery.BaseGallery
    End Class

    ' ---- Backstage view ----

    Public Class BackstageViewItemEventArgs
        Inherits EventArgs

        Public Sub New(item As BackstageViewItemBase)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BackstageViewItemBase
    End Class

    Public Delegate Sub BackstageViewItemEventHandler(sender As Object, e As BackstageViewItemEventArgs)

    Public Class BackstageViewItemBase
        Inherits Component

        Private _caption As String = ""
        Private _visible As Boolean = True
        Friend Owner As BackstageViewControl

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Glyph As Image
        Public Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Property CaptionHorizontalAlignment As DevExpress.Utils.Drawing.ItemHorizontalAlignment

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If Owner IsNot Nothing Then Owner.LayoutItems()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.LayoutItems()
            End Set
        End Property
    End Class

    Public Class BackstageViewButtonItem
        Inherits BackstageViewItemBase

        Public Event ItemClick As BackstageViewItemEventHandler

        ''' <summary>Raises ItemClick (the item's and the control's) as a click on the item does.</summary>
        Public Sub PerformClick()
            Dim e As New BackstageViewItemEventArgs(Me)
            RaiseEvent ItemClick(Me, e)
            If Owner IsNot Nothing Then Owner.RaiseItemClick(e)
        End Sub
    End Class

    Public Class BackstageViewTabItem
        Inherits BackstageViewItemBase

        Private _selected As Boolean
        Private _content As BackstageViewClientControl

        Public Property ContentControl As BackstageViewClientControl
            Get
                Return _content
            End Get
            Set(value As BackstageViewClientControl)
                _content = value
                If Owner IsNot Nothing Then Owner.LayoutItems()
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                If _selected = value Then Return
                _selected = value
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            End Set
        End Property

        Friend Sub SetSelected(value As Boolean)
            _selected = value
        End Sub
    End Class

    Public Class BackstageViewItemSeparator
        Inherits BackstageViewItemBase
    End Class

    Public Class BackstageViewClientControl
        Inherits Panel
    End Class

    Public Class BackstageViewItemCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of BackstageViewItemBase)
        Private ReadOnly _owner As BackstageViewControl

        Friend Sub New(owner As BackstageViewControl)
            _owner = owner
        End Sub

        Public Sub Add(item As BackstageViewItemBase)
            If item Is Nothing OrElse _items.Contains(item) Then Return
            _items.Add(item)
            item.Owner = _owner
            _owner.RebuildItems()
        End Sub

        Public Sub AddRange(items As BackstageViewItemBase())
            For Each i As BackstageViewItemBase In items
                Add(i)
            Next
        End Sub

        Public Sub Clear()
            _items.Clear()
            _owner.RebuildItems()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As BackstageViewItemBase
            Get
                Return _items(index)
            End Get
        End Property

        Public Function IndexOf(item As BackstageViewItemBase) As Integer
            Return _items.IndexOf(item)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of BackstageViewItemBase)
            Return New List(Of BackstageViewItemBase)(_items)
        End Function
    End Class

    ''' <summary>A backstage view: a left pane of buttons and tabs, the selected tab's content filling the rest.</summary>
    Public Class BackstageViewControl
        Inherits Control
        Implements ISupportInitialize

        Private Const PaneWidth As Integer = 160
        Private ReadOnly _buttons As New Dictionary(Of BackstageViewItemBase, Button)
        Private _selectedTab As BackstageViewTabItem

        Public Event ItemClick As BackstageViewItemEventHandler
        Public Event SelectedTabChanged As EventHandler

        Public Sub New()
            Items = New BackstageViewItemCollection(Me)
            MyBase.BackColor = Color.White
        End Sub

        Public ReadOnly Property Items As BackstageViewItemCollection
        Public Property ColorScheme As RibbonControlColorScheme = RibbonControlColorScheme.Default
        Public Property LeftPaneMaxWidth As Integer
        Public Property Ribbon As RibbonControl
        Public Property OwnerControl As Control

        Public Property SelectedTab As BackstageViewTabItem
            Get
                Return _selectedTab
            End Get
            Set(value As BackstageViewTabItem)
                If value Is _selectedTab Then Return
                If _selectedTab IsNot Nothing Then _selectedTab.SetSelected(False)
                _selectedTab = value
                If value IsNot Nothing Then value.SetSelected(True)
                LayoutItems()
                RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return If(_selectedTab Is Nothing, -1, Items.IndexOf(_selectedTab))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Items.Count AndAlso TypeOf Items(value) Is BackstageViewTabItem Then
                    SelectedTab = DirectCast(Items(value), BackstageViewTabItem)
                End If
            End Set
        End Property

        Friend Sub RaiseItemClick(e As BackstageViewItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Friend Sub RebuildItems()
            For Each b As Button In _buttons.Values
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For Each i As BackstageViewItemBase In Items.ToList()
                If TypeOf i Is BackstageViewItemSeparator Then Continue For
                Dim item As BackstageViewItemBase = i
                Dim b As New Button() With {.FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .Name = "bsv_" & i.Name, .Tag = i, .UseVisualStyleBackColor = False}
                b.FlatAppearance.BorderSize = 0
                AddHandler b.Click, Sub(s, e) ItemButtonClick(item)
                _buttons(i) = b
                Controls.Add(b)
            Next
            LayoutItems()
        End Sub

        Private Sub ItemButtonClick(item As BackstageViewItemBase)
            If TypeOf item Is BackstageViewButtonItem Then
                DirectCast(item, BackstageViewButtonItem).PerformClick()
            ElseIf TypeOf item Is BackstageViewTabItem Then
                SelectedTab = DirectCast(item, BackstageViewTabItem)
            End If
        End Sub

        Friend Sub LayoutItems()
            Dim y As Integer = 8
            For Each i As BackstageViewItemBase In Items.ToList()
                If TypeOf i Is BackstageViewItemSeparator Then
                    y += 8
                    Continue For
                End If
                Dim b As Button = Nothing
                If Not _buttons.TryGetValue(i, b) Then Continue For
                b.Text = i.Caption
                b.Visible = i.Visible
                If Not i.Visible Then Continue For
                b.BackColor = If(i Is _selectedTab, Color.FromArgb(43, 87, 154), Color.FromArgb(214, 226, 245))
                b.ForeColor = If(i Is _selectedTab, Color.White, Color.Black)
                b.SetBounds(0, y, PaneWidth, 30)
                y += 32
            Next
            For Each i As BackstageViewItemBase In Items.ToList()
                Dim t As BackstageViewTabItem = TryCast(i, BackstageViewTabItem)
                If t Is Nothing OrElse t.ContentControl Is Nothing Then Continue For
                Dim c As BackstageViewClientControl = t.ContentControl
                If c.Parent IsNot Me Then Controls.Add(c)
                c.SetBounds(PaneWidth + 4, 0, Math.Max(0, ClientSize.Width - PaneWidth - 4), ClientSize.Height)
                c.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom
                c.Visible = t Is _selectedTab
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutItems()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New SolidBrush(Color.FromArgb(214, 226, 245))
                e.Graphics.FillRectangle(b, 0, 0, PaneWidth, Height)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            LayoutItems()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon.Gallery

    Public Enum ShowScrollBar
        Auto = 0
        Show = 1
        Hide = 2
    End Enum

    ''' <summary>Values of a gallery (the groups of GalleryItems and its look).</summary>
    Public Class BaseGalleryAppearance
        Public Property ItemCaptionAppearance As New DevExpress.XtraBars.BarItemAppearance()
        Public Property ItemDescriptionAppearance As New DevExpress.XtraBars.BarItemAppearance()
    End Class

    Public Class BaseGallery
        Public Event ItemClick As DevExpress.XtraBars.Ribbon.GalleryItemClickEventHandler

        Public Property Groups As New DevExpress.XtraBars.Ribbon.GalleryItemGroupCollection()
        Public Property Appearance As New BaseGalleryAppearance()
        Public Property AllowHoverImages As Boolean
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property FixedHoverImageSize As Boolean
        Public Property ImageSize As Size
        Public Property HoverImageSize As Size
        Public Property ItemImageLocation As DevExpress.Utils.Locations
        Public Property ShowScrollBar As ShowScrollBar = ShowScrollBar.Auto
        Public Property ShowItemText As Boolean
        Public Property AutoFitColumns As Boolean = True

        Friend Sub RaiseItemClick(e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
    End Class

    Public Class GalleryControlGallery
        Inherits BaseGallery

        ''' <summary>Designers cast a popup gallery editor's gallery to this type to set its values; they are held apart.</summary>
        Public Shared Widening Operator CType(gallery As DevExpress.XtraEditors.Repository.PopupGalleryEditGallery) As GalleryControlGallery
            Return New GalleryControlGallery()
        End Operator
    End Class

End Namespace

Namespace DevExpress.XtraBars.Helpers

    ''' <summary>Fills a ribbon gallery with the skins the stand-in knows; picking one makes it the default skin.</summary>
    Public NotInheritable Class SkinHelper
        Private Sub New()
        End Sub

        ''' <summary>The skins listed: the one the program starts with, the one a form names, and a few more.</summary>
        Private Shared ReadOnly SkinNames As String() = {"DevExpress Style", "DevExpress Dark Style", "Office 2013",
            "Office 2010 Blue", "Office 2010 Black", "Office 2010 Silver", "Visual Studio 2013 Blue", "Seven Classic",
            "Metropolis", "Springtime", "Summer 2008", "Caramel", "Money Twins", "Lilian", "Black", "Blue"}

        Public Shared Sub InitSkinGallery(item As Object, useDefaultCustomization As Boolean)
            Dim galleryItem = TryCast(item, DevExpress.XtraBars.RibbonGalleryBarItem)
            If galleryItem Is Nothing Then Return
            Dim group As New DevExpress.XtraBars.Ribbon.GalleryItemGroup() With {.Caption = "Skins"}
            For Each name As String In SkinNames
                group.Items.Add(New DevExpress.XtraBars.Ribbon.GalleryItem(Nothing, name, name) With {.Value = name})
            Next
            galleryItem.Gallery.Groups.Clear()
            galleryItem.Gallery.Groups.Add(group)
            AddHandler galleryItem.GalleryItemClick, Sub(s, e) DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(e.Item.Caption)
            galleryItem.RefreshLinks()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010

    ''' <summary>Arguments of a button click in a buttons panel (GroupControl.CustomButtonClick); Button.Properties.Caption is read.</summary>
    Public Class BaseButtonEventArgs
        Inherits EventArgs

        Public Sub New(button As Object)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As Object
    End Class

    Public Delegate Sub BaseButtonEventHandler(sender As Object, e As BaseButtonEventArgs)

    Public Class ViewCollection
        Inherits List(Of DevExpress.XtraBars.Docking2010.Views.BaseView)

        Public Overloads Sub AddRange(views As DevExpress.XtraBars.Docking2010.Views.BaseView())
            MyBase.AddRange(views)
        End Sub
    End Class

    ''' <summary>Shows a form's MDI children as documents; View.Documents is read from MdiParent.MdiChildren.</summary>
    Public Class DocumentManager
        Inherits Component
        Implements ISupportInitialize

        Private _view As DevExpress.XtraBars.Docking2010.Views.BaseView

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Private _mdiParent As Form

        ''' <summary>
        ''' The MDI parent, made an MDI container. Its documents' area keeps the DevExpress default font whatever
        ''' font the parent has, so the child forms, which take their font from that area, are laid out and scaled
        ''' (AutoScaleMode.Font) as designed rather than for the parent's font.
        ''' </summary>
        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(value As Form)
                _mdiParent = value
                If value Is Nothing Then Return
                value.IsMdiContainer = True
                For Each c As Control In value.Controls
                    If TypeOf c Is MdiClient Then c.Font = DevExpress.XtraBars.BarLinkControls.DefaultFont
                Next
            End Set
        End Property

        Public Property MenuManager As Object
        Public Property ContainerControl As Control
        Public ReadOnly Property ViewCollection As New ViewCollection()

        Public Property View As DevExpress.XtraBars.Docking2010.Views.BaseView
            Get
                Return _view
            End Get
            Set(value As DevExpress.XtraBars.Docking2010.Views.BaseView)
                _view = value
                If value IsNot Nothing Then value.Manager = Me
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views

    Public Class BaseDocument
        Private _caption As String

        Friend Sub New(form As Form)
            Me.Form = form
        End Sub

        Public ReadOnly Property Form As Form

        Public ReadOnly Property Control As Control
            Get
                Return Form
            End Get
        End Property

        Public Property Caption As String
            Get
                Return If(_caption, If(Form Is Nothing, "", Form.Text))
            End Get
            Set(value As String)
                _caption = value
            End Set
        End Property

        Public Property Tag As Object
    End Class

    ''' <summary>The open documents: one per MDI child of the manager's MdiParent, in the parent's order.</summary>
    Public Class DocumentCollection
        Implements IEnumerable

        Private ReadOnly _view As BaseView
        Private ReadOnly _known As New Dictionary(Of Form, BaseDocument)

        Friend Sub New(view As BaseView)
            _view = view
        End Sub

        Private Function Current() As List(Of BaseDocument)
            Dim list As New List(Of BaseDocument)
            Dim parent As Form = If(_view.Manager Is Nothing, Nothing, _view.Manager.MdiParent)
            If parent Is Nothing Then Return list
            Dim live As New HashSet(Of Form)
            For Each f As Form In parent.MdiChildren
                If f.IsDisposed Then Continue For
                live.Add(f)
                Dim d As BaseDocument = Nothing
                If Not _known.TryGetValue(f, d) Then
                    d = _view.CreateDocument(f)
                    _known(f) = d
                End If
                list.Add(d)
            Next
            For Each f As Form In New List(Of Form)(_known.Keys)
                If Not live.Contains(f) Then _known.Remove(f)
            Next
            Return list
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Current().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As BaseDocument
            Get
                Return Current()(index)
            End Get
        End Property

        ''' <summary>Closes every open document.</summary>
        Public Sub Clear()
            For Each d As BaseDocument In Current()
                d.Form.Close()
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Current().GetEnumerator()
        End Function
    End Class

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Friend Manager As DevExpress.XtraBars.Docking2010.DocumentManager

        Public Sub New()
            Documents = New DocumentCollection(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Documents As DocumentCollection

        Public ReadOnly Property ActiveDocument As BaseDocument
            Get
                Dim parent As Form = If(Manager Is Nothing, Nothing, Manager.MdiParent)
                If parent Is Nothing OrElse parent.ActiveMdiChild Is Nothing Then Return Nothing
                For Each d As BaseDocument In Documents
                    If d.Form Is parent.ActiveMdiChild Then Return d
                Next
                Return Nothing
            End Get
        End Property

        Friend Overridable Function CreateDocument(form As Form) As BaseDocument
            Return New BaseDocument(form)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed

    Public Class Document
        Inherits DevExpress.XtraBars.Docking2010.Views.BaseDocument

        Friend Sub New(form As Form)
            MyBase.New(form)
        End Sub
    End Class

    Public Class DocumentGroupProperties
        Public Property HeaderLocation As DevExpress.XtraTab.TabHeaderLocation
        Public Property ShowTabHeader As Boolean = True
    End Class

    Public Class DocumentProperties
        Public Property AllowFloat As Boolean = True
        Public Property AllowFloatOnDoubleClick As Boolean = True
        Public Property AllowClose As Boolean = True
    End Class

    Public Class TabbedView
        Inherits DevExpress.XtraBars.Docking2010.Views.BaseView

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property DocumentGroupProperties As New DocumentGroupProperties()
        Public Property DocumentProperties As New DocumentProperties()

        Friend Overrides Function CreateDocument(form As Form) As DevExpress.XtraBars.Docking2010.Views.BaseDocument
            Return New Document(form)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraBars.Navigation

    ' ---- TabPane ----

    ''' <summary>A page of a TabPane: a panel whose Caption is its tab's text.</summary>
    Public Class NavigationPageBase
        Inherits Panel

        Private _caption As String = ""
        Private _pageVisible As Boolean = True
        Friend Pane As TabPane

        Public Property Appearance As New DevExpress.Utils.AppearanceObject()

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If Pane IsNot Nothing Then Pane.LayoutTabs()
            End Set
        End Property

        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                If Pane IsNot Nothing Then Pane.OnPageVisibleChanged(Me)
            End Set
        End Property
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class NavigationPageCollection
        Implements IEnumerable

        Private ReadOnly _pages As New List(Of NavigationPageBase)
        Private ReadOnly _pane As TabPane

        Friend Sub New(pane As TabPane)
            _pane = pane
        End Sub

        Public Sub Add(page As NavigationPageBase)
            If page Is Nothing Then Return
            If Not _pages.Contains(page) Then _pages.Add(page)
            page.Pane = _pane
            If page.Parent IsNot _pane Then _pane.Controls.Add(page)
            _pane.OnPagesChanged()
        End Sub

        Public Sub AddRange(pages As NavigationPageBase())
            For Each p As NavigationPageBase In pages
                Add(p)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _pages.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As NavigationPageBase
            Get
                Return _pages(index)
            End Get
        End Property

        Public Function IndexOf(page As NavigationPageBase) As Integer
            Return _pages.IndexOf(page)
        End Function

        Friend Function Contains(page As NavigationPageBase) As Boolean
            Return _pages.Contains(page)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _pages.GetEnumerator()
        End Function

        Friend Function ToList() As List(Of NavigationPageBase)
            Return New List(Of NavigationPageBase)(_pages)
        End Function
    End Class

    Public Class TabPaneButtonAppearance
        Public Property Normal As New DevExpress.Utils.AppearanceObject()
        Public Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public Property Pressed As New DevExpress.Utils.AppearanceObject()
    End Class

    ''' <summary>Pages with a row of tab buttons on top; the selected page fills the rest.</summary>
    Public Class TabPane
        Inherits Control
        Implements ISupportInitialize

        Private Const TabHeight As Integer = 28
        Private ReadOnly _tabs As New Dictionary(Of NavigationPageBase, Button)
        Private _selected As NavigationPageBase
        Private _initializing As Boolean

        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            Pages = New NavigationPageCollection(Me)
        End Sub

        Public ReadOnly Property Pages As NavigationPageCollection
        Public Property RegularSize As Size
        Public Property AppearanceButton As New TabPaneButtonAppearance()
        Public Property AllowCollapse As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If value Is _selected Then Return
                _selected = value
                ShowSelected()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, Pages.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Pages.Count Then SelectedPage = Pages(value)
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p As NavigationPageBase = TryCast(e.Control, NavigationPageBase)
            If p IsNot Nothing Then
                p.Pane = Me
                If Not Pages.Contains(p) Then Pages.Add(p)
                ShowSelected()
            End If
        End Sub

        Friend Sub OnPagesChanged()
            For Each b As Button In _tabs.Values
                Controls.Remove(b)
                b.Dispose()
            Next
            _tabs.Clear()
            For Each p As NavigationPageBase In Pages.ToList()
                Dim page As NavigationPageBase = p
                Dim b As New Button() With {.FlatStyle = FlatStyle.Flat, .Name = "tab_" & p.Name, .Tag = p, .UseVisualStyleBackColor = False}
                b.FlatAppearance.BorderSize = 0
                AddHandler b.Click, Sub(s, e) SelectedPage = page
                _tabs(p) = b
                Controls.Add(b)
            Next
            ShowSelected()
        End Sub

        Friend Sub OnPageVisibleChanged(page As NavigationPageBase)
            If page Is _selected AndAlso Not page.PageVisible Then
                _selected = Nothing
            End If
            ShowSelected()
        End Sub

        Private Sub ShowSelected()
            If _selected Is Nothing OrElse Not _selected.PageVisible Then
                _selected = Nothing
                For Each p As NavigationPageBase In Pages.ToList()
                    If p.PageVisible Then
                        _selected = p
                        Exit For
                    End If
                Next
            End If
            For Each p As NavigationPageBase In Pages.ToList()
                p.Visible = p Is _selected
            Next
            LayoutTabs()
        End Sub

        Friend Sub LayoutTabs()
            Dim x As Integer = 0
            For Each p As NavigationPageBase In Pages.ToList()
                Dim b As Button = Nothing
                If Not _tabs.TryGetValue(p, b) Then Continue For
                b.Text = p.Caption
                b.Visible = p.PageVisible
                If Not p.PageVisible Then Continue For
                b.BackColor = If(p Is _selected, Color.White, Color.FromArgb(214, 226, 245))
                If AppearanceButton.Normal.Options.UseFont Then b.Font = AppearanceButton.Normal.Font
                b.SetBounds(x, 0, TextRenderer.MeasureText(p.Caption, b.Font).Width + 24, TabHeight)
                x += b.Width + 2
            Next
            For Each p As NavigationPageBase In Pages.ToList()
                p.SetBounds(0, TabHeight, ClientSize.Width, Math.Max(0, ClientSize.Height - TabHeight))
                p.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom
            Next
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutTabs()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            ShowSelected()
        End Sub
    End Class

    ' ---- AccordionControl ----

    Public Enum ElementStyle
        Group = 0
        Item = 1
    End Enum

    Public Class AccordionElementAppearance
        Public Property Normal As New DevExpress.Utils.AppearanceObject()
        Public Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public Property Pressed As New DevExpress.Utils.AppearanceObject()
        Public Property Disabled As New DevExpress.Utils.AppearanceObject()
    End Class

    ''' <summary>An element of an AccordionControl (a node of its tree).</summary>
    Public Class AccordionControlElement
        Inherits Component

        Private _text As String = ""
        Friend ReadOnly Node As New TreeNode()

        Public Sub New()
            Elements = New AccordionControlElementCollection(Nothing, Me)
            Node.Tag = Me
        End Sub

        Public Sub New(style As ElementStyle)
            Me.New()
            Me.Style = style
        End Sub

        Public ReadOnly Property Elements As AccordionControlElementCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Style As ElementStyle = ElementStyle.Group
        Public Property Appearance As New AccordionElementAppearance()
        ''' <summary>
        ''' Expanded is held only in this stub: adding a child always expands the owner's node, and
        ''' the tree's own expand state is not copied back, whereas in DevExpress Expanded opens or
        ''' closes the element.
        ''' </summary>
        Public Property Expanded As Boolean
        Public Property Image As Image
        Friend Property OwnerElementValue As AccordionControlElement

        Public ReadOnly Property OwnerElement As AccordionControlElement
            Get
                Return OwnerElementValue
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Node.Text = _text
            End Set
        End Property

        ''' <summary>
        ''' Visible is never read in this stub, so an element set to False stays in the tree,
        ''' whereas DevExpress hides it.
        ''' </summary>
        Public Property Visible As Boolean = True

        Friend Sub ApplyAppearance()
            If Appearance.Normal.ForeColor <> Color.Empty Then Node.ForeColor = Appearance.Normal.ForeColor
        End Sub
    End Class

    Public Class AccordionControlElementCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of AccordionControlElement)
        Private ReadOnly _control As AccordionControl
        Private ReadOnly _owner As AccordionControlElement

        Friend Sub New(control As AccordionControl, owner As AccordionControlElement)
            _control = control
            _owner = owner
        End Sub

        Private ReadOnly Property Nodes As TreeNodeCollection
            Get
                If _owner IsNot Nothing Then Return _owner.Node.Nodes
                Return _control.Tree.Nodes
            End Get
        End Property

        Public Sub Add(element As AccordionControlElement)
            If element Is Nothing Then Return
            _items.Add(element)
            element.OwnerElementValue = _owner
            element.ApplyAppearance()
            If element.Node.TreeView IsNot Nothing OrElse element.Node.Parent IsNot Nothing Then element.Node.Remove()
            Nodes.Add(element.Node)
            If _owner IsNot Nothing Then _owner.Node.Expand()
        End Sub

        Public Sub AddRange(elements As AccordionControlElement())
            For Each e As AccordionControlElement In elements
                Add(e)
            Next
        End Sub

        Public Sub Remove(element As AccordionControlElement)
            If _items.Remove(element) Then element.Node.Remove()
        End Sub

        Public Sub Clear()
            _items.Clear()
            Nodes.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As AccordionControlElement
            Get
                Return _items(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class ElementClickEventArgs
        Inherits EventArgs

        Public Sub New(element As AccordionControlElement)
            Me.Element = element
        End Sub

        Public ReadOnly Property Element As AccordionControlElement
        ''' <summary>
        ''' Handled is never read after the event in this stub, whereas in DevExpress setting it
        ''' stops the control's own handling of the click, such as expanding or collapsing a group.
        ''' </summary>
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ElementClickEventHandler(sender As Object, e As ElementClickEventArgs)

    ''' <summary>A tree of elements; a click on an element raises ElementClick.</summary>
    Public Class AccordionControl
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Tree As TreeView

        Public Event ElementClick As ElementClickEventHandler

        Public Sub New()
            Tree = New TreeView() With {.Dock = DockStyle.Fill, .HideSelection = False, .FullRowSelect = True, .ShowLines = False, .Name = "tree"}
            Controls.Add(Tree)
            Elements = New AccordionControlElementCollection(Me, Nothing)
            AddHandler Tree.NodeMouseClick, Sub(s, e) PerformElementClick(TryCast(e.Node.Tag, AccordionControlElement))
        End Sub

        Public ReadOnly Property Elements As AccordionControlElementCollection
        Public Property AllowItemSelection As Boolean
        Public Property ExpandElementMode As Integer

        ''' <summary>Raises ElementClick as a click on the element does.</summary>
        Public Sub PerformElementClick(element As AccordionControlElement)
            If element Is Nothing Then Return
            RaiseEvent ElementClick(Me, New ElementClickEventArgs(element))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
