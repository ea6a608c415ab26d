Partial Class Master_General_Accounts
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Public WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Public WithEvents DGV As MyDGVSearch
End Class
