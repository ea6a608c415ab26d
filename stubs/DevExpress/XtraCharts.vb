' Stand-in for DevExpress.XtraCharts (DevExpress WinForms charts): ChartControl is a plain Panel holding its series;
' Series is a plain class. SelnoNix only places an empty chart in frmChart's designer.
Namespace DevExpress.XtraCharts

    ''' <summary>A chart series (name and points are not drawn by the stand-in).</summary>
    Public Class Series
        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property Name As String = ""
    End Class

    ''' <summary>A chart: a Panel holding its series.</summary>
    Public Class ChartControl
        Inherits Panel
        Implements ISupportInitialize

        Public Property SeriesSerializable As Series() = New Series() {}

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
