' Builds a print preview of GridView1 with a company header and a page-number footer, shown when
' the print bar button is clicked. Print_Setup creates a new printing system and link on each
' call, sets A4 paper and the orientation from DGV.AccessibleDescription, and disposes both when
' the preview window closes. GridView1_PrintInitialize applies the same orientation rule to
' whichever printing system its event supplies.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting

Partial Public Class MASTER_REPORT2
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Print_Setup()
        GridView1.OptionsPrint.RtfPageHeader = ConFormat
        GridView1.OptionsPrint.RtfPageFooter = ""

        Dim EmptyLine = String.Empty
        Dim timeFooter = "[Page # of Pages #]"
        Dim footerLine = String.Empty

        Dim PrintSystem1 As New PrintingSystem()
        Dim GridExportLink1 As New PrintableComponentLink(PrintSystem1)
        GridExportLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        GridExportLink1.Component = GridView1.GridControl
        Dim pageSize As New System.Drawing.SizeF(827, 1100)
        Dim pfh As PageHeaderFooter = CType(GridExportLink1.PageHeaderFooter, PageHeaderFooter)
        pfh.Header.Content.Clear()
        ' The three entries fill the left, centre and right header areas. Only the centre is used:
        ' the upper-cased company name, address, city and report caption, separated by blank
        ' lines.
        pfh.Header.Content.AddRange(New String() {EmptyLine, MAINFORM.CompanyName.Caption.ToUpper & vbCrLf & vbCrLf & MAINFORM.Address & vbCrLf & vbCrLf & MAINFORM.City & vbCrLf & vbCrLf & Reportbutton.Caption, footerLine})
        pfh.Header.Font = Reportname.ItemAppearance.Normal.Font
        ' The centre entry is a DevExpress placeholder that is replaced with the current page and
        ' total page count.
        pfh.Footer.Content.AddRange(New String() {EmptyLine, timeFooter, footerLine})
        pfh.Footer.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Near
        Try
            ' The comparison is exact and case-sensitive, so any other value prints portrait.
            If DGV.AccessibleDescription = "Landscape" Then
                GridExportLink1.Landscape = True
            Else
                GridExportLink1.Landscape = False
            End If
        Catch ex As Exception

        End Try

        ' The link and its printing system are released once their preview window closes.
        AddHandler PrintSystem1.PreviewFormEx.FormClosed,
            Sub(s As Object, a As System.Windows.Forms.FormClosedEventArgs)
                PrintSystem1.Dispose()
                GridExportLink1.Dispose()
            End Sub
        ' The close handler must be attached before this call, or the objects would never be
        ' disposed.
        GridExportLink1.ShowPreview()
    End Sub

    Private Sub GridView1_PrintInitialize(sender As Object, e As DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs)
        Dim ps As PrintingSystemBase = e.PrintingSystem
        If DGV.AccessibleDescription = "Landscape" Then
            ps.PageSettings.Landscape = True
        Else
            ps.PageSettings.Landscape = False
        End If
    End Sub

    Private Sub BTN_Print_Click(sender As Object, e As EventArgs) Handles BTN_Print.ItemClick

        Call Print_Setup()
    End Sub

End Class
