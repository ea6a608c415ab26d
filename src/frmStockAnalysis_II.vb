' Loads a stock summary table through a table adapter into a dataset, which a pivot grid displays,
' and previews that grid for printing. Refresh reruns the load handler, so it reassigns the
' connection and fills the table again.
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Public Class frmStockAnalysis_II
  Dim ConFormat As String = ""

  Private Sub frmStockAnalysis_II_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    ' The connection is assigned before Fill because Fill queries through it.
    Me.Torlarel_StocksummaryTableAdapter.Connection = General_Class.SETConOpen
    Me.Torlarel_StocksummaryTableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary)
  End Sub

  Private Sub BTNPreview_Click(sender As System.Object, e As System.EventArgs) Handles BTNPreview.Click

    Print_Setup()
  End Sub
  Sub Print_Setup()
    Dim hdr1 As String = String.Empty
    Dim prtfile As PrintableComponentLink
    ' The library replaces these bracketed placeholders with page numbers.
    Dim ftr As String = "[Page # of Pages #]"
    Dim pagehead As PageHeaderFooter
    Dim phdr As String = String.Empty
    prtfile = New PrintableComponentLink(New PrintingSystem())

    prtfile.PaperKind = Printing.PaperKind.A4
    prtfile.Component = Me.PivotGridControl1
    Dim pagesize As SizeF = New SizeF(827, 1100)
    pagehead = prtfile.PageHeaderFooter
    pagehead.Header.Content.Clear()
    ' The three header slots are left, centre and right, so with the outer two empty the company
    ' details and report name appear centred, separated by blank lines.
    pagehead.Header.Content.AddRange(New String() {hdr1, MAINFORM.CompanyName.Caption.ToUpper & vbNewLine + vbNewLine + MAINFORM.Address & vbNewLine + vbNewLine + MAINFORM.City & vbNewLine + vbNewLine + Reportname.Text, phdr})
    pagehead.Header.Font = Reportname.Appearance.Font
    pagehead.Footer.Content.AddRange(New String() {hdr1, ftr, phdr})
    pagehead.Footer.LineAlignment = BrickAlignment.Near
    Try
      ' The grid's description is set just before the test, so the preview is always landscape.
      Me.PivotGridControl1.AccessibleDescription = "Landscape"
      If Me.PivotGridControl1.AccessibleDescription = "Landscape" Then
        prtfile.Landscape = True
      Else
        prtfile.Landscape = False
      End If
    Catch ex As Exception
    End Try
    prtfile.ShowPreview()
  End Sub

  Private Sub BTNRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BTNRefresh.Click
    frmStockAnalysis_II_Load(sender, e)
  End Sub

  Private Sub FillToolStripButton_Click(sender As System.Object, e As System.EventArgs)
    Try

      ' A failed fill shows its message in a message box instead of propagating.
      Me.Torlarel_StocksummaryTableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary)

    Catch ex As System.Exception
      System.Windows.Forms.MessageBox.Show(ex.Message)

    End Try

  End Sub

  Private Sub PivotGridControl1_Click(sender As Object, e As System.EventArgs) Handles PivotGridControl1.Click

  End Sub
End Class
