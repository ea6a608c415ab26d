' Fills the stock summary dataset table through its table adapter and previews the pivot grid as a
' printable A4 report. Load and Refresh run the same fill, so Refresh repeats the whole load.
' Preview builds a new printing link over the pivot grid on each click, sets its header, footer
' and orientation, then opens the preview window.
Imports System.Data.SqlClient
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Public Class frmStockAnalysis_IV
    
    Dim ConFormat As String = ""
    Private Sub frmStockAnalysis_IV_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection is reset from SETConOpen before every Fill, and Refresh reuses
        ' this handler, so it takes the same path.
        Me.Torlarel_Stocksummary1TableAdapter.Connection = General_Class.SETConOpen()
        Me.Torlarel_Stocksummary1TableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary1)

    End Sub

    Private Sub BTNPreview_Click(sender As System.Object, e As System.EventArgs) Handles BTNPreview.Click
        Call Print_Setup()
    End Sub
    Sub Print_Setup()
        Dim strHeaderLeft, strHeaderRight, strHeaderCenter As String
        Dim link As PrintableComponentLink

        strHeaderLeft = String.Empty
        ' DevExpress replaces this placeholder with the current page number and the total page
        ' count when the pages are built.
        strHeaderCenter = "[Page # of Pages #]"
        strHeaderRight = String.Empty

        link = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        link.PaperKind = System.Drawing.Printing.PaperKind.A4
        ' Specify the interior control.
        link.Component = Me.PivotGridControl1
        ' Assign an IPrintable object to the Link.Component property.
        Dim PageNew As New SizeF(827, 1100)
        'Set Header Title of The Report.
        Dim PHF = CType(link.PageHeaderFooter, PageHeaderFooter)
        PHF.Header.Content.Clear()
        ' The three strings fill the left, centre and right header sections. Only the centre has
        ' text: the upper-cased company name, address, city, and the report title with today's
        ' date in dd/MMM/yyyy form.
        PHF.Header.Content.AddRange(New String() {strHeaderLeft, MAINFORM.CompanyName.Caption.ToUpper & vbCrLf & vbCrLf & MAINFORM.Address & vbCrLf & vbCrLf & MAINFORM.City & vbCrLf & vbCrLf & Reportname.Text & " On " & Format(DateTime.Today, "dd/MMM/yyyy"), strHeaderRight})

        PHF.Header.Font = Reportname.Appearance.Font
        'Set Footer Tile of the Report.
        PHF.Footer.Content.AddRange(New String() {strHeaderLeft, strHeaderCenter, strHeaderRight})
        PHF.Footer.LineAlignment = BrickAlignment.Near

        'Seeting Page property:
        Try
            ' The description is set to "Landscape" just before the test, so the first branch is
            ' the one that runs.
            PivotGridControl1.AccessibleDescription = "Landscape"
            If PivotGridControl1.AccessibleDescription = "Landscape" Then
                link.Landscape = True
            Else
                link.Landscape = False
            End If

        Catch ex As Exception
        End Try

        ' Call the ShowPreview, CreatePageForEachLink, or PrintDialog method of link object to preview or print the report.
        link.ShowPreview()
    End Sub

    Private Sub BTNRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BTNRefresh.Click
        frmStockAnalysis_IV_Load(sender, e)
    End Sub

    Private Sub FillToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' A failed fill is reported in a message box instead of being raised to the caller.
            Me.Torlarel_Stocksummary1TableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary1)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' This uses the adapter's FillBy query on the same table, with the same message-box
            ' error handling.
            Me.Torlarel_Stocksummary1TableAdapter.FillBy(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary1)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PivotGridControl1_Click(sender As Object, e As EventArgs) Handles PivotGridControl1.Click
    End Sub
End Class
