Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents PB_PAWNPAYMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_PAWNRECEIPT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RBN_PAWNBROKER As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RPG_PAWNBROKER As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PB_LOANSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_LOANEXPIRED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_LOANCLOSED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_PAWNREPORT As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PB_LOANMASTER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_LOANMASTER As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_LOT_ENTRY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_TAG_ENTRY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCK_TALLY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PI_PURCHASE_ESTIMATE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_BOOKSTOCKSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_BOOKSTOCK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_LOTPENDING As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_LOTDETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_LOTSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_TAGPENDING As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_TAGDETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_TAGSUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_LOTENTRY As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Goldrate As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Silverrate As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents PR_BOOKSTOCKLEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_BOOKSTOCKINFO As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PR_CLOSING_BOOKVALUE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RBN_PAYROLL As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents PL_EMPLOYEEACCONT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_EMPLOYEEMASTER As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PL_EMPLOYEEATTENDANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Barbutton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_HOLIDAYS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_SALARYSTATEMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RPG_EMPLOYEEREPORT As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PL_DAILYATTENDANCE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PL_EMPLOYEELEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_PRODUCT_SALES_DETAILED As DevExpress.XtraBars.BarButtonItem

End Class
