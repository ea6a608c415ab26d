' Loads stock info into a dataset behind a pivot grid and prints that grid through a DevExpress
' print preview. Load gives the summary adapter its connection, then fills the stock info table.
' Refresh reruns Load. Preview builds a printable link over the pivot grid with a company header
' and a page-number footer.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraPivotGrid
Public Class frmStockreport
    Dim ConFormat As String = ""
    Private Sub frmStockreport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection comes from General_Class.SETConOpen and goes to the summary adapter only;
        ' the stock info adapter fills with its own connection.
        Torlarel_StocksummaryTableAdapter.Connection = General_Class.SETConOpen()
        Try
            Torlarel_stockinfoTableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_stockinfo)
        Catch ex As Exception
            ' If the first fill throws, the same fill runs once more; an exception from this retry
            ' is not caught here.
            Torlarel_stockinfoTableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_stockinfo)
        End Try
    End Sub

    Private Sub BTNPreview_Click(sender As System.Object, e As System.EventArgs) Handles BTNPreview.Click
        Call Print_Setup()
    End Sub
    Sub Print_Setup()
        '-----------------------------
        ' basic settings
        Dim strPreHeader As String = String.Empty
        Dim strPostHeader As String = String.Empty
        ' DevExpress renders this bracketed placeholder as the current page number and the total
        ' page count.
        Dim strPostFooter As String = "[Page # of Pages #]"
        '-----------------------------
        ' create link
        Dim link As DevExpress.XtraPrinting.PrintableComponentLink = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ' assign grid to link
        link.PaperKind = System.Drawing.Printing.PaperKind.A4
        link.Component = PivotGridControl1
        '-----------------------------
        ' attach header and footer
        Dim pageHF As DevExpress.XtraPrinting.PageHeaderFooter = link.PageHeaderFooter
        pageHF.Header.Content.Clear()
        ' The three strings fill the left, centre and right header cells. Only the centre holds
        ' text: the uppercased company name, address, city and report title, with a blank line
        ' between each.
        pageHF.Header.Content.AddRange(New String() {strPreHeader, MAINFORM.CompanyName.Caption.ToUpper & vbNewLine & vbNewLine & MAINFORM.Address & vbNewLine & vbNewLine & MAINFORM.City & vbNewLine & vbNewLine & Reportname.Text, strPostHeader})
        pageHF.Header.Font = Reportname.Appearance.Font
        pageHF.Footer.Content.AddRange(New String() {strPreHeader, strPostFooter, strPostHeader})
        pageHF.Footer.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Near
        '-----------------------------
        ' detect current grid state
        Try
            ' The description is set just before it is tested, so the Landscape branch runs and
            ' the preview is landscape.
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

    Private Sub BTNRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BTNRefresh.Click
        ' Refreshing repeats Load, which resets the summary adapter's connection and refills the
        ' stock info table.
        Call frmStockreport_Load(sender, e)
    End Sub

    Private Sub FillToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' Any fill error is shown in a message box instead of being raised.
            Me.Torlarel_StocksummaryTableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PivotGridControl1_Click(sender As Object, e As EventArgs) Handles PivotGridControl1.Click

    End Sub
End Class
