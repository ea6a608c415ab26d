' Declares label fields WithEvents so Handles clauses can bind their events, and handles
' Bodypanel's Paint event.
Partial Class frmPawnPaymentform
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents BTN_Changeaccount As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Public, unlike the other labels, so code outside the form can reach it.
    ''' </summary>
    Public WithEvents LAddItems As DevExpress.XtraEditors.LabelControl
    Private WithEvents BTNDelete As DevExpress.XtraEditors.LabelControl
    Private WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Private Sub Bodypanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Bodypanel.Paint

    End Sub

End Class
