' Loads the stock summary table into the dataset behind the pivot grid when the form opens, and
' Refresh reloads it by rerunning that load handler. Preview places the pivot grid on an A4
' DevExpress printable link, adds a page header built from MAINFORM's company details and the
' report title, adds a page counter in the footer, then opens the print preview. The Fill and
' FillBy handlers show any error message in a message box.
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting

Public Class frmStockAnalysis_III
    Dim ConFormat As String = ""
    Private Sub frmStockAnalysis_III_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The connection is set before Fill so the adapter reads through the one returned by
        ' General_Class.SETConOpen.
        Me.Torlarel_Stocksummary1TableAdapter.Connection = General_Class.SETConOpen()
        Me.Torlarel_Stocksummary1TableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary1)
    End Sub

    Private Sub BTNPreview_Click(sender As System.Object, e As System.EventArgs) Handles BTNPreview.Click
        Call Me.Print_Setup()
    End Sub
    Sub Print_Setup()
        Dim ACompName As String = String.Empty
        Dim Link As PrintableComponentLink
        Dim ACity As String = "[Page # of Pages #]"
        Dim pageHF As PageHeaderFooter
        Dim AFax As String = String.Empty
        Link = New PrintableComponentLink(New PrintingSystem())
        Link.PaperKind = System.Drawing.Printing.PaperKind.A4
        Link.Component = Me.PivotGridControl1
        Dim TAA As New System.Drawing.SizeF(827.0F, 1100.0F)

        pageHF = CType(Link.PageHeaderFooter, PageHeaderFooter)
        pageHF.Header.Content.Clear()
        ' The three cells go to the left, centre and right header areas; the centre one stacks the
        ' upper-cased company name, address, city and report title with a blank line between each.
        pageHF.Header.Content.AddRange(New String() {ACompName, MAINFORM.CompanyName.Caption.ToUpper & vbCrLf & vbCrLf & MAINFORM.Address & vbCrLf & vbCrLf & MAINFORM.City & vbCrLf & vbCrLf & Me.Reportname.Text, AFax})
        pageHF.Header.Font = Reportname.Appearance.Font

        ' The centre footer cell holds the DevExpress page-info pattern, printed as the current
        ' page and the page total.
        pageHF.Footer.Content.AddRange(New String() {ACompName, ACity, AFax})
        pageHF.Footer.LineAlignment = BrickAlignment.Near

        Try
            Me.PivotGridControl1.AccessibleDescription = "Landscape"
            ' The description is set to "Landscape" just above, so this branch selects landscape.
            If Me.PivotGridControl1.AccessibleDescription = "Landscape" Then
                Link.Landscape = True
            Else
                Link.Landscape = False
            End If
        Catch ex As Exception

        End Try


        Link.ShowPreview()

    End Sub

    Private Sub BTNRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BTNRefresh.Click
        ' Reruns the load handler, so the connection is reassigned and the table refilled.
        frmStockAnalysis_III_Load(sender, e)
    End Sub

    Private Sub FillToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.Torlarel_Stocksummary1TableAdapter.Fill(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary1)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.Torlarel_Stocksummary1TableAdapter.FillBy(Me.Torlarel_Stock_DataSet.Torlarel_Stocksummary1)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PivotGridControl1_Click(sender As Object, e As System.EventArgs) Handles PivotGridControl1.Click

    End Sub
End Class
