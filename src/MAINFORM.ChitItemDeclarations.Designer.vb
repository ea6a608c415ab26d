Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_PHYSICAL_STOCK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_PHYSICALSTOCK_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_CUSTOMER_ORDER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_CUSTOMER_ORDER As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CH_CHITSCHEME As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RBN_CHITS As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RPG_CHITMASTER As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CH_CHITMEMBER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITRECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITPAYMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_SALESRETURN_INVOICE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_Ornament_Stock_Accounts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_DAILY_REPORT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_DAILY_REPORT As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents AC_SHORTACSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_CASHSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_MELTGOLDSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_MELTSILVERSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_OTHERINCEXPSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_OTHERINCSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITLEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITRECEIPTS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITPAYMENTS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITDETAILS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITPAYABLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_CHITACCOUNTS_DETAILS As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CH_CHITSCHEMES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITMEMBERS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RBN_CHITS_INFO As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_LEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_ANALYSIS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_SALES_ESTIMATE As DevExpress.XtraBars.BarButtonItem
End Class
