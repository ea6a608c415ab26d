' Part of the main ribbon form that binds the click events of several ribbon items and of the
' ribbon itself, and the paint event of the main panel, to handler methods through Handles
' clauses; each handler has an empty body, so these events change nothing here.
Partial Public Class SUPER_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "DEVLOPMENT "

#End Region

#Region "FORMS "

#End Region

#Region "SALES"

#End Region

    Private Sub PR_PRODUCT_LEDGER_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PR_PRODUCT_LEDGER.ItemClick

    End Sub

    Private Sub PR_PRODUCT_ANALYSIS_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PR_PRODUCT_ANALYSIS.ItemClick

    End Sub
    Private Sub MainPanel_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MainPanel.Paint

    End Sub

    Private Sub PU_USER_SUMMARY_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PU_USER_SUMMARY.ItemClick

    End Sub

    Private Sub PU_ORDER_SUMMARY_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PU_ORDER_SUMMARY.ItemClick

    End Sub

    Private Sub PU_RETURN_DETAILED_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PU_RETURN_DETAILED.ItemClick

    End Sub

    Private Sub PU_GROUP_SUMMARY_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PU_GROUP_SUMMARY.ItemClick

    End Sub

    Private Sub SA_POINTS_SUMMARY_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SA_POINTS_SUMMARY.ItemClick

    End Sub

    Private Sub ribbonControl_Click(sender As System.Object, e As System.EventArgs) Handles ribbonControl.Click
    End Sub
End Class
