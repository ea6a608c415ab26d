' Defines a DevExpress ribbon window that uses Handles clauses to attach one handler to the ribbon
' control's Click event and one to each of three ribbon items' ItemClick events.
Partial Public Class HOTEL_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub ribbonControl_Click(sender As Object, e As EventArgs) Handles ribbonControl.Click

    End Sub

    Private Sub HM_OCCUPIED_ROOMS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles HM_OCCUPIED_ROOMS.ItemClick

    End Sub

    Private Sub RM_GODOWN_STOCK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RM_GODOWN_STOCK.ItemClick

    End Sub

    Private Sub RS_BILL_RECEIPT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RS_BILL_RECEIPT.ItemClick

    End Sub
End Class
