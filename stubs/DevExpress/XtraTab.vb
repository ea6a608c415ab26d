' Stand-in for DevExpress.XtraTab (DevExpress WinForms suite): XtraTabControl on a WinForms TabControl, XtraTabPage on a
' TabPage.

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top = 0
        Left = 1
        Right = 2
        Bottom = 3
    End Enum

    Public Enum TabButtonShowMode
        [Default] = 0
        Always = 1
        Never = 2
        WhenNeeded = 3
    End Enum

    ''' <summary>Tab control; SelectedTabPage is the selected XtraTabPage.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _headerLocation As TabHeaderLocation = TabHeaderLocation.Top

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return _headerLocation
            End Get
            Set(value As TabHeaderLocation)
                _headerLocation = value
                Select Case value
                    Case TabHeaderLocation.Left : Alignment = TabAlignment.Left
                    Case TabHeaderLocation.Right : Alignment = TabAlignment.Right
                    Case TabHeaderLocation.Bottom : Alignment = TabAlignment.Bottom
                    Case Else : Alignment = TabAlignment.Top
                End Select
            End Set
        End Property

        Public ReadOnly Property AppearancePage As New DevExpress.Utils.StateAppearances()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property ClosePageButtonShowMode As Object
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Private _lastPage As XtraTabPage

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim page = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(_lastPage, page))
            _lastPage = page
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _lastPage = SelectedTabPage
        End Sub
    End Class

    ''' <summary>A page of an XtraTabControl.</summary>
    Public Class XtraTabPage
        Inherits TabPage

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.StateAppearances()
        Public Property PageVisible As Boolean
            Get
                Return Visible
            End Get
            Set(value As Boolean)
                ' A WinForms TabPage keeps its tab in the strip when Visible is False, so
                ' PageVisible = False does not hide the tab header here, as it does in DevExpress.
                Visible = value
            End Set
        End Property
        Public Property Image As Image
        Public Property Tooltip As String = ""
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

End Namespace
