' Stand-in for DevExpress.XtraEditors (DevExpress WinForms suite) and its namespaces .Repository, .Controls, .Mask,
' .ButtonPanel and .ButtonsPanelControl: the forms, editors, labels, panels and buttons SelnoNix uses, each on a plain
' WinForms control. Editor settings live in .Properties (a RepositoryItem*) and are shown on the control; EditValue,
' Text, Items, Checked and the events behave as the program expects. The Tile* types are in XtraEditors.Tile.vb.

Namespace DevExpress.XtraEditors

    Public Enum FormBorderEffect
        [Default] = 0
        None = 1
        Shadow = 2
        Glow = 3
    End Enum

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum LabelLineOrientation
        [Default] = 0
        Horizontal = 1
        Vertical = 2
    End Enum

    Public Enum LineLocation
        [Default] = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Center = 5
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        MiddleLeft = 2
        MiddleCenter = 3
        MiddleRight = 4
        BottomCenter = 5
    End Enum

    Public Enum PopupFilterMode
        [Default] = 0
        StartsWith = 1
        Contains = 2
    End Enum

    Public Enum FindMode
        [Default] = 0
        Always = 1
        FindClick = 2
    End Enum

    Public Enum WaitAnimationOptions
        [Default] = 0
        Panel = 1
        Indicator = 2
    End Enum

    ''' <summary>Shows appearances and border styles on plain WinForms controls.</summary>
    Friend Module EditorHelpers

        Friend Sub ApplyAppearance(c As Control, a As DevExpress.Utils.AppearanceObject)
            If a Is Nothing Then Return
            If a.HasFont Then c.Font = a.Font
            If Not a.ForeColor.IsEmpty Then c.ForeColor = a.ForeColor
            If Not a.BackColor.IsEmpty Then
                Try
                    c.BackColor = a.BackColor
                Catch ex As ArgumentException
                    ' A control that takes no transparent colour keeps its own.
                End Try
            End If
        End Sub

        Friend Function ToHorizontalAlignment(h As DevExpress.Utils.HorzAlignment) As HorizontalAlignment
            Select Case h
                Case DevExpress.Utils.HorzAlignment.Center : Return HorizontalAlignment.Center
                Case DevExpress.Utils.HorzAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function

        Friend Function ToBorderStyle(b As DevExpress.XtraEditors.Controls.BorderStyles) As BorderStyle
            Select Case b
                Case DevExpress.XtraEditors.Controls.BorderStyles.NoBorder : Return BorderStyle.None
                Case DevExpress.XtraEditors.Controls.BorderStyles.Style3D : Return BorderStyle.Fixed3D
                Case Else : Return BorderStyle.FixedSingle
            End Select
        End Function

        Friend Function DisplayText(value As Object, format As DevExpress.Utils.FormatInfo) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If format IsNot Nothing AndAlso Not String.IsNullOrEmpty(format.FormatString) Then Return format.GetDisplayText(value)
            Return Convert.ToString(value)
        End Function

        ''' <summary>Sets a DateTimePicker's format from a DevExpress mask/format string ("d", "t", "dd/MM/yyyy", ...).</summary>
        Friend Sub ApplyDateFormat(p As DateTimePicker, fmt As String, fallback As DateTimePickerFormat)
            If String.IsNullOrEmpty(fmt) Then
                p.Format = fallback
                Return
            End If
            Select Case fmt
                Case "d" : p.Format = DateTimePickerFormat.Short
                Case "D" : p.Format = DateTimePickerFormat.Long
                Case "t", "T" : p.Format = DateTimePickerFormat.Time
                Case Else
                    p.CustomFormat = fmt
                    p.Format = DateTimePickerFormat.Custom
            End Select
        End Sub

        Friend Function ToDate(value As Object, ByRef result As Date) As Boolean
            If value Is Nothing OrElse value Is DBNull.Value Then Return False
            If TypeOf value Is Date Then
                result = CDate(value)
                Return True
            End If
            If TypeOf value Is TimeSpan Then
                result = Date.Today.Add(CType(value, TimeSpan))
                Return True
            End If
            Dim s = Convert.ToString(value).Trim()
            If s = "" Then Return False
            Dim formats = {"dd/MM/yyyy", "dd-MM-yyyy", "dd/MM/yyyy HH:mm:ss", "dd-MM-yyyy HH:mm:ss", "dd/MM/yyyy hh:mm:ss tt",
                           "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "dd-MMM-yyyy", "dd/MMM/yyyy", "hh:mm tt", "HH:mm", "HH:mm:ss", "h:mm tt"}
            If Date.TryParseExact(s, formats, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.AllowWhiteSpaces, result) Then Return True
            Return Date.TryParse(s, result)
        End Function

        ''' <summary>A DateTimePicker's value in its own format.</summary>
        Friend Function PickerText(p As DateTimePicker) As String
            Select Case p.Format
                Case DateTimePickerFormat.Custom : Return p.Value.ToString(p.CustomFormat)
                Case DateTimePickerFormat.Long : Return p.Value.ToLongDateString()
                Case DateTimePickerFormat.Time : Return p.Value.ToLongTimeString()
                Case Else : Return p.Value.ToShortDateString()
            End Select
        End Function

        ''' <summary>
        ''' Clamping is needed because setting DateTimePicker.Value outside MinDate and MaxDate
        ''' throws. With the default limits, Date.MinValue (1 January 0001) is stored as 1 January
        ''' 1753, so such a date reads back changed.
        ''' </summary>
        Friend Function ClampDate(p As DateTimePicker, d As Date) As Date
            If d < p.MinDate Then Return p.MinDate
            If d > p.MaxDate Then Return p.MaxDate
            Return d
        End Function

    End Module

    ''' <summary>Form with DevExpress appearance and skin settings (held; Appearance colours and font are shown).</summary>
    Public Class XtraForm
        Inherits Form

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly _lookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Sub New()
            AddHandler _appearance.Changed, Sub(s, e) ApplyAppearance(Me, _appearance)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        ''' <summary>
        ''' These four settings and the LookAndFeel skin are only held: the form keeps the plain
        ''' Windows border and colours, where DevExpress draws a skinned border with the chosen
        ''' effect.
        ''' </summary>
        Public Property FormBorderEffect As FormBorderEffect = FormBorderEffect.Default
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowFormSkin As Boolean = True
        Public Property AllowMdiBar As Boolean
    End Class

    ''' <summary>Dialog form (an XtraForm here).</summary>
    Public Class XtraDialogForm
        Inherits XtraForm
    End Class

    ''' <summary>DevExpress message box, shown as a WinForms MessageBox.</summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

    ''' <summary>Label with DevExpress appearance, auto-size mode and line settings.</summary>
    Public Class LabelControl
        Inherits Label

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private _borderStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default

        Public Sub New()
            MyBase.AutoSize = True
            MyBase.TextAlign = ContentAlignment.TopLeft
            AddHandler _appearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            ApplyAppearance(Me, _appearance)
            If _appearance.Image IsNot Nothing Then
                MyBase.Image = _appearance.Image
                MyBase.ImageAlign = _appearance.ImageAlign
            End If
            MyBase.TextAlign = _appearance.TextOptions.ToContentAlignment()
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject()

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                ' Vertical turns auto-size off here, so the label keeps its designer size and
                ' longer text wraps within it and may be cut. In DevExpress, Vertical keeps the
                ' width and grows the height to fit the wrapped text.
                MyBase.AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder OrElse
                                        value = DevExpress.XtraEditors.Controls.BorderStyles.Default, System.Windows.Forms.BorderStyle.None,
                                        ToBorderStyle(value))
            End Set
        End Property

        ''' <summary>
        ''' The line settings are only held, so no line is drawn here. DevExpress draws a line
        ''' beside or through the text when LineVisible is set.
        ''' </summary>
        Public Property LineVisible As Boolean
        Public Property LineLocation As LineLocation = LineLocation.Default
        Public Property LineOrientation As LabelLineOrientation = LabelLineOrientation.Default
        Public Property LineColor As Color = Color.Empty
        ''' <summary>
        ''' AllowHtmlString is only held, so HTML-like tags in Text show as literal characters here,
        ''' where DevExpress renders them as formatting.
        ''' </summary>
        Public Property AllowHtmlString As Boolean
        Public Property StyleController As Object
        Public Property ToolTip As String = ""
        Public Property ShowLineShadow As Boolean
    End Class

    ''' <summary>Panel with DevExpress appearance and border style.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly _lookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private _borderStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler _appearance.Changed, Sub(s, e) ApplyAppearance(Me, _appearance)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = ToBorderStyle(value)
            End Set
        End Property

        ''' <summary>
        ''' ContentImage is only held; no image is drawn in the panel here, unlike DevExpress.
        ''' </summary>
        Public Property ContentImage As Image
        Public Property ToolTip As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Panel with a caption strip on top and optional header buttons that raise CustomButtonClick.</summary>
    Public Class GroupControl
        Inherits PanelControl

        Private ReadOnly _appearanceCaption As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly _headerButtons As New DevExpress.XtraEditors.ButtonPanel.BaseButtonCollection()
        Private ReadOnly _buttonRects As New List(Of KeyValuePair(Of Rectangle, DevExpress.XtraEditors.ButtonPanel.IBaseButton))
        Private _showCaption As Boolean = True

        Public Event CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            AddHandler _appearanceCaption.Changed, Sub(s, e) RelayoutCaption()
            AddHandler _headerButtons.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property AppearanceCaption As DevExpress.Utils.AppearanceObject
            Get
                Return _appearanceCaption
            End Get
        End Property

        Public ReadOnly Property CustomHeaderButtons As DevExpress.XtraEditors.ButtonPanel.BaseButtonCollection
            Get
                Return _headerButtons
            End Get
        End Property

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                RelayoutCaption()
            End Set
        End Property

        ''' <summary>
        ''' CaptionLocation and CaptionImage are only held. The caption strip is always drawn across
        ''' the top with no image, where DevExpress can place it on another side and draws the
        ''' image.
        ''' </summary>
        Public Property CaptionLocation As DevExpress.Utils.Locations = DevExpress.Utils.Locations.Default
        Public Property CaptionImage As Image

        Private _boldFont As Font

        Private ReadOnly Property CaptionFont As Font
            Get
                If _appearanceCaption.HasFont Then Return _appearanceCaption.Font
                If _boldFont Is Nothing OrElse Not _boldFont.FontFamily.Equals(Font.FontFamily) OrElse _boldFont.Size <> Font.Size Then
                    _boldFont = New Font(Font, FontStyle.Bold)
                End If
                Return _boldFont
            End Get
        End Property

        ''' <summary>The caption strip shows unless hidden or the group has no border (it then looks like a panel).</summary>
        Private ReadOnly Property CaptionShown As Boolean
            Get
                Return _showCaption AndAlso BorderStyle <> DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            End Get
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                If Not CaptionShown Then Return 0
                Return CaptionFont.Height + 8
            End Get
        End Property

        Private Sub RelayoutCaption()
            PerformLayout()
            Invalidate()
        End Sub

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Dim h = CaptionHeight
                Return New Rectangle(r.X, r.Y + h, r.Width, Math.Max(0, r.Height - h))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            _buttonRects.Clear()
            If Not CaptionShown Then Return
            Dim h = CaptionHeight
            Dim strip As New Rectangle(0, 0, ClientSize.Width, h)
            Dim back = If(_appearanceCaption.BackColor.IsEmpty, SystemColors.ControlLight, _appearanceCaption.BackColor)
            Dim fore = If(_appearanceCaption.ForeColor.IsEmpty, SystemColors.ControlText, _appearanceCaption.ForeColor)
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, strip)
            End Using
            ' Header buttons, left to right before the caption text, where DevExpress puts them by default.
            Dim x = 4
            For i = 0 To _headerButtons.Count - 1
                Dim btn = _headerButtons(i)
                Dim caption = If(btn.Properties.Caption, "")
                If Not btn.Properties.Visible Then Continue For
                Dim w = TextRenderer.MeasureText(caption, Font).Width + 12
                Dim r As New Rectangle(x, 2, w, h - 4)
                x += w + 4
                ' Only a header button's caption is drawn, never its Image. A button given an
                ' image and an empty caption therefore shows as a blank 12-pixel-wide button that
                ' still raises CustomButtonClick.
                ControlPaint.DrawButton(e.Graphics, r, If(btn.Properties.Enabled, ButtonState.Normal, ButtonState.Inactive))
                TextRenderer.DrawText(e.Graphics, caption, Font, r, SystemColors.ControlText,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                _buttonRects.Add(New KeyValuePair(Of Rectangle, DevExpress.XtraEditors.ButtonPanel.IBaseButton)(r, btn))
            Next
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            Select Case _appearanceCaption.TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case DevExpress.Utils.HorzAlignment.Far : flags = flags Or TextFormatFlags.Right
            End Select
            TextRenderer.DrawText(e.Graphics, Text, CaptionFont, New Rectangle(x + 2, 0, Math.Max(0, ClientSize.Width - x - 2), h), fore, flags)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each kv In _buttonRects
                If kv.Key.Contains(e.Location) AndAlso kv.Value.Properties.Enabled Then
                    RaiseCustomButtonClick(kv.Value)
                    Return
                End If
            Next
        End Sub

        ''' <summary>Raises CustomButtonClick for a header button, as a click on it does.</summary>
        Protected Sub RaiseCustomButtonClick(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            RaiseEvent CustomButtonClick(Me, New DevExpress.XtraBars.Docking2010.BaseButtonEventArgs(button))
        End Sub
    End Class

    ''' <summary>Button with DevExpress appearance and skin colour settings.</summary>
    Public Class SimpleButton
        Inherits Button

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly _lookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private _imageLocation As ImageLocation = ImageLocation.Default

        Public Sub New()
            AddHandler _appearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            ApplyAppearance(Me, _appearance)
            If _appearance.TextOptions.HAlignment <> DevExpress.Utils.HorzAlignment.Default Then
                MyBase.TextAlign = _appearance.TextOptions.ToContentAlignment()
            End If
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        ''' <summary>
        ''' The hovered, pressed and disabled appearances are only held; the button shows its normal
        ''' Appearance in every state here, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property AppearanceHovered As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject()

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Public Property ButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                Select Case value
                    Case ImageLocation.MiddleLeft
                        MyBase.ImageAlign = ContentAlignment.MiddleLeft
                        MyBase.TextImageRelation = TextImageRelation.ImageBeforeText
                    Case ImageLocation.MiddleRight
                        MyBase.ImageAlign = ContentAlignment.MiddleRight
                        MyBase.TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.TopCenter
                        MyBase.ImageAlign = ContentAlignment.TopCenter
                        MyBase.TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.BottomCenter
                        MyBase.ImageAlign = ContentAlignment.BottomCenter
                        MyBase.TextImageRelation = TextImageRelation.TextAboveImage
                End Select
            End Set
        End Property

        ''' <summary>
        ''' AllowFocus is only held, so the button still takes focus on Tab or click here.
        ''' DevExpress keeps focus away from it when AllowFocus is False.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
        Public Property StyleController As Object
        Public Property ToolTip As String = ""
    End Class

    ''' <summary>Text box editor: Properties (RepositoryItemTextEdit), EditValue, EditValueChanged, Enter-moves-next.</summary>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly _properties As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Private _editValue As Object
        Private _focused As Boolean
        Private _settingText As Boolean

        Public Event EditValueChanged As EventHandler
        ''' <summary>
        ''' EditValueChanging is declared but never raised here, so a handler cannot cancel or alter
        ''' a change. DevExpress raises it before each change, with the old and new values.
        ''' </summary>
        Public Event EditValueChanging As DevExpress.XtraEditors.Controls.ChangingEventHandler

        Public Sub New()
            _properties = CreateRepositoryItem()
            _properties.SetOwner(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Return New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        End Function

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Protected Overridable Sub ApplyProperties()
            Dim p = _properties
            MyBase.ReadOnly = p.ReadOnly
            ApplyAppearance(Me, If(_focused, p.AppearanceFocused, Nothing))
            If Not _focused OrElse Not p.AppearanceFocused.HasFont Then
                If p.Appearance.HasFont Then Font = p.Appearance.Font
            End If
            If Not _focused OrElse p.AppearanceFocused.BackColor.IsEmpty Then
                ' The alpha test is needed because a TextBox throws ArgumentException for a
                ' transparent back colour. A partly transparent Appearance colour is therefore
                ' dropped, and the box keeps its current colour.
                If Not p.Appearance.BackColor.IsEmpty AndAlso p.Appearance.BackColor.A = 255 Then BackColor = p.Appearance.BackColor
            End If
            If Not _focused OrElse p.AppearanceFocused.ForeColor.IsEmpty Then
                If Not p.Appearance.ForeColor.IsEmpty Then ForeColor = p.Appearance.ForeColor
            End If
            MyBase.TextAlign = ToHorizontalAlignment(p.Appearance.TextOptions.HAlignment)
            MyBase.BorderStyle = If(p.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default,
                                    System.Windows.Forms.BorderStyle.Fixed3D, ToBorderStyle(p.BorderStyle))
            ' In DevExpress a MaxLength of 0 means no limit. Here it sets the TextBox default of
            ' 32767 characters, so longer pasted text is cut.
            If p.MaxLength > 0 Then MyBase.MaxLength = p.MaxLength Else MyBase.MaxLength = 32767
            MyBase.CharacterCasing = p.CharacterCasing
            If p.PasswordChar <> Nothing Then MyBase.PasswordChar = p.PasswordChar
            MyBase.UseSystemPasswordChar = p.UseSystemPasswordChar
            If p.AccessibleName IsNot Nothing Then AccessibleName = p.AccessibleName
        End Sub

        ''' <summary>The edited value: the value last given, while the text still shows it, otherwise the text.</summary>
        Public Property EditValue As Object
            Get
                If _editValue IsNot Nothing AndAlso Not TypeOf _editValue Is String AndAlso
                        DisplayText(_editValue, _properties.DisplayFormat) = Text Then Return _editValue
                Return Text
            End Get
            Set(value As Object)
                ' Setting the same value twice, for example 5 and then 5 again, raises
                ' EditValueChanged both times here. The first raise comes through OnTextChanged
                ' and the second from the Else branch; DevExpress raises it only when the value
                ' differs.
                Dim s = DisplayText(value, _properties.DisplayFormat)
                _editValue = value
                If s <> Text Then
                    _settingText = True
                    Try
                        Text = s
                    Finally
                        _settingText = False
                    End Try
                Else
                    RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Public Property OldEditValue As Object

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _settingText Then _editValue = Nothing
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Shadows Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Public Property EnterMoveNextControl As Boolean
        ''' <summary>
        ''' ErrorText is only held in every editor here: no error icon or tooltip appears beside the
        ''' editor, where DevExpress shows one while ErrorText is not empty.
        ''' </summary>
        Public Property ErrorText As String = ""
        Public Property ToolTip As String = ""
        Public Property StyleController As Object
        ''' <summary>
        ''' IsModified is only held and never set by typing here; in DevExpress it turns True when
        ''' the user edits the value.
        ''' </summary>
        Public Property IsModified As Boolean

        Public Function DoValidate() As Boolean
            ' Always True here: no Validating event is raised and no validation runs. DevExpress
            ' validates the editor and returns False when validation fails.
            Return True
        End Function

        Protected Overrides Sub OnEnter(e As EventArgs)
            _focused = True
            ApplyProperties()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            _focused = False
            If Not _properties.AppearanceFocused.BackColor.IsEmpty Then
                BackColor = If(_properties.Appearance.BackColor.IsEmpty, SystemColors.Window, _properties.Appearance.BackColor)
            End If
            If Not _properties.AppearanceFocused.ForeColor.IsEmpty Then
                ForeColor = If(_properties.Appearance.ForeColor.IsEmpty, SystemColors.WindowText, _properties.Appearance.ForeColor)
            End If
            If _properties.AppearanceFocused.HasFont Then Font = _properties.Appearance.Font
            ApplyProperties()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            _properties.RaiseKeyDown(Me, e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not Multiline Then
                e.SuppressKeyPress = True
                Dim f = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            _properties.RaiseKeyPress(Me, e)
        End Sub
    End Class

    ''' <summary>Multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            AcceptsReturn = True
        End Sub

        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Return New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        End Function

        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>Text editor with buttons (Properties.Buttons) shown inside it; a click raises ButtonClick and ButtonPressed.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly _shownButtons As New List(Of Button)

        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
        Public Event ButtonPressed As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler

        Public Sub New()
            AddHandler Properties.Buttons.Changed, Sub(s, e) ShowButtons()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Return New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            End Get
        End Property

        Private Sub ShowButtons()
            For Each b In _shownButtons
                Controls.Remove(b)
                b.Dispose()
            Next
            _shownButtons.Clear()
            For Each eb In Properties.Buttons
                If Not eb.Visible Then Continue For
                Dim b As New Button()
                b.Text = If(Not String.IsNullOrEmpty(eb.Caption), eb.Caption, ButtonGlyph(eb.Kind))
                b.Width = If(eb.Width > 0, eb.Width, 20)
                b.Dock = If(eb.IsLeft, DockStyle.Left, DockStyle.Right)
                b.Cursor = Cursors.Default
                b.TabStop = False
                b.Enabled = eb.Enabled
                b.Tag = eb
                If eb.Image IsNot Nothing Then b.Image = eb.Image
                AddHandler b.Click, AddressOf OnButtonControlClick
                _shownButtons.Add(b)
                Controls.Add(b)
            Next
        End Sub

        Private Shared Function ButtonGlyph(kind As DevExpress.XtraEditors.Controls.ButtonPredefines) As String
            Select Case kind
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown,
                     DevExpress.XtraEditors.Controls.ButtonPredefines.Down
                    Return "v"
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Plus : Return "+"
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Minus : Return "-"
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Close, DevExpress.XtraEditors.Controls.ButtonPredefines.Delete,
                     DevExpress.XtraEditors.Controls.ButtonPredefines.Clear
                    Return "x"
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Search : Return "?"
                Case Else : Return "..."
            End Select
        End Function

        Private Sub OnButtonControlClick(sender As Object, e As EventArgs)
            PerformClick(CType(CType(sender, Button).Tag, DevExpress.XtraEditors.Controls.EditorButton))
        End Sub

        ''' <summary>Raises ButtonPressed and ButtonClick for one of the buttons, as a click on it does.</summary>
        Public Sub PerformClick(button As DevExpress.XtraEditors.Controls.EditorButton)
            Dim args As New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, args)
            RaiseEvent ButtonClick(Me, args)
        End Sub

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = Properties
            If p Is Nothing Then Return
            If p.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor Then
                For Each b In _shownButtons
                    b.Dock = DockStyle.Fill
                Next
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Properties.TextEditStyle <> DevExpress.XtraEditors.Controls.TextEditStyles.Standard AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    ''' <summary>Drop-down list editor: Properties.Items are the ComboBox's items; TextEditStyle other than Standard blocks typing.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly _properties As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Private _focused As Boolean

        Public Event EditValueChanged As EventHandler
        ''' <summary>
        ''' EditValueChanging is never raised here either.
        ''' </summary>
        Public Event EditValueChanging As DevExpress.XtraEditors.Controls.ChangingEventHandler

        Public Sub New()
            MyBase.DropDownStyle = ComboBoxStyle.DropDown
            _properties = CreateRepositoryItem()
            _properties.SetOwner(Me)
            _properties.Items.Attach(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
            Return New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        End Function

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplyProperties()
            Dim p = _properties
            Dim a = If(_focused, p.AppearanceFocused, p.Appearance)
            If a.HasFont Then Font = a.Font Else If p.Appearance.HasFont Then Font = p.Appearance.Font
            If Not a.BackColor.IsEmpty AndAlso a.BackColor.A = 255 Then
                BackColor = a.BackColor
            ElseIf Not p.Appearance.BackColor.IsEmpty AndAlso p.Appearance.BackColor.A = 255 Then
                BackColor = p.Appearance.BackColor
            ElseIf _focused Then
                BackColor = SystemColors.Window
            End If
            If Not a.ForeColor.IsEmpty Then
                ForeColor = a.ForeColor
            ElseIf Not p.Appearance.ForeColor.IsEmpty Then
                ForeColor = p.Appearance.ForeColor
            End If
            MyBase.Sorted = p.Sorted
            ' ComboBox.MaxDropDownItems throws for values above 100, so larger DropDownRows are
            ' capped; a setting of 150 shows at most 100 rows.
            If p.DropDownRows > 0 Then MyBase.MaxDropDownItems = Math.Min(100, p.DropDownRows)
            If p.AccessibleName IsNot Nothing Then AccessibleName = p.AccessibleName
        End Sub

        ''' <summary>The selected item, or the text when none is selected.</summary>
        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then Return SelectedItem
                Return Text
            End Get
            Set(value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    SelectedIndex = -1
                    Text = ""
                    Return
                End If
                Dim i = Items.IndexOf(value)
                If i < 0 Then i = FindStringExact(Convert.ToString(value))
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    SelectedIndex = -1
                    Text = DisplayText(value, _properties.DisplayFormat)
                End If
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Public Property ErrorText As String = ""
        Public Property ToolTip As String = ""
        Public Property EnterMoveNextControl As Boolean
        Public Property StyleController As Object
        Public Property IsModified As Boolean

        Public Sub ShowPopup()
            If Not _properties.ReadOnly Then DroppedDown = True
        End Sub

        Public Sub ClosePopup()
            DroppedDown = False
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            _focused = True
            ApplyProperties()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            _focused = False
            ApplyProperties()
            MyBase.OnLeave(e)
        End Sub

        Private ReadOnly Property TypingBlocked As Boolean
            Get
                Return _properties.ReadOnly OrElse _properties.TextEditStyle <> DevExpress.XtraEditors.Controls.TextEditStyles.Standard
            End Get
        End Property

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            _properties.RaiseKeyDown(Me, e)
            If e.Handled Then Return
            If _properties.ReadOnly AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Delete OrElse
                                             e.KeyCode = Keys.PageUp OrElse e.KeyCode = Keys.PageDown OrElse (e.Alt AndAlso e.KeyCode = Keys.Down)) Then
                e.Handled = True
            ElseIf TypingBlocked AndAlso e.KeyCode = Keys.Delete Then
                e.Handled = True
            ElseIf EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not DroppedDown Then
                e.SuppressKeyPress = True
                Dim f = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            _properties.RaiseKeyPress(Me, e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then Return
            If _properties.ReadOnly Then
                e.Handled = True
            ElseIf TypingBlocked Then
                ' Without a text editor a key selects the next item starting with it.
                e.Handled = True
                If e.KeyChar = ControlChars.Back Then Return
                Dim start = SelectedIndex + 1
                For n = 0 To Items.Count - 1
                    Dim i = (start + n) Mod Items.Count
                    Dim t = GetItemText(Items(i))
                    If t.StartsWith(e.KeyChar.ToString(), StringComparison.CurrentCultureIgnoreCase) Then
                        SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            If _properties.ReadOnly AndAlso _properties.AllowDropDownWhenReadOnly <> DevExpress.Utils.DefaultBoolean.True Then
                BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If _properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor AndAlso
                    Not _properties.ReadOnly AndAlso Not DroppedDown AndAlso e.Button = MouseButtons.Left Then
                DroppedDown = True
            End If
        End Sub
    End Class

    ''' <summary>Look-up editor over Properties.DataSource: shows DisplayMember, EditValue is the ValueMember value.</summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Private _pendingValue As Object

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            MyBase.DropDownStyle = ComboBoxStyle.DropDown
            _properties.SetOwner(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
            AddHandler _properties.DataChanged, Sub(s, e) Bind()
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplyProperties()
            ApplyAppearance(Me, _properties.Appearance)
        End Sub

        Private Sub Bind()
            Dim p = _properties
            MyBase.DataSource = Nothing
            If p.DataSource Is Nothing Then Return
            MyBase.DisplayMember = If(p.DisplayMember, "")
            MyBase.ValueMember = If(p.ValueMember, "")
            MyBase.DataSource = p.DataSource
            If _pendingValue IsNot Nothing Then
                EditValue = _pendingValue
            Else
                SelectedIndex = -1
                Text = If(p.NullText, "")
            End If
        End Sub

        ''' <summary>The ValueMember value of the selected row (the row itself without ValueMember); Nothing when none.</summary>
        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then
                    If Not String.IsNullOrEmpty(MyBase.ValueMember) Then Return SelectedValue
                    Return SelectedItem
                End If
                Return _pendingValue
            End Get
            Set(value As Object)
                _pendingValue = value
                If MyBase.DataSource Is Nothing Then Return
                Dim found = False
                If value IsNot Nothing AndAlso value IsNot DBNull.Value AndAlso Not String.IsNullOrEmpty(MyBase.ValueMember) Then
                    For i = 0 To Items.Count - 1
                        If Equals(FilterItemOnProperty(Items(i), MyBase.ValueMember)?.ToString(), value.ToString()) Then
                            SelectedIndex = i
                            found = True
                            Exit For
                        End If
                    Next
                End If
                If Not found Then
                    SelectedIndex = -1
                    Text = If(value Is Nothing OrElse value Is DBNull.Value, If(_properties.NullText, ""), Convert.ToString(value))
                Else
                    _pendingValue = Nothing
                End If
                ' As in TextEdit, this is raised on every set, the same value included.
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Function GetColumnValue(fieldName As String) As Object
            If SelectedIndex < 0 Then Return Nothing
            Return FilterItemOnProperty(SelectedItem, fieldName)
        End Function

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If SelectedIndex >= 0 Then _pendingValue = Nothing
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If _properties.ReadOnly OrElse _properties.TextEditStyle <> DevExpress.XtraEditors.Controls.TextEditStyles.Standard Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Public Property ErrorText As String = ""
        Public Property ToolTip As String = ""
        Public Property StyleController As Object
    End Class

    ''' <summary>Date editor on a DateTimePicker: EditValue/DateTime are its value; the mask or display format is its format.</summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Private _isNull As Boolean

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            MyBase.Format = DateTimePickerFormat.Short
            _properties.SetOwner(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>The VB Format function. A file that imports this type (Imports DevExpress.XtraEditors.DateEdit) calls Format
        ''' unqualified; the DateTimePicker's Format property would take that name, so it is shadowed by the same function.</summary>
        Public Shadows Shared Function Format(expression As Object, Optional style As String = "") As String
            Return Microsoft.VisualBasic.Strings.Format(expression, style)
        End Function

        Private Sub ApplyProperties()
            Dim p = _properties
            If p.Appearance.HasFont Then Font = p.Appearance.Font
            If Not p.Appearance.ForeColor.IsEmpty Then ForeColor = p.Appearance.ForeColor
            ApplyFormat()
        End Sub

        Private Sub ApplyFormat()
            Dim p = _properties
            Dim fmt = p.DisplayFormat.FormatString
            If String.IsNullOrEmpty(fmt) Then fmt = p.Mask.EditMask
            If String.IsNullOrEmpty(fmt) Then fmt = p.EditFormat.FormatString
            ApplyDateFormat(Me, fmt, DateTimePickerFormat.Short)
        End Sub

        Public Property EditValue As Object
            Get
                If _isNull Then Return Nothing
                Return Value
            End Get
            Set(value As Object)
                Dim d As Date
                If ToDate(value, d) Then
                    _isNull = False
                    Me.Value = ClampDate(Me, d)
                Else
                    ' With no date, the picker still shows its last date on screen; only Text and
                    ' EditValue read empty. DevExpress shows an empty box or NullText instead.
                    _isNull = True
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(value As Date)
                _isNull = False
                Me.Value = ClampDate(Me, value)
            End Set
        End Property

        ''' <summary>The date as shown (empty when there is no value).</summary>
        Public Overrides Property Text As String
            Get
                If _isNull Then Return ""
                ApplyFormat()
                Return PickerText(Me)
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            _isNull = False
            MyBase.OnValueChanged(eventargs)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            _properties.RaiseKeyDown(Me, e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter Then
                Dim f = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Public Property EnterMoveNextControl As Boolean
        Public Property ErrorText As String = ""
        Public Property ToolTip As String = ""
        Public Property StyleController As Object
    End Class

    ''' <summary>Time editor on a DateTimePicker showing the time (up/down buttons).</summary>
    Public Class TimeEdit
        Inherits DateTimePicker

        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            MyBase.Format = DateTimePickerFormat.Time
            MyBase.ShowUpDown = True
            _properties.SetOwner(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplyProperties()
            Dim p = _properties
            If p.Appearance.HasFont Then Font = p.Appearance.Font
            ApplyFormat()
        End Sub

        Private Sub ApplyFormat()
            Dim fmt = _properties.DisplayFormat.FormatString
            If String.IsNullOrEmpty(fmt) Then fmt = _properties.Mask.EditMask
            ApplyDateFormat(Me, fmt, DateTimePickerFormat.Time)
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Dim d As Date
                ' A null or unreadable value leaves the old time in place, and EditValue still
                ' reads it back, yet EditValueChanged is raised. In DevExpress, EditValue would
                ' then read Nothing and the box would be empty.
                If ToDate(value, d) Then Me.Value = ClampDate(Me, d)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Time As Date
            Get
                Return Value
            End Get
            Set(value As Date)
                Me.Value = ClampDate(Me, value)
            End Set
        End Property

        ''' <summary>The time as shown.</summary>
        Public Overrides Property Text As String
            Get
                ApplyFormat()
                Return PickerText(Me)
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            MyBase.OnValueChanged(eventargs)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            _properties.RaiseKeyDown(Me, e)
        End Sub

        Public Property ErrorText As String = ""
        Public Property ToolTip As String = ""
        Public Property StyleController As Object
    End Class

    ''' <summary>Check box: Properties.Caption is its text, EditValue its checked value.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly _properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties = CreateRepositoryItem()
            _properties.SetOwner(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            Return New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        End Function

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Protected Overridable Sub ApplyProperties()
            ApplyAppearance(Me, _properties.Appearance)
            If _properties.Caption IsNot Nothing AndAlso MyBase.Text <> _properties.Caption Then MyBase.Text = _properties.Caption
            MyBase.ThreeState = _properties.AllowGrayed
            AutoCheck = Not _properties.ReadOnly
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If _properties IsNot Nothing Then _properties.SetCaptionSilently(value)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If CheckState = CheckState.Indeterminate Then Return _properties.ValueGrayed
                Return If(Checked, _properties.ValueChecked, _properties.ValueUnchecked)
            End Get
            Set(value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    CheckState = If(_properties.AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
                ElseIf Equals(value, _properties.ValueChecked) OrElse Convert.ToString(value) = Convert.ToString(_properties.ValueChecked) Then
                    Checked = True
                ElseIf Equals(value, _properties.ValueUnchecked) OrElse Convert.ToString(value) = Convert.ToString(_properties.ValueUnchecked) Then
                    Checked = False
                Else
                    Dim b As Boolean
                    If Boolean.TryParse(Convert.ToString(value), b) Then
                        Checked = b
                    ElseIf IsNumeric(value) Then
                        Checked = CDbl(value) <> 0
                    End If
                End If
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Protected Overrides Sub OnCheckStateChanged(e As EventArgs)
            MyBase.OnCheckStateChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property ErrorText As String = ""
        Public Property ToolTip As String = ""
        Public Property StyleController As Object
    End Class

    ''' <summary>On/off switch on a check box; IsOn is Checked and the text shows OnText/OffText.</summary>
    Public Class ToggleSwitch
        Inherits CheckBox

        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()

        Public Event Toggled As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties.SetOwner(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplyProperties()
            ApplyAppearance(Me, _properties.Appearance)
            If _properties.ShowText Then MyBase.Text = If(Checked, _properties.OnText, _properties.OffText)
            AutoCheck = Not _properties.ReadOnly
        End Sub

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Dim b As Boolean
                If value IsNot Nothing AndAlso value IsNot DBNull.Value AndAlso Boolean.TryParse(Convert.ToString(value), b) Then Checked = b
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            ApplyProperties()
            RaiseEvent Toggled(Me, EventArgs.Empty)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Picture editor on a PictureBox: EditValue is the image (an Image or its bytes).</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            MyBase.SizeMode = PictureBoxSizeMode.Zoom
            _properties.SetOwner(Me)
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplyProperties()
            ApplyAppearance(Me, _properties.Appearance)
            MyBase.BorderStyle = If(_properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default,
                                    System.Windows.Forms.BorderStyle.FixedSingle, ToBorderStyle(_properties.BorderStyle))
            Select Case _properties.SizeMode
                Case DevExpress.XtraEditors.Controls.PictureSizeMode.Clip : MyBase.SizeMode = PictureBoxSizeMode.Normal
                Case DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch : MyBase.SizeMode = PictureBoxSizeMode.StretchImage
                ' StretchHorizontal, StretchVertical and Squeeze all fall to Zoom. Under Squeeze a
                ' small image is therefore enlarged here, where DevExpress shows it at its own
                ' size and only shrinks larger ones.
                Case Else : MyBase.SizeMode = PictureBoxSizeMode.Zoom
            End Select
        End Sub

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    Image = Nothing
                ElseIf TypeOf value Is Image Then
                    Image = CType(value, Image)
                ElseIf TypeOf value Is Byte() Then
                    Dim bytes = CType(value, Byte())
                    If bytes.Length = 0 Then
                        Image = Nothing
                    Else
                        Try
                            Image = Image.FromStream(New IO.MemoryStream(bytes))
                        Catch ex As ArgumentException
                            Image = Nothing
                        End Try
                    End If
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>User control with DevExpress appearance settings.</summary>
    Public Class XtraUserControl
        Inherits UserControl

        ''' <summary>
        ''' Appearance and LookAndFeel are only held. Unlike XtraForm here, no Changed handler shows
        ''' them, so setting a colour or font on them leaves the control unchanged.
        ''' </summary>
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
    End Enum

    ''' <summary>Input mask settings of a text editor (held).</summary>
    Public Class MaskProperties
        Private _editMask As String = ""
        Friend Event Changed As EventHandler

        Public Property EditMask As String
            Get
                Return _editMask
            End Get
            Set(value As String)
                _editMask = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property MaskType As MaskType = MaskType.None
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property SaveLiteral As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True
        Public Property PlaceHolder As Char = "_"c
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As Object
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

    Public Enum ButtonPredefines
        Glyph = 0
        Ellipsis = 1
        Close = 2
        Right = 3
        Left = 4
        Up = 5
        Down = 6
        OK = 7
        Plus = 8
        Minus = 9
        Redo = 10
        Undo = 11
        Delete = 12
        Combo = 13
        SpinUp = 14
        SpinDown = 15
        SpinRight = 16
        SpinLeft = 17
        Clear = 18
        DropDown = 19
        Search = 20
        Separator = 21
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    Public Enum ResizeMode
        [Default] = 0
        FrameResize = 1
        LiveResize = 2
    End Enum

    Public Enum ShowDropDown
        Never = 0
        SingleClick = 1
        DoubleClick = 2
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum

    Public Enum BestFitMode
        None = 0
        BestFit = 1
        BestFitResizePopup = 2
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum

    ''' <summary>A button of a ButtonEdit-style editor.</summary>
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String)
            Me.Kind = kind
            Me.Caption = caption
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        ''' <summary>
        ''' Changing Caption, Visible, Enabled or Image of a button already in an editor's Buttons
        ''' changes nothing on screen here until that collection changes again. ButtonEdit copies
        ''' these when it builds its buttons, and the button raises no event; DevExpress updates the
        ''' editor at once.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property IsLeft As Boolean
        Public Property Width As Integer = -1
        Public Property Image As Image
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property Shortcut As Object
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()

        Public ReadOnly Property Index As Integer
            Get
                ' Always -1 here. In DevExpress, Index is the button's position in its editor's
                ' Buttons collection, so code that tells buttons apart by Index sees them all
                ' alike.
                Return -1
            End Get
        End Property
    End Class

    ''' <summary>The buttons of an editor.</summary>
    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Event Changed As EventHandler

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                MyBase.Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs

        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    ''' <summary>Items of a ComboBoxEdit: kept in the owning ComboBox's own item list once attached.</summary>
    Public Class ComboBoxItemCollection
        Implements IList

        Private ReadOnly _list As New ArrayList()
        Private _owner As ComboBox

        Friend Sub Attach(owner As ComboBox)
            _owner = owner
            If _list.Count > 0 Then
                _owner.Items.AddRange(_list.ToArray())
                _list.Clear()
            End If
        End Sub

        Private ReadOnly Property Inner As IList
            Get
                If _owner IsNot Nothing Then Return _owner.Items
                Return _list
            End Get
        End Property

        Public Function Add(item As Object) As Integer Implements IList.Add
            Return Inner.Add(item)
        End Function

        Public Sub AddRange(items As Object())
            If items Is Nothing Then Return
            If _owner IsNot Nothing Then
                _owner.Items.AddRange(items)
            Else
                _list.AddRange(items)
            End If
        End Sub

        Public Sub AddRange(items As ICollection)
            If items Is Nothing Then Return
            For Each o In items
                Inner.Add(o)
            Next
        End Sub

        Public Sub BeginUpdate()
            If _owner IsNot Nothing Then _owner.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            If _owner IsNot Nothing Then _owner.EndUpdate()
        End Sub

        Public Sub Clear() Implements IList.Clear
            Inner.Clear()
        End Sub

        Public Function Contains(item As Object) As Boolean Implements IList.Contains
            Return Inner.Contains(item)
        End Function

        Public Function IndexOf(item As Object) As Integer Implements IList.IndexOf
            Return Inner.IndexOf(item)
        End Function

        Public Sub Insert(index As Integer, item As Object) Implements IList.Insert
            Inner.Insert(index, item)
        End Sub

        Public Sub Remove(item As Object) Implements IList.Remove
            Inner.Remove(item)
        End Sub

        Public Sub RemoveAt(index As Integer) Implements IList.RemoveAt
            Inner.RemoveAt(index)
        End Sub

        Default Public Property Item(index As Integer) As Object Implements IList.Item
            Get
                Return Inner(index)
            End Get
            Set(value As Object)
                Inner(index) = value
            End Set
        End Property

        Public ReadOnly Property Count As Integer Implements ICollection.Count
            Get
                Return Inner.Count
            End Get
        End Property

        Public ReadOnly Property IsReadOnly As Boolean Implements IList.IsReadOnly
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsFixedSize As Boolean Implements IList.IsFixedSize
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SyncRoot As Object Implements ICollection.SyncRoot
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property IsSynchronized As Boolean Implements ICollection.IsSynchronized
            Get
                Return False
            End Get
        End Property

        Public Sub CopyTo(array As Array, index As Integer) Implements ICollection.CopyTo
            Inner.CopyTo(array, index)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Inner.GetEnumerator()
        End Function
    End Class

    ''' <summary>Month calendar with the DevExpress properties its designer sets.</summary>
    Public Class CalendarControl
        Inherits MonthCalendar

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            MaxSelectionCount = 1
        End Sub

        Public ReadOnly Property CalendarTimeProperties As New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Public Property ShowMonthHeaders As Boolean = True
        Public ReadOnly Property CalendarAppearance As New DevExpress.Utils.StateAppearances()

        Public Property DateTime As Date
            Get
                Return SelectionStart
            End Get
            Set(value As Date)
                SetDate(value)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return SelectionStart
            End Get
            Set(value As Object)
                Dim d As Date
                If EditorHelpers.ToDate(value, d) Then SetDate(d)
            End Set
        End Property

        Protected Overrides Sub OnDateChanged(drevent As DateRangeEventArgs)
            MyBase.OnDateChanged(drevent)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ButtonPanel

    Public Interface IButtonProperties
        Property Caption As String
        Property Visible As Boolean
        Property Enabled As Boolean
        Property Tag As Object
        Property Image As Image
    End Interface

    Public Interface IBaseButton
        ReadOnly Property Properties As IButtonProperties
    End Interface

    ''' <summary>Header buttons of a GroupControl.</summary>
    Public Class BaseButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of IBaseButton)

        Public Event Changed As EventHandler

        Public Sub AddRange(buttons As IBaseButton())
            For Each b In buttons
                MyBase.Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As IBaseButton)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ButtonsPanelControl

    Public Class ButtonProperties
        Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties

        Public Property Caption As String = "" Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Caption
        Public Property Visible As Boolean = True Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Visible
        Public Property Enabled As Boolean = True Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Enabled
        Public Property Tag As Object Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Tag
        Public Property Image As Image Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Image
        Public Property ImageUri As String = ""
    End Class

    ''' <summary>A caption button on a GroupControl's header.</summary>
    Public Class GroupBoxButton
        Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton

        Private ReadOnly _properties As New ButtonProperties()

        Public Sub New()
        End Sub

        Public Sub New(caption As String, image As Image)
            _properties.Caption = caption
            _properties.Image = image
        End Sub

        Public Sub New(caption As String, image As Image, imageUri As String)
            Me.New(caption, image)
            _properties.ImageUri = imageUri
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.ButtonPanel.IButtonProperties Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton.Properties
            Get
                Return _properties
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _properties.Caption
            End Get
            Set(value As String)
                _properties.Caption = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _properties.Visible
            End Get
            Set(value As Boolean)
                ' Visible and Enabled are read at the next repaint and click, but setting them
                ' does not repaint the header. A button hidden this way stays drawn and clickable
                ' until the group redraws for another reason.
                _properties.Visible = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _properties.Enabled
            End Get
            Set(value As Boolean)
                _properties.Enabled = value
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return _properties.Tag
            End Get
            Set(value As Object)
                _properties.Tag = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor (its .Properties) or of an in-place editor of a grid/bar. Raises PropertiesChanged
    ''' so the owning control can show them.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean
        Private _borderStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Private _initCount As Integer
        Private _owner As Control

        Friend Event PropertiesChanged As EventHandler

        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) OnPropertiesChanged()
            AddHandler AppearanceFocused.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Friend Sub SetOwner(owner As Control)
            _owner = owner
        End Sub

        ''' <summary>The editor these settings belong to (Nothing for a grid/bar repository item).</summary>
        Public ReadOnly Property OwnerEdit As Control
            Get
                Return _owner
            End Get
        End Property

        Protected Friend Sub OnPropertiesChanged()
            If _initCount > 0 Then Return
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub

        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' The disabled and read-only appearances are only held; a disabled or read-only editor
        ''' keeps its normal Appearance here, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property EditFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                _borderStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property AutoHeight As Boolean = True
        ''' <summary>
        ''' AccessibleName raises no PropertiesChanged, so a value set in code reaches the control
        ''' only with a later change to another notifying setting.
        ''' </summary>
        Public Property AccessibleName As String
        Public Property AccessibleDescription As String
        Public Property AllowFocused As Boolean = True
        Public Property EditValueChangedFiringMode As DevExpress.XtraEditors.Controls.EditValueChangedFiringMode
        Public Property NullText As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            OnPropertiesChanged()
        End Sub

        Public Overridable Function GetDisplayText(editValue As Object) As String
            Return DevExpress.XtraEditors.EditorHelpers.DisplayText(editValue, DisplayFormat)
        End Function
    End Class

    ''' <summary>Settings of a text editor.</summary>
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _maxLength As Integer
        Private _casing As CharacterCasing = CharacterCasing.Normal

        Public Sub New()
            AddHandler Mask.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        ''' <summary>
        ''' The mask only stores settings: no editor here restricts typing to EditMask, while
        ''' DevExpress rejects keys the mask does not allow. DateEdit and TimeEdit use EditMask only
        ''' as a display format.
        ''' </summary>
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties()

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' PasswordChar and UseSystemPasswordChar raise no PropertiesChanged, so setting them after
        ''' the editor is built has no effect until another notifying setting changes. In DevExpress
        ''' they apply at once.
        ''' </summary>
        Public Property PasswordChar As Char
        Public Property UseSystemPasswordChar As Boolean
        ''' <summary>
        ''' NullValuePrompt is only held: an empty editor shows no grey prompt here, where
        ''' DevExpress shows this text.
        ''' </summary>
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ShowNullValuePromptWhenFocused As Boolean
        Public Property HideSelection As Boolean = True
        Public Property ValidateOnEnterKey As Boolean
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AutoComplete As Boolean = True
        Public Property AllowMouseWheel As Boolean = True
    End Class

    ''' <summary>Settings of a memo editor.</summary>
    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Property WordWrap As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
    End Class

    ''' <summary>Settings of an editor with buttons.</summary>
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _textEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles = DevExpress.XtraEditors.Controls.TextEditStyles.Standard

        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection()

        Public Property TextEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.TextEditStyles)
                _textEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ButtonsStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default
    End Class

    ''' <summary>Settings of an editor with a drop-down.</summary>
    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Public Property AllowDropDownWhenReadOnly As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property PopupResizeMode As DevExpress.XtraEditors.Controls.ResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.Default
        Public Property ShowDropDown As DevExpress.XtraEditors.Controls.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Public Property PopupSizeable As Boolean = True
        Public Property ShowPopupCloseButton As Boolean = True
        Public Property CloseUpKey As Object
        Public Property PopupFormMinSize As Size
        Public Property PopupFormSize As Size
    End Class

    ''' <summary>Settings of a combo box editor; Items are the combo's own items.</summary>
    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private _sorted As Boolean

        Public ReadOnly Property Items As New DevExpress.XtraEditors.Controls.ComboBoxItemCollection()

        Public Property Sorted As Boolean
            Get
                Return _sorted
            End Get
            Set(value As Boolean)
                _sorted = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' DropDownRows raises no PropertiesChanged, so a value set after the editor is built
        ''' reaches MaxDropDownItems only when another notifying setting changes.
        ''' </summary>
        Public Property DropDownRows As Integer = 7
        Public Property DropDownItemHeight As Integer
        Public Property CaseSensitiveSearch As Boolean
        Public Property ImmediatePopup As Boolean
        Public Property CycleOnDblClick As Boolean = True
    End Class

    ''' <summary>Settings of a font picker (ribbon).</summary>
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
    End Class

    ''' <summary>Settings of a date editor.</summary>
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MinValue
        Public Property ShowToday As Boolean = True
        Public Property ShowClear As Boolean = True
        Public Property VistaDisplayMode As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property VistaEditTime As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property CalendarView As Object
        Public Property VistaCalendarViewStyle As Object
    End Class

    ''' <summary>Settings of a time editor.</summary>
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Public Property TimeEditStyle As Object
        Public Property ShowDropDown As Boolean
    End Class

    ''' <summary>Settings of a check box editor.</summary>
    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnPropertiesChanged()
            End Set
        End Property

        Friend Sub SetCaptionSilently(value As String)
            _caption = value
        End Sub

        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        ''' <summary>
        ''' AllowGrayed raises no PropertiesChanged, so ThreeState follows it only after another
        ''' notifying setting changes; setting it alone in code leaves the box two-state for clicks.
        ''' </summary>
        Public Property AllowGrayed As Boolean
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment = DevExpress.Utils.HorzAlignment.Default
        Public Property CheckStyle As Object
        Public Property CheckBoxOptions As Object
    End Class

    ''' <summary>Settings of a toggle switch.</summary>
    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit

        Private _onText As String = "On"
        Private _offText As String = "Off"

        Public Property OnText As String
            Get
                Return _onText
            End Get
            Set(value As String)
                _onText = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _offText
            End Get
            Set(value As String)
                _offText = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' ShowText raises no PropertiesChanged, and turning it off never clears the On or Off text
        ''' already shown here. DevExpress hides that text.
        ''' </summary>
        Public Property ShowText As Boolean = True
    End Class

    ''' <summary>Settings of a picture editor.</summary>
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        ''' <summary>
        ''' ShowMenu is only held: no right-click menu to cut, copy, paste, load or save the picture
        ''' appears here, unlike DevExpress.
        ''' </summary>
        Public Property ShowMenu As Boolean = True
        Public Property SizeMode As DevExpress.XtraEditors.Controls.PictureSizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ShowCameraMenuItem As Object
        Public Property ZoomAccelerationFactor As Double = 1
    End Class

    ''' <summary>Settings of a look-up editor: rows from DataSource, DisplayMember shown, ValueMember as the value.</summary>
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Friend Event DataChanged As EventHandler

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                RaiseEvent DataChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = value
                If _dataSource IsNot Nothing Then RaiseEvent DataChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = value
                If _dataSource IsNot Nothing Then RaiseEvent DataChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BestFitMode As DevExpress.XtraEditors.Controls.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.None
        Public Property PopupFilterMode As DevExpress.XtraEditors.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Default
        Public Property ImmediatePopup As Boolean
        Public Property SearchMode As Object
        Public Property AutoSearchColumnIndex As Integer

        ''' <summary>The DisplayMember text for a ValueMember value (the value itself when no row has it).</summary>
        Public Overrides Function GetDisplayText(editValue As Object) As String
            ' Only a DataTable or DataView source is searched. For any other source, such as a
            ' list of objects, the value's own formatted text comes back, where DevExpress looks
            ' the value up in any list source.
            Dim t = TryCast(_dataSource, DataTable)
            If t Is Nothing AndAlso TypeOf _dataSource Is DataView Then t = CType(_dataSource, DataView).Table
            If t IsNot Nothing AndAlso editValue IsNot Nothing AndAlso t.Columns.Contains(_valueMember) AndAlso t.Columns.Contains(_displayMember) Then
                For Each r As DataRow In t.Rows
                    If Convert.ToString(r(_valueMember)) = Convert.ToString(editValue) Then Return Convert.ToString(r(_displayMember))
                Next
            End If
            Return MyBase.GetDisplayText(editValue)
        End Function
    End Class

    ''' <summary>Settings of a LookUpEdit.</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        ''' <summary>
        ''' Columns, ShowHeader, ShowFooter and DropDownRows are only held. The drop-down here is a
        ''' plain list of DisplayMember text, where DevExpress shows a grid of the listed columns
        ''' with a header.
        ''' </summary>
        Public ReadOnly Property Columns As New List(Of Object)
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property DropDownRows As Integer = 7
    End Class

    ''' <summary>Settings of a grid look-up editor; View is the drop-down grid view.</summary>
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Public Property View As Object
        Public Property PopupView As Object
    End Class

    ''' <summary>The gallery of a popup gallery editor (held).</summary>
    Public Class PopupGalleryEditGallery
        Public ReadOnly Property Groups As New List(Of Object)
        Public Property AllowFilter As Boolean = True
        Public Property AutoFitColumns As Boolean = True
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property FixedImageSize As Boolean = True
        Public Property ItemImageLayout As DevExpress.Utils.Drawing.ImageLayoutMode
        Public Property ItemImageLocation As DevExpress.Utils.Locations
        Public Property ShowGroupCaption As Boolean = True
        Public Property ShowItemText As Boolean
        Public Property ShowScrollBar As Object
        Public Property StretchItems As Boolean
        Public Property ImageSize As Size
    End Class

    ''' <summary>Settings of a popup gallery editor (ribbon).</summary>
    Public Class RepositoryItemPopupGalleryEdit
        Inherits RepositoryItemPopupBase

        Public ReadOnly Property Gallery As New PopupGalleryEditGallery()
        Public Property ShowButtons As Boolean = True
        Public Property ShowSizeGrip As Boolean = True
    End Class

    ''' <summary>In-place editors held by a grid or bar manager.</summary>
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub
    End Class

    ''' <summary>Component holding in-place editors.</summary>
    Public Class PersistentRepository
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Items As New RepositoryItemCollection()
    End Class

End Namespace
