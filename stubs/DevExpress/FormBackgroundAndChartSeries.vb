' Stand-in for two members of DevExpress.XtraEditors.XtraForm that the WinForms designer writes when a form is given a
' background image: BackgroundImageStore and BackgroundImageLayoutStore. On the stand-in they are the form's own
' BackgroundImage and BackgroundImageLayout.

Namespace DevExpress.XtraEditors

    Partial Public Class XtraForm

        Protected Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property

        Protected Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property

    End Class

End Namespace

' Stand-in for the parts of DevExpress.XtraCharts that frmChart fills at run time: ChartControl.Series, Series with a
' ViewType and its Points, SeriesPoint(argument, values). The stand-in draws the series as clustered bars (one colour
' a series, arguments along the bottom, a legend of series names at the top).
Namespace DevExpress.XtraCharts

    Public Enum ViewType
        Bar = 0
        StackedBar = 1
        Line = 2
        Area = 3
        Pie = 4
        Point = 5
    End Enum

    ''' <summary>A point of a series: its argument (shown along the axis) and its values.</summary>
    Public Class SeriesPoint
        Public Sub New()
        End Sub

        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = If(argument Is Nothing, "", argument.ToString())
            Me.Values = If(values, New Double() {})
        End Sub

        Public Property Argument As String = ""
        Public Property Values As Double() = New Double() {}
    End Class

    Public Class SeriesPointCollection
        Inherits System.Collections.ObjectModel.Collection(Of SeriesPoint)

        Public Sub AddRange(points As SeriesPoint())
            For Each p In points
                Add(p)
            Next
        End Sub
    End Class

    Partial Public Class Series
        Public Sub New(name As String, view As ViewType)
            Me.Name = name
            Me.View = view
        End Sub

        Public Property View As ViewType = ViewType.Bar
        Public ReadOnly Property Points As New SeriesPointCollection()
    End Class

    Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)

        Friend Owner As Control

        Public Sub AddRange(items As Series())
            For Each s In items
                Add(s)
            Next
        End Sub

        ''' <summary>
        ''' Only inserting and clearing series repaint the chart here; adding points to a series or
        ''' removing a single series does not, whereas DevExpress charts redraw on such changes.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Partial Public Class ChartControl
        Private ReadOnly _series As New SeriesCollection()

        Public Sub New()
            _series.Owner = Me
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.SlateGray}

        ''' <summary>
        ''' Each series is drawn as clustered bars from the first value of its points, whatever its
        ''' View, unlike DevExpress, which renders each series in its view type, such as a line,
        ''' area or pie.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _series.Count = 0 Then Return
            Dim g = e.Graphics
            Dim args As New List(Of String)
            Dim maxValue As Double = 0
            For Each s In _series
                For Each p In s.Points
                    If Not args.Contains(p.Argument) Then args.Add(p.Argument)
                    If p.Values.Length > 0 Then maxValue = Math.Max(maxValue, p.Values(0))
                Next
            Next
            If args.Count = 0 Then Return
            If maxValue <= 0 Then maxValue = 1
            Dim area As New Rectangle(60, 30, Math.Max(1, ClientSize.Width - 80), Math.Max(1, ClientSize.Height - 70))
            Using axisPen As New Pen(Color.Gray), textBrush As New SolidBrush(ForeColor)
                g.DrawLine(axisPen, area.Left, area.Bottom, area.Right, area.Bottom)
                g.DrawLine(axisPen, area.Left, area.Top, area.Left, area.Bottom)
                g.DrawString(maxValue.ToString("0.##"), Font, textBrush, 2, area.Top - 6)
                g.DrawString("0", Font, textBrush, 2, area.Bottom - 6)
                Dim slot = area.Width / args.Count
                Dim barWidth = Math.Max(1.0F, CSng(slot * 0.8 / _series.Count))
                For si = 0 To _series.Count - 1
                    Using b As New SolidBrush(Palette(si Mod Palette.Length))
                        g.FillRectangle(b, area.Left + si * 110, 8, 10, 10)
                        g.DrawString(_series(si).Name, Font, textBrush, area.Left + si * 110 + 14, 6)
                        For Each p In _series(si).Points
                            If p.Values.Length = 0 Then Continue For
                            Dim ai = args.IndexOf(p.Argument)
                            ' Negative values get zero height here, while DevExpress bar views
                            ' draw them below the zero line.
                            Dim h = CSng(Math.Max(0, p.Values(0)) / maxValue * area.Height)
                            Dim x = CSng(area.Left + ai * slot + slot * 0.1 + si * barWidth)
                            g.FillRectangle(b, x, area.Bottom - h, barWidth, h)
                        Next
                    End Using
                Next
                For ai = 0 To args.Count - 1
                    g.DrawString(args(ai), Font, textBrush, CSng(area.Left + ai * slot), area.Bottom + 4)
                Next
            End Using
        End Sub
    End Class

End Namespace
