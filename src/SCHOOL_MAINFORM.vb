' The main ribbon window, a DevExpress RibbonForm whose ribbon items and main panel are tied to
' their handler methods through Handles clauses, so each click or repaint is routed to its method
' without any explicit AddHandler call.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid, System.Drawing, System.IO
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class SCHOOL_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub ribbonControl_Click(sender As Object, e As EventArgs) Handles ribbonControl.Click

    End Sub

    ''' <summary>
    ''' The ItemClick arguments carry e.Item, the bar item that was clicked.
    ''' </summary>
    Private Sub HM_OCCUPIED_ROOMS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles HM_OCCUPIED_ROOMS.ItemClick

    End Sub

    Private Sub RM_GODOWN_STOCK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RM_GODOWN_STOCK.ItemClick

    End Sub

    Private Sub RS_BILL_RECEIPT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RS_BILL_RECEIPT.ItemClick

    End Sub

    Private Sub ST_NEW_ADMISSION_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ST_NEW_ADMISSION.ItemClick

    End Sub

    Private Sub TT_TABLECLASSIFY_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles TT_TABLECLASSIFY.ItemClick

    End Sub

    Private Sub SF_SALARY_REPORT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SF_SALARY_REPORT.ItemClick

    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides which click reaches this method, so it runs
    ''' for SC_HIGHERSTUDY_TC.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SC_HIGHERSTUDY_TC.ItemClick

    End Sub

    Private Sub BM_BOOKS_ENQUIRY_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BM_BOOKS_ENQUIRY.ItemClick

    End Sub

    Private Sub AE_ACCOUNTS_ENTRY_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles AE_ACCOUNTS_ENTRY.ItemClick

    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick

    End Sub

    ''' <summary>
    ''' Paint is raised whenever MainPanel is invalidated, and e.Graphics is valid only during this
    ''' call.
    ''' </summary>
    Private Sub MainPanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MainPanel.Paint

    End Sub

End Class
