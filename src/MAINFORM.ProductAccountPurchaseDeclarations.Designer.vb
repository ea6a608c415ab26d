Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents SI_ESTIMATE_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_ESTIMATE_PRODUCT_SALES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PURCHASE_BILL_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PURCHASE_BILL_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PURCHASEINVOICE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PRODUCT_PURCHASE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_TAG_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAYBOOK_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_CASH_BOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_BANK_BOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ACCOUNTLEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_GROUP_LEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ENTRY_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ENTRY_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_OPENING_STOCK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_CLOSING_STOCKVALUE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ACCOUNTSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_Closingbalance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_SILVERSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_METTALACSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_OPENING_BOOKVALUE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Usersettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Settings As DevExpress.XtraBars.BarSubItem
    Private WithEvents ribbonImageCollectionLarge As DevExpress.Utils.ImageCollection
    Friend WithEvents RBN_PRODUCT As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RPG_PRODUCT As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_STOCKINFO As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_STOCKVALUE As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RBN_ACCOUNT As DevExpress.XtraSpreadsheet.UI.FileRibbonPage
    Friend WithEvents RPG_ACCOUNT As DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup
    Friend WithEvents RPG_ACCOUNT_LEDGER As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_ACCOUNT_BOOKS As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_ACCOUNT_SUMMARY As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_ACCOUNTS_ENTRY As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_ACCOUNT_ENTRY_INFO As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RBN_PURCHASE As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RPG_PURCHASEINVOICE As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RPG_PURCHASE_INFO As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RBN_SALES As DevExpress.XtraSpreadsheet.UI.HomeRibbonPage

End Class
