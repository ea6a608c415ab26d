Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents SI_Sales_Tally_Report As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCKADJUST As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_Stock_DayBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_LOCATION_UPDATE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_CONSOLIDATE_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITNETRECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_LOANNETRECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_LOANDETAILS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_PAWNLEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_Loanpayment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_LOANRECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_PRODUCT_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_LOANFINALSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_SALES_PROFITSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_SALES_PROFITDETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_PROFIT As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CH_CHITGIFT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_OLD_MATERIAL_LEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Menu_Voucherprefix As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_PRODUCTPROCESS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_PRODUCTRECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITGROUPRECEIPTS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITGIFTDETAILS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_TRANSACTION_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_DAILY_TALLY_REPORT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_SALES_APPROVAL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_APPROVAL_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITRECEIVABLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CH_CHITFULLPAID As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ST_ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_LOCATIONTRANSFER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_SALES_PROFIT_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents appAccountledger As DevExpress.XtraBars.PopupMenu
    Friend WithEvents AC_ACCOUNTLEDGER_CASH As DevExpress.XtraBars.BarButtonItem

End Class
