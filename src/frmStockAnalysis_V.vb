' Fills the stock summary table of a dataset from the database and prints PivotGridControl1 as a
' preview with a company header and page-numbered footer. The form's load handler assigns the
' adapter's connection from General_Class.SETConOpen and then fills the table. Refresh runs that
' same handler again, so each refresh assigns a new connection before refilling.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPivotGrid.Data

Public Class frmStockAnalysis_V

    Dim ConFormat As String = ""
    Public Sub New()
        InitializeComponent()

    End Sub

    Private Sub frmStockAnalysis_V_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be assigned before Fill, which reads through it.
        Me.Torlarel_StocksummaryTableAdapter1.Connection = General_Class.SETConOpen()
        Me.Torlarel_StocksummaryTableAdapter1.Fill(Me.TorlarelStockDataSet1.Torlarel_Stocksummary)
    End Sub

    Private Sub BTNPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPreview.Click
        Print_Setup()
    End Sub
    Sub Print_Setup()

        Dim Title As String = String.Empty
        ' DevExpress replaces the "#" placeholders with the current page number and the total page
        ' count.
        Dim Footer As String = "[Page # of Pages #]"
        Dim A4HEAD As String = String.Empty

        Dim link As New PrintableComponentLink(New PrintingSystem())
        link.PaperKind = System.Drawing.Printing.PaperKind.A4

        link.Component = PivotGridControl1

        Dim sz As New System.Drawing.SizeF(827.0F, 1100.0F)

        Dim ph As PageHeaderFooter = link.PageHeaderFooter
        ph.Header.Content.Clear()
        ' The three strings fill the left, centre and right header sections. Only the centre
        ' carries text: the uppercased company name, address, city, report name and today's date
        ' as dd/MMM/yyyy.
        ph.Header.Content.AddRange(New String() {A4HEAD, MAINFORM.CompanyName.Caption.ToUpper & vbCrLf & vbCrLf & MAINFORM.Address & vbCrLf & vbCrLf & MAINFORM.City & vbCrLf & vbCrLf & Reportname.Text & " Date:" & Format(Date.Today, "dd/MMM/yyyy"), Title})
        ph.Header.Font = Reportname.Appearance.Font
        ph.Footer.Content.AddRange(New String() {A4HEAD, Footer, Title})
        ph.Footer.LineAlignment = BrickAlignment.Near

        Try
            ' The property is set just before it is tested, so the preview is always landscape.
            PivotGridControl1.AccessibleDescription = "Landscape"
            If PivotGridControl1.AccessibleDescription = "Landscape" Then
                link.Landscape = True
            Else
                link.Landscape = False
            End If
        Catch ex As Exception

        End Try

        link.ShowPreview()

    End Sub

    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click
        Me.frmStockAnalysis_V_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Shows a failed fill's message in a message box instead of letting the exception escape.
    ''' </summary>
    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Torlarel_StocksummaryTableAdapter1.Fill(Me.TorlarelStockDataSet1.Torlarel_Stocksummary)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PivotGridControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PivotGridControl1.Click

    End Sub
End Class
