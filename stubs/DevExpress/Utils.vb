' Stand-in for DevExpress.Utils, DevExpress.Utils.Drawing, DevExpress.Data, DevExpress.LookAndFeel, DevExpress.Skins and
' DevExpress.UserSkins (DevExpress WinForms suite): the appearance objects, format info, image collection, enums and the
' static skin calls SelnoNix uses. Appearance objects raise Changed so the stand-in controls can show them.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum HKeyPrefix
        [Default] = 0
        None = 1
        Show = 2
        Hide = 3
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum Locations
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    ''' <summary>Which parts of an AppearanceObject are in force.</summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean

        Public Sub Reset()
            UseFont = False : UseForeColor = False : UseBackColor = False
            UseBorderColor = False : UseImage = False : UseTextOptions = False
        End Sub
    End Class

    Public Class TextOptions
        Private _h As HorzAlignment = HorzAlignment.Default
        Private _v As VertAlignment = VertAlignment.Default
        Private _w As WordWrap = WordWrap.Default
        Friend Owner As AppearanceObject

        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return _w
            End Get
            Set(value As WordWrap)
                _w = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        Public Property Trimming As Trimming = Trimming.Default
        Public Property HotkeyPrefix As HKeyPrefix = HKeyPrefix.Default

        ''' <summary>The WinForms ContentAlignment for the horizontal/vertical alignment (Near/Top when Default).</summary>
        Public Function ToContentAlignment() As System.Drawing.ContentAlignment
            Dim h As Integer = 0
            If _h = HorzAlignment.Center Then h = 1
            If _h = HorzAlignment.Far Then h = 2
            Dim v As Integer = 0
            If _v = VertAlignment.Center Then v = 1
            If _v = VertAlignment.Bottom Then v = 2
            Return CType(CInt(Math.Pow(2, v * 4 + h)), System.Drawing.ContentAlignment)
        End Function
    End Class

    ''' <summary>Font, colours, image and text options of a control part. Properties not set stay Nothing/Empty.</summary>
    Public Class AppearanceObject
        Private _font As System.Drawing.Font
        Private _foreColor As System.Drawing.Color = System.Drawing.Color.Empty
        Private _backColor As System.Drawing.Color = System.Drawing.Color.Empty
        Private _image As System.Drawing.Image
        Private ReadOnly _options As New AppearanceOptions()
        Private ReadOnly _textOptions As New TextOptions()

        Public Event Changed As EventHandler

        Public Sub New()
            _textOptions.Owner = Me
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>True once Font was given.</summary>
        Public ReadOnly Property HasFont As Boolean
            Get
                Return _font IsNot Nothing
            End Get
        End Property

        Public Property Font As System.Drawing.Font
            Get
                If _font Is Nothing Then Return System.Windows.Forms.Control.DefaultFont
                Return _font
            End Get
            Set(value As System.Drawing.Font)
                _font = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As System.Drawing.Color
            Get
                Return _foreColor
            End Get
            Set(value As System.Drawing.Color)
                _foreColor = value
                OnChanged()
            End Set
        End Property

        Public Property BackColor As System.Drawing.Color
            Get
                Return _backColor
            End Get
            Set(value As System.Drawing.Color)
                _backColor = value
                OnChanged()
            End Set
        End Property

        Public Property BackColor2 As System.Drawing.Color = System.Drawing.Color.Empty
        Public Property BorderColor As System.Drawing.Color = System.Drawing.Color.Empty
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Public Property FontStyleDelta As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
        Public Property FontSizeDelta As Integer
        Public Property ImageAlign As System.Drawing.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter

        Public Property Image As System.Drawing.Image
            Get
                Return _image
            End Get
            Set(value As System.Drawing.Image)
                _image = value
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        ''' <summary>
        ''' Only the font, the two colours, the image and the Options flags are cleared here;
        ''' TextOptions, BackColor2 and BorderColor keep their values, whereas DevExpress's Reset
        ''' returns every appearance setting to its default.
        ''' </summary>
        Public Sub Reset()
            _font = Nothing
            _foreColor = System.Drawing.Color.Empty
            _backColor = System.Drawing.Color.Empty
            _image = Nothing
            _options.Reset()
            OnChanged()
        End Sub

        ''' <summary>
        ''' Only the font, the two colours and the image are copied here; Options, TextOptions,
        ''' BackColor2 and BorderColor are not, unlike DevExpress's Assign, which copies all
        ''' appearance settings.
        ''' </summary>
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source._font
            _foreColor = source._foreColor
            _backColor = source._backColor
            _image = source._image
            OnChanged()
        End Sub

        Public Function GetFont() As System.Drawing.Font
            Return Font
        End Function

        Public Function GetForeColor() As System.Drawing.Color
            Return _foreColor
        End Function

        Public Function GetBackColor() As System.Drawing.Color
            Return _backColor
        End Function
    End Class

    ''' <summary>Appearance used on a control's edit box and the like (same as AppearanceObject here).</summary>
    Public Class AppearanceObjectEx
        Inherits AppearanceObject
    End Class

    Public Class AppearanceDefault
        Inherits AppearanceObject
    End Class

    ''' <summary>Appearances of an item in its states (Normal/Hovered/Pressed/Disabled/...).</summary>
    Public Class StateAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
        Public ReadOnly Property Selected As New AppearanceObject()
        Public ReadOnly Property Focused As New AppearanceObject()
    End Class

    ''' <summary>Format string + type used to show/edit a value.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider

        ''' <summary>
        ''' FormatType is ignored here, and FormatString is applied whenever the value is
        ''' IFormattable; in DevExpress, FormatType.None leaves the value unformatted.
        ''' </summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value)
            Dim f = TryCast(value, IFormattable)
            If f Is Nothing Then Return Convert.ToString(value)
            Try
                Return f.ToString(FormatString, Format)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    ''' <summary>Serialized image list from a designer's .resx (held, not decoded).</summary>
    <Serializable()>
    Public Class ImageCollectionStreamer
    End Class

    ''' <summary>Images of an ImageCollection, addressed by index or key.</summary>
    Public Class ImageCollectionImages
        Inherits System.Collections.ObjectModel.Collection(Of System.Drawing.Image)
        Private ReadOnly _keys As New Dictionary(Of Integer, String)

        Public Sub SetKeyName(index As Integer, name As String)
            _keys(index) = name
        End Sub

        Public Overloads Sub Add(image As System.Drawing.Image, key As String)
            Add(image)
            _keys(Count - 1) = key
        End Sub

        Public Overloads ReadOnly Property Item(key As String) As System.Drawing.Image
            Get
                For Each kv In _keys
                    If String.Equals(kv.Value, key, StringComparison.OrdinalIgnoreCase) AndAlso kv.Key < Count Then Return Me(kv.Key)
                Next
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Keys As IEnumerable(Of String)
            Get
                Return _keys.Values
            End Get
        End Property
    End Class

    ''' <summary>Image list component of the designers.</summary>
    Public Class ImageCollection
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _images As New ImageCollectionImages()

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As ImageCollectionImages
            Get
                Return _images
            End Get
        End Property

        ''' <summary>
        ''' Nothing happens when a value is assigned here, so a designer's stored image list leaves
        ''' Images empty; in DevExpress, setting ImageStream loads those images into the collection.
        ''' </summary>
        Public Property ImageStream As ImageCollectionStreamer
        Public Property ImageSize As System.Drawing.Size = New System.Drawing.Size(16, 16)
        Public Property TransparentColor As System.Drawing.Color = System.Drawing.Color.Transparent

        Public Sub AddImage(image As System.Drawing.Image)
            _images.Add(image)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Tooltip text holder for an item.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of Object)
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    Public Enum ImageLayoutMode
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
        Stretch = 10
        ZoomInside = 11
        ZoomOutside = 12
        StretchHorizontal = 13
        StretchVertical = 14
        Squeeze = 15
    End Enum

    Public Enum ItemHorizontalAlignment
        [Default] = 0
        Left = 1
        Center = 2
        Right = 3
        Stretch = 4
    End Enum

End Namespace

Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        DateTime = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    ''' <summary>Skin settings of a control; the stand-in only holds them.</summary>
    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel()

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property

        Public Property SkinName As String = "DevExpress Style"
        Public Property SkinMaskColor As System.Drawing.Color = System.Drawing.Color.Empty
        Public Property SkinMaskColor2 As System.Drawing.Color = System.Drawing.Color.Empty
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin

        Public Event StyleChanged As EventHandler

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Only the skin name is restored here and StyleChanged is not raised; DevExpress's
        ''' SetDefaultStyle resets the look-and-feel settings and notifies the controls that use
        ''' them.
        ''' </summary>
        Public Sub SetDefaultStyle()
            SkinName = "DevExpress Style"
        End Sub
    End Class

    ''' <summary>Component form of the default look-and-feel.</summary>
    Public Class DefaultLookAndFeel
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Skins

    ''' <summary>Skin registration; nothing to do in the stand-in.</summary>
    Public Class SkinManager
        Private Shared ReadOnly _default As New SkinManager()

        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return _default
            End Get
        End Property

        ''' <summary>
        ''' These calls do nothing here, so XtraForm title bars keep the standard Windows look; in
        ''' DevExpress they turn on skinned form frames.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub

        Public Shared Sub EnableMdiFormSkins()
        End Sub

        Public Shared Sub DisableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    ''' <summary>Extra skins; registration is a no-op in the stand-in.</summary>
    Public Class BonusSkins
        ''' <summary>
        ''' Registration does nothing here, and SetSkinStyle accepts any name as it is; in
        ''' DevExpress, the bonus skins must be registered this way before their names can be used.
        ''' </summary>
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace
