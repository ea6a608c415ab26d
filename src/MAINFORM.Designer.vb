Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MAINFORM))
        Dim reduceOperation1 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Me.appMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.Menu_Login = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Connection = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_NewCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Settings = New DevExpress.XtraBars.BarSubItem()
        Me.Menu_GeneralOption = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Usersettings = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Users = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Company = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_SMS_Settings = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_PrintSettings = New DevExpress.XtraBars.BarSubItem()
        Me.Menu_Graphics_Bill = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Text_Bill = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Voucher_Settings = New DevExpress.XtraBars.BarButtonItem()
        Me.MENU_Design_Graphics_BILL = New DevExpress.XtraBars.BarButtonItem()
        Me.MENU_Design_Text_BILL = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Voucherprefix = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Logout = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ribbonImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.iExit = New DevExpress.XtraBars.BarButtonItem()
        Me.HP_HOME = New DevExpress.XtraBars.BarButtonItem()
        Me.HP_ABOUT = New DevExpress.XtraBars.BarButtonItem()
        Me.siStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.siInfo = New DevExpress.XtraBars.BarStaticItem()
        Me.SK_SKINS = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_INVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CUSTOMER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_SUPPLIER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_GENERALACCOUNT = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_MASTER = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Dashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_BILLS_INSPECT = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTSENTRY = New DevExpress.XtraBars.BarButtonItem()
        Me.Punkdashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.RPT_Purchase = New DevExpress.XtraBars.BarButtonItem()
        Me.RPT_Account = New DevExpress.XtraBars.BarButtonItem()
        Me.RPT_Product = New DevExpress.XtraBars.BarButtonItem()
        Me.BACK_BACKUP = New DevExpress.XtraBars.BarButtonItem()
        Me.Dashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_BILL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCompanyText = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSoftware = New DevExpress.XtraBars.BarStaticItem()
        Me.SI_PRODUCT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.addProductSales = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SI_PRODUCT_TYPE_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PRODUCT_CATEGORY_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PRODUCT_SALES_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PRODUCT_SALES_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PRODUCT_SALESS = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_ESTIMATE_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_ESTIMATE_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_ESTIMATE_PRODUCT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASE_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASE_BILL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASEINVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PRODUCT_PURCHASE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_TAG_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAYBOOK_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CASH_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_BANK_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTLEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.appAccountledger = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.AC_ACCOUNTLEDGER_CASH = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTLEDGER_GOLD = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTLEDGER_SILVER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_GROUP_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ENTRY_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ENTRY_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_OPENING_STOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_CLOSING_STOCKVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_Closingbalance = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_SILVERSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_METTALACSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_OPENING_BOOKVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_TRIAL_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_PROFIT_LOSS = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_BALANCE_SHEET = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_OPENING_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_TAX_REPORT = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CUSTOMER_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_SUPPLIER_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_GENERAL_ACCOUNTS = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_JOURNAL_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PHYSICAL_STOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PHYSICALSTOCK_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_CUSTOMER_ORDER = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITSCHEME = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITMEMBER = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITRECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITPAYMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALESRETURN_INVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_Ornament_Stock_Accounts = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_DAILY_REPORT = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_SHORTACSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CASHSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_MELTGOLDSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_MELTSILVERSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_OTHERINCEXPSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_OTHERINCSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITLEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITRECEIPTS = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITPAYMENTS = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITDETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITPAYABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITSCHEMES = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITMEMBERS = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_ESTIMATE = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_PAWNPAYMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_PAWNRECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANEXPIRED = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANCLOSED = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANMASTER = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_LOT_ENTRY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_TAG_ENTRY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_TALLY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_LOCATION_UPDATE = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASE_ESTIMATE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_BOOKSTOCKSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_BOOKSTOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.appBookStock = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PR_BOOK_STOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_BOOKSTOCKLEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_LOTPENDING = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_LOTDETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_LOTSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_TAGPENDING = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_TAGDETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_TAGSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.Goldrate = New DevExpress.XtraBars.BarStaticItem()
        Me.Silverrate = New DevExpress.XtraBars.BarStaticItem()
        Me.PR_CLOSING_BOOKVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_EMPLOYEEACCONT = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_EMPLOYEEATTENDANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.Barbutton = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_HOLIDAYS = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_SALARYSTATEMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_DAILYATTENDANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.PL_EMPLOYEELEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_Sales_Tally_Report = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCKADJUST = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_Stock_DayBook = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CONSOLIDATE_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITNETRECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANNETRECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANDETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_PAWNLEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_Loanpayment = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANRECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_PRODUCT_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_LOANFINALSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_PROFITSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_PROFITDETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITGIFT = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_OLD_MATERIAL_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_PRODUCTPROCESS = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_PRODUCTRECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITGROUPRECEIPTS = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITGIFTDETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_TRANSACTION_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_DAILY_TALLY_REPORT = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_APPROVAL = New DevExpress.XtraBars.BarButtonItem()
        Me.appApproval = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SI_SALES_APPROVALS = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_APPROVAL_RETURN = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_APPROVAL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.appApprovalrep = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SI_APPROVAL_PENDING = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_APPROVAL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITRECEIVABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.CH_CHITFULLPAID = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_LOCATIONTRANSFER = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_PROFIT_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_TRIAL_BALANCE_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAYBAYBOOK_ENTRY = New DevExpress.XtraBars.BarButtonItem()
        Me.appDaybookentry = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.AC_DAYBOOK_ENTRY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAYBOOK_DAYBOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAYBOOK_ENTRY_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAYBOOKLEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_TAX_E_INVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCKTRANSACTION = New DevExpress.XtraBars.BarButtonItem()
        Me.addTrans = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PR_TRANS_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_TRANS_PRODUCT_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_CUSTOMER_ORDER_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.PB_DAYBOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.PortSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_WHOLE_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RBN_PRODUCT = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_PRODUCT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_LOTENTRY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_STOCKINFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BOOKSTOCKINFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_STOCKVALUE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_ACCOUNT = New DevExpress.XtraSpreadsheet.UI.FileRibbonPage()
        Me.RPG_ACCOUNT = New DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup()
        Me.RPG_ACCOUNTS_ENTRY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_ENTRY_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_LEDGER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_BOOKS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_SUMMARY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FINAL_ACCOUNTS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNTS_DETAILS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_PAYROLL = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_EMPLOYEEMASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_EMPLOYEEREPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_PURCHASE = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_PURCHASEINVOICE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_PURCHASE_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_SALES = New DevExpress.XtraSpreadsheet.UI.HomeRibbonPage()
        Me.RPG_SALES_INVOICE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BILLS_INSPECT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_DAILY_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SALES_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_TAX_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_CUSTOMER_ORDER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_PROFIT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_CHITS = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_CHITMASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_CHITACCOUNTS_DETAILS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_CHITS_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_PAWNBROKER = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_LOANMASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_PAWNBROKER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_PAWNREPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_BACKUP = New DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage()
        Me.RPG_BACKUP = New DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup()
        Me.RBN_SKIN = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SKIINS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_HELP = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_HELP = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.Username = New DevExpress.XtraBars.BarStaticItem()
        Me.CompanyName = New DevExpress.XtraBars.BarStaticItem()
        Me.Usertype = New DevExpress.XtraBars.BarStaticItem()
        Me.SERVERNAME = New DevExpress.XtraBars.BarStaticItem()
        Me.Systemname = New DevExpress.XtraBars.BarStaticItem()
        Me.Databasename = New DevExpress.XtraBars.BarStaticItem()
        Me.BTNPrinters = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonMiniToolbar1 = New DevExpress.XtraBars.Ribbon.RibbonMiniToolbar(Me.components)
        Me.appAccountSumary = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.navbarImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.navbarImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SpreadsheetCommandBarSubItem39 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
        Me.SpreadsheetCommandBarSubItem40 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
        Me.CellsRibbonPageGroup2 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.TablesRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.TablesRibbonPageGroup()
        Me.IllustrationsRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup()
        Me.ChartsRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup()
        Me.LinksRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup()
        Me.SymbolsRibbonPageGroup1 = New DevExpress.XtraSpreadsheet.UI.SymbolsRibbonPageGroup()
        Me.CellsRibbonPageGroup3 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup4 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup5 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup6 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup7 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup8 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.DocumentManager1 = New DevExpress.XtraBars.Docking2010.DocumentManager(Me.components)
        Me.TabbedView1 = New DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView(Me.components)
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
        Me.AC_SHORTS_SPLIT_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addProductSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appAccountledger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appBookStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appApproval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appApprovalrep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appDaybookentry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appAccountSumary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'appMenu
        '
        Me.appMenu.ItemLinks.Add(Me.Menu_Login)
        Me.appMenu.ItemLinks.Add(Me.Menu_Connection)
        Me.appMenu.ItemLinks.Add(Me.Menu_NewCompany, True)
        Me.appMenu.ItemLinks.Add(Me.Menu_Settings)
        Me.appMenu.ItemLinks.Add(Me.Menu_Company)
        Me.appMenu.ItemLinks.Add(Me.Menu_SMS_Settings)
        Me.appMenu.ItemLinks.Add(Me.Menu_PrintSettings)
        Me.appMenu.ItemLinks.Add(Me.Menu_Voucherprefix)
        Me.appMenu.ItemLinks.Add(Me.Menu_Logout)
        Me.appMenu.Name = "appMenu"
        Me.appMenu.Ribbon = Me.ribbonControl
        Me.appMenu.ShowRightPane = True
        '
        'Menu_Login
        '
        Me.Menu_Login.Caption = "Login"
        Me.Menu_Login.Id = 2
        Me.Menu_Login.ImageIndex = 2
        Me.Menu_Login.ImageUri.Uri = "EditDataSource"
        Me.Menu_Login.Name = "Menu_Login"
        '
        'Menu_Connection
        '
        Me.Menu_Connection.Caption = "Connection"
        Me.Menu_Connection.Id = 315
        Me.Menu_Connection.ImageUri.Uri = "Refresh"
        Me.Menu_Connection.Name = "Menu_Connection"
        '
        'Menu_NewCompany
        '
        Me.Menu_NewCompany.Caption = "New Company"
        Me.Menu_NewCompany.Id = 11
        Me.Menu_NewCompany.ImageUri.Uri = "Edit"
        Me.Menu_NewCompany.Name = "Menu_NewCompany"
        '
        'Menu_Settings
        '
        Me.Menu_Settings.Caption = "Settings"
        Me.Menu_Settings.Id = 1
        Me.Menu_Settings.ImageUri.Uri = "Customization"
        Me.Menu_Settings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_GeneralOption), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Usersettings), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Users)})
        Me.Menu_Settings.Name = "Menu_Settings"
        '
        'Menu_GeneralOption
        '
        Me.Menu_GeneralOption.Caption = "General Option"
        Me.Menu_GeneralOption.Id = 1
        Me.Menu_GeneralOption.ImageUri.Uri = "SendBehindText"
        Me.Menu_GeneralOption.Name = "Menu_GeneralOption"
        '
        'Menu_Usersettings
        '
        Me.Menu_Usersettings.Caption = "User Settings"
        Me.Menu_Usersettings.Id = 2
        Me.Menu_Usersettings.ImageUri.Uri = "ListBullets"
        Me.Menu_Usersettings.Name = "Menu_Usersettings"
        '
        'Menu_Users
        '
        Me.Menu_Users.Caption = "Users"
        Me.Menu_Users.Id = 10
        Me.Menu_Users.ImageUri.Uri = "Pie"
        Me.Menu_Users.Name = "Menu_Users"
        '
        'Menu_Company
        '
        Me.Menu_Company.Caption = "Company"
        Me.Menu_Company.Id = 3
        Me.Menu_Company.ImageUri.Uri = "Zoom2"
        Me.Menu_Company.Name = "Menu_Company"
        '
        'Menu_SMS_Settings
        '
        Me.Menu_SMS_Settings.Caption = "SMS Settings"
        Me.Menu_SMS_Settings.Id = 4
        Me.Menu_SMS_Settings.ImageUri.Uri = "SendBackward"
        Me.Menu_SMS_Settings.Name = "Menu_SMS_Settings"
        '
        'Menu_PrintSettings
        '
        Me.Menu_PrintSettings.Caption = "Print Settings"
        Me.Menu_PrintSettings.Id = 7
        Me.Menu_PrintSettings.ImageUri.Uri = "PrintDialog"
        Me.Menu_PrintSettings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Graphics_Bill), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Text_Bill), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Voucher_Settings), New DevExpress.XtraBars.LinkPersistInfo(Me.MENU_Design_Graphics_BILL), New DevExpress.XtraBars.LinkPersistInfo(Me.MENU_Design_Text_BILL)})
        Me.Menu_PrintSettings.Name = "Menu_PrintSettings"
        '
        'Menu_Graphics_Bill
        '
        Me.Menu_Graphics_Bill.Caption = "Graphics_Bill"
        Me.Menu_Graphics_Bill.Id = 2
        Me.Menu_Graphics_Bill.ImageUri.Uri = "Print"
        Me.Menu_Graphics_Bill.Name = "Menu_Graphics_Bill"
        '
        'Menu_Text_Bill
        '
        Me.Menu_Text_Bill.Caption = "Text_Bill"
        Me.Menu_Text_Bill.Id = 8
        Me.Menu_Text_Bill.ImageUri.Uri = "New"
        Me.Menu_Text_Bill.Name = "Menu_Text_Bill"
        '
        'Menu_Voucher_Settings
        '
        Me.Menu_Voucher_Settings.Caption = "Voucher Settings"
        Me.Menu_Voucher_Settings.Id = 9
        Me.Menu_Voucher_Settings.ImageUri.Uri = "Paste"
        Me.Menu_Voucher_Settings.Name = "Menu_Voucher_Settings"
        '
        'MENU_Design_Graphics_BILL
        '
        Me.MENU_Design_Graphics_BILL.Caption = "Design_Graphics_BILL"
        Me.MENU_Design_Graphics_BILL.Id = 20
        Me.MENU_Design_Graphics_BILL.ImageUri.Uri = "PrintDialog"
        Me.MENU_Design_Graphics_BILL.Name = "MENU_Design_Graphics_BILL"
        '
        'MENU_Design_Text_BILL
        '
        Me.MENU_Design_Text_BILL.Caption = "Design_Text_BILL"
        Me.MENU_Design_Text_BILL.Id = 21
        Me.MENU_Design_Text_BILL.ImageUri.Uri = "SendBehindText"
        Me.MENU_Design_Text_BILL.Name = "MENU_Design_Text_BILL"
        '
        'Menu_Voucherprefix
        '
        Me.Menu_Voucherprefix.Caption = "Voucher Prefix"
        Me.Menu_Voucherprefix.Id = 509
        Me.Menu_Voucherprefix.ImageUri.Uri = "SendBehindText"
        Me.Menu_Voucherprefix.Name = "Menu_Voucherprefix"
        '
        'Menu_Logout
        '
        Me.Menu_Logout.Caption = "Logout"
        Me.Menu_Logout.Id = 1
        Me.Menu_Logout.ImageUri.Uri = "DeleteDataSource"
        Me.Menu_Logout.Name = "Menu_Logout"
        '
        'ribbonControl
        '
        Me.ribbonControl.ApplicationButtonDropDownControl = Me.appMenu
        Me.ribbonControl.ApplicationButtonText = "TELVIRIX"
        Me.ribbonControl.ApplicationIcon = CType(resources.GetObject("ribbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.ribbonControl.ExpandCollapseItem.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribbonControl.ExpandCollapseItem.Id = 0
        Me.ribbonControl.Images = Me.ribbonImageCollection
        Me.ribbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl.ExpandCollapseItem, Me.iExit, Me.HP_HOME, Me.HP_ABOUT, Me.siStatus, Me.siInfo, Me.SK_SKINS, Me.BarButtonItem1, Me.SI_SALES_INVOICE, Me.AC_CUSTOMER, Me.AC_SUPPLIER, Me.AC_GENERALACCOUNT, Me.PR_PRODUCT_MASTER, Me.Menu_Login, Me.Menu_Dashboard, Me.Menu_Connection, Me.Menu_Logout, Me.SI_BILLS_INSPECT, Me.AC_ACCOUNTSENTRY, Me.Punkdashboard, Me.SI_SALES_BILL_SUMMARY, Me.RPT_Purchase, Me.RPT_Account, Me.RPT_Product, Me.BACK_BACKUP, Me.Dashboard, Me.SI_SALES_BILL_DETAILED, Me.BarButtonItem8, Me.BarCompanyText, Me.BarSoftware, Me.SI_PRODUCT_SALES, Me.SI_ESTIMATE_SUMMARY, Me.SI_ESTIMATE_DETAILED, Me.BarButtonItem16, Me.SI_ESTIMATE_PRODUCT_SALES, Me.PI_PURCHASE_BILL_SUMMARY, Me.PI_PURCHASE_BILL_DETAILED, Me.PI_PURCHASEINVOICE, Me.PI_PRODUCT_PURCHASE, Me.PR_STOCK_TAG_INFO, Me.PR_STOCK_DETAILED, Me.PR_STOCK_SUMMARY, Me.AC_DAYBOOK_SUMMARY, Me.AC_CASH_BOOK, Me.AC_BANK_BOOK, Me.AC_ACCOUNTLEDGER, Me.AC_GROUP_LEDGER, Me.AC_ENTRY_SUMMARY, Me.AC_ENTRY_DETAILED, Me.PR_OPENING_STOCK, Me.PR_CLOSING_STOCKVALUE, Me.BarButtonItem31, Me.AC_ACCOUNTSUMMARY, Me.AC_Closingbalance, Me.AC_SILVERSUMMARY, Me.AC_METTALACSUMMARY, Me.PR_OPENING_BOOKVALUE, Me.Menu_Usersettings, Me.Menu_Settings, Me.Menu_GeneralOption, Me.Menu_Graphics_Bill, Me.Menu_Company, Me.Menu_SMS_Settings, Me.Menu_PrintSettings, Me.Menu_Text_Bill, Me.Menu_Voucher_Settings, Me.Menu_Users, Me.Menu_NewCompany, Me.AC_TRIAL_BALANCE, Me.AC_PROFIT_LOSS, Me.AC_BALANCE_SHEET, Me.AC_OPENING_BALANCE, Me.SI_TAX_REPORT, Me.SI_PRODUCT_TYPE_SALES, Me.SI_PRODUCT_CATEGORY_SALES, Me.SI_PRODUCT_SALES_SUMMARY, Me.MENU_Design_Graphics_BILL, Me.MENU_Design_Text_BILL, Me.AC_CUSTOMER_DETAILS, Me.AC_SUPPLIER_DETAILS, Me.AC_GENERAL_ACCOUNTS, Me.AC_JOURNAL_BOOK, Me.BarButtonItem2, Me.BarButtonItem3, Me.PR_PHYSICAL_STOCK, Me.PR_PHYSICALSTOCK_INFO, Me.SI_CUSTOMER_ORDER, Me.CH_CHITSCHEME, Me.CH_CHITMEMBER, Me.CH_CHITRECEIPT, Me.CH_CHITPAYMENT, Me.SI_SALESRETURN_INVOICE, Me.AC_Ornament_Stock_Accounts, Me.SI_DAILY_REPORT, Me.AC_SHORTACSUMMARY, Me.AC_CASHSUMMARY, Me.AC_MELTGOLDSUMMARY, Me.AC_MELTSILVERSUMMARY, Me.AC_OTHERINCEXPSUMMARY, Me.AC_OTHERINCSUMMARY, Me.PR_STOCK_INFO, Me.CH_CHITLEDGER, Me.CH_CHITSUMMARY, Me.CH_CHITRECEIPTS, Me.CH_CHITPAYMENTS, Me.CH_CHITDETAILS, Me.CH_CHITPAYABLE, Me.CH_CHITSCHEMES, Me.CH_CHITMEMBERS, Me.BarButtonItem18, Me.BarButtonItem19, Me.PR_STOCK_LEDGER, Me.PR_STOCK_ANALYSIS, Me.SI_SALES_ESTIMATE, Me.PB_PAWNPAYMENT, Me.PB_PAWNRECEIPT, Me.PB_LOANSUMMARY, Me.PB_LOANEXPIRED, Me.PB_LOANCLOSED, Me.PB_LOANMASTER, Me.BarButtonItem7, Me.PR_LOT_ENTRY, Me.PR_TAG_ENTRY, Me.PR_STOCK_TALLY, Me.PR_LOCATION_UPDATE, Me.PI_PURCHASE_ESTIMATE, Me.PR_BOOKSTOCKSUMMARY, Me.PR_BOOKSTOCK, Me.BarButtonItem9, Me.PR_LOTPENDING, Me.PR_LOTDETAILED, Me.PR_LOTSUMMARY, Me.PR_TAGPENDING, Me.PR_TAGDETAILED, Me.PR_TAGSUMMARY, Me.BarButtonItem10, Me.Goldrate, Me.Silverrate, Me.PR_BOOKSTOCKLEDGER, Me.PR_CLOSING_BOOKVALUE, Me.PL_EMPLOYEEACCONT, Me.PL_EMPLOYEEATTENDANCE, Me.Barbutton, Me.PL_HOLIDAYS, Me.PL_SALARYSTATEMENT, Me.PL_DAILYATTENDANCE, Me.PL_EMPLOYEELEDGER, Me.SI_PRODUCT_SALES_DETAILED, Me.SI_Sales_Tally_Report, Me.PR_STOCKADJUST, Me.BarButtonItem11, Me.BarButtonItem13, Me.PR_Stock_DayBook, Me.BarButtonItem14, Me.AC_CONSOLIDATE_SUMMARY, Me.CH_CHITNETRECEIPT, Me.PB_LOANNETRECEIPT, Me.PB_LOANDETAILS, Me.PB_PAWNLEDGER, Me.PB_Loanpayment, Me.PB_LOANRECEIPT, Me.PR_STOCK_PRODUCT_INFO, Me.PB_LOANFINALSUMMARY, Me.SI_SALES_PROFITSUMMARY, Me.SI_SALES_PROFITDETAILED, Me.CH_CHITGIFT, Me.AC_OLD_MATERIAL_LEDGER, Me.Menu_Voucherprefix, Me.AC_PRODUCTPROCESS, Me.AC_PRODUCTRECEIPT, Me.CH_CHITGROUPRECEIPTS, Me.CH_CHITGIFTDETAILS, Me.BarButtonItem15, Me.AC_TRANSACTION_SUMMARY, Me.SI_DAILY_TALLY_REPORT, Me.SI_SALES_APPROVAL, Me.SI_APPROVAL_DETAILED, Me.CH_CHITRECEIVABLE, Me.BarButtonItem17, Me.CH_CHITFULLPAID, Me.ST_, Me.PR_LOCATIONTRANSFER, Me.BarButtonItem20, Me.BarButtonItem21, Me.SI_SALES_PROFIT_INFO, Me.AC_ACCOUNTLEDGER_GOLD, Me.AC_ACCOUNTLEDGER_SILVER, Me.AC_ACCOUNTLEDGER_CASH, Me.AC_TRIAL_BALANCE_DETAILED, Me.BarButtonItem22, Me.SI_SALES_APPROVAL_RETURN, Me.SI_SALES_APPROVALS, Me.AC_DAYBAYBOOK_ENTRY, Me.AC_DAYBOOK_ENTRY, Me.AC_DAYBOOK_DAYBOOK, Me.AC_DAYBOOKLEDGER, Me.AC_DAYBOOK_ENTRY_SUMMARY, Me.SI_TAX_E_INVOICE, Me.PR_STOCKTRANSACTION, Me.PR_BOOK_STOCK, Me.PR_TRANS_DETAILED, Me.PR_TRANS_PRODUCT_SUMMARY, Me.BarButtonItem23, Me.SI_PRODUCT_SALESS, Me.SI_CUSTOMER_ORDER_INFO, Me.PB_DAYBOOK, Me.SI_APPROVAL_SUMMARY, Me.SI_APPROVAL_PENDING, Me.PortSettings, Me.AC_WHOLE_SALES, Me.AC_SHORTS_SPLIT_SUMMARY})
        Me.ribbonControl.LargeImages = Me.ribbonImageCollectionLarge
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.MaxItemId = 554
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.PageHeaderItemLinks.Add(Me.HP_ABOUT)
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RBN_PRODUCT, Me.RBN_ACCOUNT, Me.RBN_PAYROLL, Me.RBN_PURCHASE, Me.RBN_SALES, Me.RBN_CHITS, Me.RBN_PAWNBROKER, Me.RBN_BACKUP, Me.RBN_SKIN, Me.RBN_HELP})
        Me.ribbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.[Show]
        Me.ribbonControl.Size = New System.Drawing.Size(1376, 143)
        Me.ribbonControl.StatusBar = Me.ribbonStatusBar
        Me.ribbonControl.Toolbar.ItemLinks.Add(Me.HP_HOME)
        Me.ribbonControl.Toolbar.ItemLinks.Add(Me.Goldrate)
        Me.ribbonControl.Toolbar.ItemLinks.Add(Me.Silverrate)
        Me.ribbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Above
        '
        'ribbonImageCollection
        '
        Me.ribbonImageCollection.ImageStream = CType(resources.GetObject("ribbonImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollection.Images.SetKeyName(0, "Ribbon_New_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(1, "Ribbon_Open_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(2, "Ribbon_Close_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(3, "Ribbon_Find_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(4, "Ribbon_Save_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(5, "Ribbon_SaveAs_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(6, "Ribbon_Exit_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(7, "Ribbon_Content_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(8, "Ribbon_Info_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(9, "Ribbon_Bold_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(10, "Ribbon_Italic_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(11, "Ribbon_Underline_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(12, "Ribbon_AlignLeft_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(13, "Ribbon_AlignCenter_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(14, "Ribbon_AlignRight_16x16.png")
        '
        'iExit
        '
        Me.iExit.Caption = "Exit"
        Me.iExit.Description = "Closes this program after prompting you to save unsaved data."
        Me.iExit.Hint = "Closes this program after prompting you to save unsaved data"
        Me.iExit.Id = 20
        Me.iExit.ImageIndex = 6
        Me.iExit.ImageUri.Uri = "Paste"
        Me.iExit.LargeImageIndex = 6
        Me.iExit.Name = "iExit"
        '
        'HP_HOME
        '
        Me.HP_HOME.Caption = "Home"
        Me.HP_HOME.Description = "Start the program help system."
        Me.HP_HOME.DropDownEnabled = False
        Me.HP_HOME.Hint = "Start the program help system"
        Me.HP_HOME.Id = 22
        Me.HP_HOME.ImageIndex = 7
        Me.HP_HOME.ImageUri.Uri = "Home"
        Me.HP_HOME.LargeImageIndex = 7
        Me.HP_HOME.Name = "HP_HOME"
        '
        'HP_ABOUT
        '
        Me.HP_ABOUT.Caption = "About"
        Me.HP_ABOUT.Description = "Displays general program information."
        Me.HP_ABOUT.Hint = "Displays general program information"
        Me.HP_ABOUT.Id = 24
        Me.HP_ABOUT.ImageIndex = 8
        Me.HP_ABOUT.LargeImageIndex = 8
        Me.HP_ABOUT.Name = "HP_ABOUT"
        '
        'siStatus
        '
        Me.siStatus.Caption = "Some Status Info"
        Me.siStatus.Id = 31
        Me.siStatus.Name = "siStatus"
        Me.siStatus.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'siInfo
        '
        Me.siInfo.Caption = "Some Info"
        Me.siInfo.Id = 32
        Me.siInfo.Name = "siInfo"
        Me.siInfo.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'SK_SKINS
        '
        Me.SK_SKINS.Caption = "Skins"
        '
        '
        '
        Me.SK_SKINS.Gallery.AllowHoverImages = True
        Me.SK_SKINS.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.SK_SKINS.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.SK_SKINS.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SK_SKINS.Gallery.ColumnCount = 4
        Me.SK_SKINS.Gallery.FixedHoverImageSize = False
        Me.SK_SKINS.Gallery.ImageSize = New System.Drawing.Size(32, 17)
        Me.SK_SKINS.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        Me.SK_SKINS.Gallery.RowCount = 4
        Me.SK_SKINS.Id = 60
        Me.SK_SKINS.Name = "SK_SKINS"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.ActAsDropDown = True
        Me.BarButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem1.Caption = "Pump Closing"
        Me.BarButtonItem1.Id = 382
        Me.BarButtonItem1.ImageUri.Uri = "NavigationBar"
        Me.BarButtonItem1.LargeImageIndex = 3
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'SI_SALES_INVOICE
        '
        Me.SI_SALES_INVOICE.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.SI_SALES_INVOICE.Caption = "Sales Invoice"
        Me.SI_SALES_INVOICE.Glyph = CType(resources.GetObject("SI_SALES_INVOICE.Glyph"), System.Drawing.Image)
        Me.SI_SALES_INVOICE.Id = 400
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.Options.UseFont = True
        Me.SI_SALES_INVOICE.Name = "SI_SALES_INVOICE"
        Me.SI_SALES_INVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'AC_CUSTOMER
        '
        Me.AC_CUSTOMER.Caption = "Customer"
        Me.AC_CUSTOMER.Id = 401
        Me.AC_CUSTOMER.ImageUri.Uri = "BringForward"
        Me.AC_CUSTOMER.Name = "AC_CUSTOMER"
        Me.AC_CUSTOMER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_SUPPLIER
        '
        Me.AC_SUPPLIER.Caption = "Supplier"
        Me.AC_SUPPLIER.Id = 403
        Me.AC_SUPPLIER.ImageUri.Uri = "BringToFront"
        Me.AC_SUPPLIER.Name = "AC_SUPPLIER"
        Me.AC_SUPPLIER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_GENERALACCOUNT
        '
        Me.AC_GENERALACCOUNT.Caption = "General Account"
        Me.AC_GENERALACCOUNT.Id = 404
        Me.AC_GENERALACCOUNT.ImageUri.Uri = "AlignVerticalCenter"
        Me.AC_GENERALACCOUNT.Name = "AC_GENERALACCOUNT"
        Me.AC_GENERALACCOUNT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_PRODUCT_MASTER
        '
        Me.PR_PRODUCT_MASTER.Caption = "Product Master"
        Me.PR_PRODUCT_MASTER.Id = 405
        Me.PR_PRODUCT_MASTER.ImageUri.Uri = "AddNewDataSource"
        Me.PR_PRODUCT_MASTER.Name = "PR_PRODUCT_MASTER"
        '
        'Menu_Dashboard
        '
        Me.Menu_Dashboard.Caption = "Dashboard"
        Me.Menu_Dashboard.Id = 3
        Me.Menu_Dashboard.ImageUri.Uri = "CustomizeGrid"
        Me.Menu_Dashboard.Name = "Menu_Dashboard"
        Me.Menu_Dashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'SI_BILLS_INSPECT
        '
        Me.SI_BILLS_INSPECT.Caption = "Bills Inspect"
        Me.SI_BILLS_INSPECT.Id = 3
        Me.SI_BILLS_INSPECT.ImageUri.Uri = "Paste"
        Me.SI_BILLS_INSPECT.Name = "SI_BILLS_INSPECT"
        '
        'AC_ACCOUNTSENTRY
        '
        Me.AC_ACCOUNTSENTRY.Caption = "Accounts Entry"
        Me.AC_ACCOUNTSENTRY.Id = 313
        Me.AC_ACCOUNTSENTRY.ImageUri.Uri = "SnapToCells"
        Me.AC_ACCOUNTSENTRY.Name = "AC_ACCOUNTSENTRY"
        '
        'Punkdashboard
        '
        Me.Punkdashboard.Caption = "Punk Dashboard"
        Me.Punkdashboard.Id = 316
        Me.Punkdashboard.ImageUri.Uri = "BringToFrontOfText"
        Me.Punkdashboard.Name = "Punkdashboard"
        '
        'SI_SALES_BILL_SUMMARY
        '
        Me.SI_SALES_BILL_SUMMARY.Caption = "Sales Summary"
        Me.SI_SALES_BILL_SUMMARY.Id = 320
        Me.SI_SALES_BILL_SUMMARY.ImageUri.Uri = "Currency"
        Me.SI_SALES_BILL_SUMMARY.Name = "SI_SALES_BILL_SUMMARY"
        Me.SI_SALES_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RPT_Purchase
        '
        Me.RPT_Purchase.Caption = "Purchase"
        Me.RPT_Purchase.Id = 322
        Me.RPT_Purchase.ImageUri.Uri = "CustomizeGrid"
        Me.RPT_Purchase.Name = "RPT_Purchase"
        '
        'RPT_Account
        '
        Me.RPT_Account.Caption = "Account"
        Me.RPT_Account.Id = 323
        Me.RPT_Account.ImageUri.Uri = "Chart"
        Me.RPT_Account.Name = "RPT_Account"
        '
        'RPT_Product
        '
        Me.RPT_Product.Caption = "Product"
        Me.RPT_Product.Id = 324
        Me.RPT_Product.ImageUri.Uri = "AddNewDataSource"
        Me.RPT_Product.Name = "RPT_Product"
        '
        'BACK_BACKUP
        '
        Me.BACK_BACKUP.Caption = "Backup"
        Me.BACK_BACKUP.Id = 325
        Me.BACK_BACKUP.ImageUri.Uri = "SaveAs"
        Me.BACK_BACKUP.Name = "BACK_BACKUP"
        '
        'Dashboard
        '
        Me.Dashboard.Caption = "Dashboard"
        Me.Dashboard.Id = 329
        Me.Dashboard.Name = "Dashboard"
        '
        'SI_SALES_BILL_DETAILED
        '
        Me.SI_SALES_BILL_DETAILED.Caption = "Sales Detailed"
        Me.SI_SALES_BILL_DETAILED.Id = 331
        Me.SI_SALES_BILL_DETAILED.ImageUri.Uri = "BringForward"
        Me.SI_SALES_BILL_DETAILED.Name = "SI_SALES_BILL_DETAILED"
        Me.SI_SALES_BILL_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "good"
        Me.BarButtonItem8.Id = 2
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarCompanyText
        '
        Me.BarCompanyText.Caption = "ElreTro Software"
        Me.BarCompanyText.Id = 8
        Me.BarCompanyText.Name = "BarCompanyText"
        Me.BarCompanyText.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarSoftware
        '
        Me.BarSoftware.Caption = "ElreTro Software"
        Me.BarSoftware.Id = 10
        Me.BarSoftware.Name = "BarSoftware"
        Me.BarSoftware.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SI_PRODUCT_SALES
        '
        Me.SI_PRODUCT_SALES.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.SI_PRODUCT_SALES.Caption = "Product Sales"
        Me.SI_PRODUCT_SALES.DropDownControl = Me.addProductSales
        Me.SI_PRODUCT_SALES.Id = 11
        Me.SI_PRODUCT_SALES.ImageUri.Uri = "ClearFormatting"
        Me.SI_PRODUCT_SALES.Name = "SI_PRODUCT_SALES"
        Me.SI_PRODUCT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'addProductSales
        '
        Me.addProductSales.ItemLinks.Add(Me.SI_PRODUCT_TYPE_SALES)
        Me.addProductSales.ItemLinks.Add(Me.SI_PRODUCT_CATEGORY_SALES)
        Me.addProductSales.ItemLinks.Add(Me.SI_PRODUCT_SALES_SUMMARY)
        Me.addProductSales.ItemLinks.Add(Me.SI_PRODUCT_SALES_DETAILED)
        Me.addProductSales.ItemLinks.Add(Me.SI_PRODUCT_SALESS)
        Me.addProductSales.Name = "addProductSales"
        Me.addProductSales.Ribbon = Me.ribbonControl
        '
        'SI_PRODUCT_TYPE_SALES
        '
        Me.SI_PRODUCT_TYPE_SALES.Caption = "Product Type Sales"
        Me.SI_PRODUCT_TYPE_SALES.Id = 17
        Me.SI_PRODUCT_TYPE_SALES.ImageUri.Uri = "SendBehindText"
        Me.SI_PRODUCT_TYPE_SALES.Name = "SI_PRODUCT_TYPE_SALES"
        Me.SI_PRODUCT_TYPE_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_PRODUCT_CATEGORY_SALES
        '
        Me.SI_PRODUCT_CATEGORY_SALES.Caption = "Product Category Sales"
        Me.SI_PRODUCT_CATEGORY_SALES.Glyph = CType(resources.GetObject("SI_PRODUCT_CATEGORY_SALES.Glyph"), System.Drawing.Image)
        Me.SI_PRODUCT_CATEGORY_SALES.Id = 18
        Me.SI_PRODUCT_CATEGORY_SALES.Name = "SI_PRODUCT_CATEGORY_SALES"
        Me.SI_PRODUCT_CATEGORY_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_PRODUCT_SALES_SUMMARY
        '
        Me.SI_PRODUCT_SALES_SUMMARY.Caption = "Product_Sales_Summary"
        Me.SI_PRODUCT_SALES_SUMMARY.Glyph = CType(resources.GetObject("SI_PRODUCT_SALES_SUMMARY.Glyph"), System.Drawing.Image)
        Me.SI_PRODUCT_SALES_SUMMARY.Id = 19
        Me.SI_PRODUCT_SALES_SUMMARY.Name = "SI_PRODUCT_SALES_SUMMARY"
        Me.SI_PRODUCT_SALES_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_PRODUCT_SALES_DETAILED
        '
        Me.SI_PRODUCT_SALES_DETAILED.Caption = "Product Sales Detailed"
        Me.SI_PRODUCT_SALES_DETAILED.Id = 481
        Me.SI_PRODUCT_SALES_DETAILED.ImageUri.Uri = "BringForward"
        Me.SI_PRODUCT_SALES_DETAILED.Name = "SI_PRODUCT_SALES_DETAILED"
        Me.SI_PRODUCT_SALES_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_PRODUCT_SALESS
        '
        Me.SI_PRODUCT_SALESS.Caption = "Product Sales"
        Me.SI_PRODUCT_SALESS.Glyph = CType(resources.GetObject("SI_PRODUCT_SALESS.Glyph"), System.Drawing.Image)
        Me.SI_PRODUCT_SALESS.Id = 546
        Me.SI_PRODUCT_SALESS.Name = "SI_PRODUCT_SALESS"
        '
        'SI_ESTIMATE_SUMMARY
        '
        Me.SI_ESTIMATE_SUMMARY.Caption = "Estimate Summary"
        Me.SI_ESTIMATE_SUMMARY.Id = 12
        Me.SI_ESTIMATE_SUMMARY.ImageUri.Uri = "AddNewDataSource"
        Me.SI_ESTIMATE_SUMMARY.Name = "SI_ESTIMATE_SUMMARY"
        Me.SI_ESTIMATE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_ESTIMATE_DETAILED
        '
        Me.SI_ESTIMATE_DETAILED.Caption = "Estimate Detailed"
        Me.SI_ESTIMATE_DETAILED.Id = 13
        Me.SI_ESTIMATE_DETAILED.ImageUri.Uri = "Customization"
        Me.SI_ESTIMATE_DETAILED.Name = "SI_ESTIMATE_DETAILED"
        Me.SI_ESTIMATE_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "AGE Balance"
        Me.BarButtonItem16.Id = 1
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'SI_ESTIMATE_PRODUCT_SALES
        '
        Me.SI_ESTIMATE_PRODUCT_SALES.Caption = "Est_Product_Sales"
        Me.SI_ESTIMATE_PRODUCT_SALES.Id = 3
        Me.SI_ESTIMATE_PRODUCT_SALES.ImageUri.Uri = "ClearFormatting"
        Me.SI_ESTIMATE_PRODUCT_SALES.Name = "SI_ESTIMATE_PRODUCT_SALES"
        Me.SI_ESTIMATE_PRODUCT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASE_BILL_SUMMARY
        '
        Me.PI_PURCHASE_BILL_SUMMARY.Caption = "Purchase Summary"
        Me.PI_PURCHASE_BILL_SUMMARY.Id = 4
        Me.PI_PURCHASE_BILL_SUMMARY.ImageUri.Uri = "SnapToCells"
        Me.PI_PURCHASE_BILL_SUMMARY.Name = "PI_PURCHASE_BILL_SUMMARY"
        Me.PI_PURCHASE_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASE_BILL_DETAILED
        '
        Me.PI_PURCHASE_BILL_DETAILED.Caption = "Purchase Detailed"
        Me.PI_PURCHASE_BILL_DETAILED.Id = 7
        Me.PI_PURCHASE_BILL_DETAILED.ImageUri.Uri = "SendBackward"
        Me.PI_PURCHASE_BILL_DETAILED.Name = "PI_PURCHASE_BILL_DETAILED"
        Me.PI_PURCHASE_BILL_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASEINVOICE
        '
        Me.PI_PURCHASEINVOICE.Caption = "Purchase Invoice"
        Me.PI_PURCHASEINVOICE.Id = 8
        Me.PI_PURCHASEINVOICE.ImageUri.Uri = "EditDataSource"
        Me.PI_PURCHASEINVOICE.Name = "PI_PURCHASEINVOICE"
        Me.PI_PURCHASEINVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PI_PRODUCT_PURCHASE
        '
        Me.PI_PRODUCT_PURCHASE.Caption = "Product_Purchase"
        Me.PI_PRODUCT_PURCHASE.Id = 10
        Me.PI_PRODUCT_PURCHASE.ImageUri.Uri = "Zoom"
        Me.PI_PRODUCT_PURCHASE.Name = "PI_PRODUCT_PURCHASE"
        Me.PI_PRODUCT_PURCHASE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_STOCK_TAG_INFO
        '
        Me.PR_STOCK_TAG_INFO.Caption = "Stock Tag Info"
        Me.PR_STOCK_TAG_INFO.Id = 405
        Me.PR_STOCK_TAG_INFO.ImageUri.Uri = "Currency"
        Me.PR_STOCK_TAG_INFO.Name = "PR_STOCK_TAG_INFO"
        Me.PR_STOCK_TAG_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_STOCK_DETAILED
        '
        Me.PR_STOCK_DETAILED.Caption = "Stock Detailed"
        Me.PR_STOCK_DETAILED.Id = 406
        Me.PR_STOCK_DETAILED.ImageUri.Uri = "BringForward"
        Me.PR_STOCK_DETAILED.Name = "PR_STOCK_DETAILED"
        Me.PR_STOCK_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_STOCK_SUMMARY
        '
        Me.PR_STOCK_SUMMARY.Caption = "Stock Summary "
        Me.PR_STOCK_SUMMARY.Id = 407
        Me.PR_STOCK_SUMMARY.ImageUri.Uri = "BringToFrontOfText"
        Me.PR_STOCK_SUMMARY.Name = "PR_STOCK_SUMMARY"
        Me.PR_STOCK_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_DAYBOOK_SUMMARY
        '
        Me.AC_DAYBOOK_SUMMARY.Caption = "Day Book"
        Me.AC_DAYBOOK_SUMMARY.Id = 408
        Me.AC_DAYBOOK_SUMMARY.ImageUri.Uri = "Copy"
        Me.AC_DAYBOOK_SUMMARY.Name = "AC_DAYBOOK_SUMMARY"
        Me.AC_DAYBOOK_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_CASH_BOOK
        '
        Me.AC_CASH_BOOK.Caption = "Cash Book"
        Me.AC_CASH_BOOK.Glyph = CType(resources.GetObject("AC_CASH_BOOK.Glyph"), System.Drawing.Image)
        Me.AC_CASH_BOOK.Id = 409
        Me.AC_CASH_BOOK.LargeGlyph = CType(resources.GetObject("AC_CASH_BOOK.LargeGlyph"), System.Drawing.Image)
        Me.AC_CASH_BOOK.Name = "AC_CASH_BOOK"
        Me.AC_CASH_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_BANK_BOOK
        '
        Me.AC_BANK_BOOK.Caption = "Bank Book"
        Me.AC_BANK_BOOK.Id = 411
        Me.AC_BANK_BOOK.ImageUri.Uri = "Customization"
        Me.AC_BANK_BOOK.Name = "AC_BANK_BOOK"
        Me.AC_BANK_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ACCOUNTLEDGER
        '
        Me.AC_ACCOUNTLEDGER.ActAsDropDown = True
        Me.AC_ACCOUNTLEDGER.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.AC_ACCOUNTLEDGER.Caption = "Account Ledger"
        Me.AC_ACCOUNTLEDGER.DropDownControl = Me.appAccountledger
        Me.AC_ACCOUNTLEDGER.Id = 412
        Me.AC_ACCOUNTLEDGER.ImageUri.Uri = "Currency"
        Me.AC_ACCOUNTLEDGER.Name = "AC_ACCOUNTLEDGER"
        Me.AC_ACCOUNTLEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'appAccountledger
        '
        Me.appAccountledger.ItemLinks.Add(Me.AC_ACCOUNTLEDGER_CASH)
        Me.appAccountledger.ItemLinks.Add(Me.AC_ACCOUNTLEDGER_GOLD)
        Me.appAccountledger.ItemLinks.Add(Me.AC_ACCOUNTLEDGER_SILVER)
        Me.appAccountledger.ItemLinks.Add(Me.AC_OLD_MATERIAL_LEDGER)
        Me.appAccountledger.ItemLinks.Add(Me.AC_GROUP_LEDGER)
        Me.appAccountledger.Name = "appAccountledger"
        Me.appAccountledger.Ribbon = Me.ribbonControl
        '
        'AC_ACCOUNTLEDGER_CASH
        '
        Me.AC_ACCOUNTLEDGER_CASH.Caption = "Cash Acc Ledger"
        Me.AC_ACCOUNTLEDGER_CASH.Glyph = CType(resources.GetObject("AC_ACCOUNTLEDGER_CASH.Glyph"), System.Drawing.Image)
        Me.AC_ACCOUNTLEDGER_CASH.Id = 530
        Me.AC_ACCOUNTLEDGER_CASH.Name = "AC_ACCOUNTLEDGER_CASH"
        '
        'AC_ACCOUNTLEDGER_GOLD
        '
        Me.AC_ACCOUNTLEDGER_GOLD.Caption = "Gold Acc Ledger"
        Me.AC_ACCOUNTLEDGER_GOLD.Glyph = CType(resources.GetObject("AC_ACCOUNTLEDGER_GOLD.Glyph"), System.Drawing.Image)
        Me.AC_ACCOUNTLEDGER_GOLD.Id = 528
        Me.AC_ACCOUNTLEDGER_GOLD.Name = "AC_ACCOUNTLEDGER_GOLD"
        '
        'AC_ACCOUNTLEDGER_SILVER
        '
        Me.AC_ACCOUNTLEDGER_SILVER.Caption = "Silver Acc Ledger"
        Me.AC_ACCOUNTLEDGER_SILVER.Glyph = CType(resources.GetObject("AC_ACCOUNTLEDGER_SILVER.Glyph"), System.Drawing.Image)
        Me.AC_ACCOUNTLEDGER_SILVER.Id = 529
        Me.AC_ACCOUNTLEDGER_SILVER.Name = "AC_ACCOUNTLEDGER_SILVER"
        '
        'AC_GROUP_LEDGER
        '
        Me.AC_GROUP_LEDGER.Caption = "Group Ledger"
        Me.AC_GROUP_LEDGER.Id = 413
        Me.AC_GROUP_LEDGER.ImageUri.Uri = "EditDataSource"
        Me.AC_GROUP_LEDGER.Name = "AC_GROUP_LEDGER"
        Me.AC_GROUP_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ENTRY_SUMMARY
        '
        Me.AC_ENTRY_SUMMARY.Caption = "Entry Summary"
        Me.AC_ENTRY_SUMMARY.Id = 414
        Me.AC_ENTRY_SUMMARY.ImageUri.Uri = "Copy"
        Me.AC_ENTRY_SUMMARY.Name = "AC_ENTRY_SUMMARY"
        Me.AC_ENTRY_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ENTRY_DETAILED
        '
        Me.AC_ENTRY_DETAILED.Caption = "Entry Detailed"
        Me.AC_ENTRY_DETAILED.Id = 415
        Me.AC_ENTRY_DETAILED.ImageUri.Uri = "SendBehindText"
        Me.AC_ENTRY_DETAILED.Name = "AC_ENTRY_DETAILED"
        Me.AC_ENTRY_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_OPENING_STOCK
        '
        Me.PR_OPENING_STOCK.Caption = "Opening Stock"
        Me.PR_OPENING_STOCK.Id = 416
        Me.PR_OPENING_STOCK.ImageUri.Uri = "Customization"
        Me.PR_OPENING_STOCK.Name = "PR_OPENING_STOCK"
        Me.PR_OPENING_STOCK.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'PR_CLOSING_STOCKVALUE
        '
        Me.PR_CLOSING_STOCKVALUE.Caption = "Closing TagValue"
        Me.PR_CLOSING_STOCKVALUE.Id = 417
        Me.PR_CLOSING_STOCKVALUE.ImageUri.Uri = "CustomizeGrid"
        Me.PR_CLOSING_STOCKVALUE.Name = "PR_CLOSING_STOCKVALUE"
        Me.PR_CLOSING_STOCKVALUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "Opening Balance"
        Me.BarButtonItem31.Id = 418
        Me.BarButtonItem31.ImageUri.Uri = "New"
        Me.BarButtonItem31.Name = "BarButtonItem31"
        Me.BarButtonItem31.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ACCOUNTSUMMARY
        '
        Me.AC_ACCOUNTSUMMARY.Caption = "Account Summary"
        Me.AC_ACCOUNTSUMMARY.Id = 419
        Me.AC_ACCOUNTSUMMARY.ImageUri.Uri = "Paste"
        Me.AC_ACCOUNTSUMMARY.Name = "AC_ACCOUNTSUMMARY"
        Me.AC_ACCOUNTSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_Closingbalance
        '
        Me.AC_Closingbalance.Caption = "Closing Balance"
        Me.AC_Closingbalance.Id = 420
        Me.AC_Closingbalance.ImageUri.Uri = "SendBehindText"
        Me.AC_Closingbalance.Name = "AC_Closingbalance"
        Me.AC_Closingbalance.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_SILVERSUMMARY
        '
        Me.AC_SILVERSUMMARY.Caption = "Silver Ac Summary"
        Me.AC_SILVERSUMMARY.Id = 423
        Me.AC_SILVERSUMMARY.ImageUri.Uri = "BringToFrontOfText"
        Me.AC_SILVERSUMMARY.Name = "AC_SILVERSUMMARY"
        Me.AC_SILVERSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_METTALACSUMMARY
        '
        Me.AC_METTALACSUMMARY.Caption = "M Ac Summary"
        Me.AC_METTALACSUMMARY.Id = 424
        Me.AC_METTALACSUMMARY.ImageUri.Uri = "MoreLayoutOptions"
        Me.AC_METTALACSUMMARY.Name = "AC_METTALACSUMMARY"
        Me.AC_METTALACSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_OPENING_BOOKVALUE
        '
        Me.PR_OPENING_BOOKVALUE.Caption = "Opening BookValue"
        Me.PR_OPENING_BOOKVALUE.Id = 425
        Me.PR_OPENING_BOOKVALUE.ImageUri.Uri = "BringForward"
        Me.PR_OPENING_BOOKVALUE.Name = "PR_OPENING_BOOKVALUE"
        Me.PR_OPENING_BOOKVALUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_TRIAL_BALANCE
        '
        Me.AC_TRIAL_BALANCE.Caption = "Trial Balance"
        Me.AC_TRIAL_BALANCE.Id = 12
        Me.AC_TRIAL_BALANCE.ImageUri.Uri = "BringToFrontOfText"
        Me.AC_TRIAL_BALANCE.Name = "AC_TRIAL_BALANCE"
        Me.AC_TRIAL_BALANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_PROFIT_LOSS
        '
        Me.AC_PROFIT_LOSS.Caption = "Profit Loss"
        Me.AC_PROFIT_LOSS.Id = 13
        Me.AC_PROFIT_LOSS.ImageUri.Uri = "Currency"
        Me.AC_PROFIT_LOSS.Name = "AC_PROFIT_LOSS"
        Me.AC_PROFIT_LOSS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_BALANCE_SHEET
        '
        Me.AC_BALANCE_SHEET.Caption = "Balance sheet"
        Me.AC_BALANCE_SHEET.Id = 14
        Me.AC_BALANCE_SHEET.ImageUri.Uri = "ClearFormatting"
        Me.AC_BALANCE_SHEET.Name = "AC_BALANCE_SHEET"
        Me.AC_BALANCE_SHEET.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_OPENING_BALANCE
        '
        Me.AC_OPENING_BALANCE.Caption = "Opening Balance"
        Me.AC_OPENING_BALANCE.Id = 15
        Me.AC_OPENING_BALANCE.ImageUri.Uri = "Paste"
        Me.AC_OPENING_BALANCE.Name = "AC_OPENING_BALANCE"
        '
        'SI_TAX_REPORT
        '
        Me.SI_TAX_REPORT.Caption = "Tax_Report"
        Me.SI_TAX_REPORT.Glyph = CType(resources.GetObject("SI_TAX_REPORT.Glyph"), System.Drawing.Image)
        Me.SI_TAX_REPORT.Id = 16
        Me.SI_TAX_REPORT.Name = "SI_TAX_REPORT"
        Me.SI_TAX_REPORT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'AC_CUSTOMER_DETAILS
        '
        Me.AC_CUSTOMER_DETAILS.Caption = "Customer Details"
        Me.AC_CUSTOMER_DETAILS.Glyph = CType(resources.GetObject("AC_CUSTOMER_DETAILS.Glyph"), System.Drawing.Image)
        Me.AC_CUSTOMER_DETAILS.Id = 22
        Me.AC_CUSTOMER_DETAILS.Name = "AC_CUSTOMER_DETAILS"
        '
        'AC_SUPPLIER_DETAILS
        '
        Me.AC_SUPPLIER_DETAILS.Caption = "Supplier Details"
        Me.AC_SUPPLIER_DETAILS.Glyph = CType(resources.GetObject("AC_SUPPLIER_DETAILS.Glyph"), System.Drawing.Image)
        Me.AC_SUPPLIER_DETAILS.Id = 23
        Me.AC_SUPPLIER_DETAILS.Name = "AC_SUPPLIER_DETAILS"
        '
        'AC_GENERAL_ACCOUNTS
        '
        Me.AC_GENERAL_ACCOUNTS.Caption = "General_Accounts"
        Me.AC_GENERAL_ACCOUNTS.Glyph = CType(resources.GetObject("AC_GENERAL_ACCOUNTS.Glyph"), System.Drawing.Image)
        Me.AC_GENERAL_ACCOUNTS.Id = 24
        Me.AC_GENERAL_ACCOUNTS.Name = "AC_GENERAL_ACCOUNTS"
        '
        'AC_JOURNAL_BOOK
        '
        Me.AC_JOURNAL_BOOK.Caption = "Journal Book"
        Me.AC_JOURNAL_BOOK.Glyph = CType(resources.GetObject("AC_JOURNAL_BOOK.Glyph"), System.Drawing.Image)
        Me.AC_JOURNAL_BOOK.Id = 25
        Me.AC_JOURNAL_BOOK.Name = "AC_JOURNAL_BOOK"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 26
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Sales Estimate"
        Me.BarButtonItem3.Glyph = CType(resources.GetObject("BarButtonItem3.Glyph"), System.Drawing.Image)
        Me.BarButtonItem3.Id = 27
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PR_PHYSICAL_STOCK
        '
        Me.PR_PHYSICAL_STOCK.Caption = "Physical Stock"
        Me.PR_PHYSICAL_STOCK.Glyph = CType(resources.GetObject("PR_PHYSICAL_STOCK.Glyph"), System.Drawing.Image)
        Me.PR_PHYSICAL_STOCK.Id = 28
        Me.PR_PHYSICAL_STOCK.Name = "PR_PHYSICAL_STOCK"
        Me.PR_PHYSICAL_STOCK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PR_PHYSICALSTOCK_INFO
        '
        Me.PR_PHYSICALSTOCK_INFO.AllowDrawArrow = False
        Me.PR_PHYSICALSTOCK_INFO.Caption = "Physicalstock_info"
        Me.PR_PHYSICALSTOCK_INFO.Glyph = CType(resources.GetObject("PR_PHYSICALSTOCK_INFO.Glyph"), System.Drawing.Image)
        Me.PR_PHYSICALSTOCK_INFO.Id = 29
        Me.PR_PHYSICALSTOCK_INFO.Name = "PR_PHYSICALSTOCK_INFO"
        '
        'SI_CUSTOMER_ORDER
        '
        Me.SI_CUSTOMER_ORDER.Caption = "Customer_Order"
        Me.SI_CUSTOMER_ORDER.Glyph = CType(resources.GetObject("SI_CUSTOMER_ORDER.Glyph"), System.Drawing.Image)
        Me.SI_CUSTOMER_ORDER.Id = 30
        Me.SI_CUSTOMER_ORDER.Name = "SI_CUSTOMER_ORDER"
        Me.SI_CUSTOMER_ORDER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'CH_CHITSCHEME
        '
        Me.CH_CHITSCHEME.Caption = "Chit Scheme"
        Me.CH_CHITSCHEME.Glyph = CType(resources.GetObject("CH_CHITSCHEME.Glyph"), System.Drawing.Image)
        Me.CH_CHITSCHEME.Id = 31
        Me.CH_CHITSCHEME.Name = "CH_CHITSCHEME"
        Me.CH_CHITSCHEME.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'CH_CHITMEMBER
        '
        Me.CH_CHITMEMBER.Caption = "Chit Members"
        Me.CH_CHITMEMBER.Glyph = CType(resources.GetObject("CH_CHITMEMBER.Glyph"), System.Drawing.Image)
        Me.CH_CHITMEMBER.Id = 32
        Me.CH_CHITMEMBER.Name = "CH_CHITMEMBER"
        Me.CH_CHITMEMBER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'CH_CHITRECEIPT
        '
        Me.CH_CHITRECEIPT.Caption = "Chit Receipt"
        Me.CH_CHITRECEIPT.Glyph = CType(resources.GetObject("CH_CHITRECEIPT.Glyph"), System.Drawing.Image)
        Me.CH_CHITRECEIPT.Id = 33
        Me.CH_CHITRECEIPT.Name = "CH_CHITRECEIPT"
        Me.CH_CHITRECEIPT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'CH_CHITPAYMENT
        '
        Me.CH_CHITPAYMENT.Caption = "Chit Payment"
        Me.CH_CHITPAYMENT.Glyph = CType(resources.GetObject("CH_CHITPAYMENT.Glyph"), System.Drawing.Image)
        Me.CH_CHITPAYMENT.Id = 34
        Me.CH_CHITPAYMENT.Name = "CH_CHITPAYMENT"
        Me.CH_CHITPAYMENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SI_SALESRETURN_INVOICE
        '
        Me.SI_SALESRETURN_INVOICE.Caption = "Salesreturn Invoice"
        Me.SI_SALESRETURN_INVOICE.Glyph = CType(resources.GetObject("SI_SALESRETURN_INVOICE.Glyph"), System.Drawing.Image)
        Me.SI_SALESRETURN_INVOICE.Id = 35
        Me.SI_SALESRETURN_INVOICE.Name = "SI_SALESRETURN_INVOICE"
        Me.SI_SALESRETURN_INVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'AC_Ornament_Stock_Accounts
        '
        Me.AC_Ornament_Stock_Accounts.Caption = "Ledger Accounts"
        Me.AC_Ornament_Stock_Accounts.Glyph = CType(resources.GetObject("AC_Ornament_Stock_Accounts.Glyph"), System.Drawing.Image)
        Me.AC_Ornament_Stock_Accounts.Id = 36
        Me.AC_Ornament_Stock_Accounts.Name = "AC_Ornament_Stock_Accounts"
        Me.AC_Ornament_Stock_Accounts.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SI_DAILY_REPORT
        '
        Me.SI_DAILY_REPORT.Caption = "Daily Report"
        Me.SI_DAILY_REPORT.Glyph = CType(resources.GetObject("SI_DAILY_REPORT.Glyph"), System.Drawing.Image)
        Me.SI_DAILY_REPORT.Id = 37
        Me.SI_DAILY_REPORT.Name = "SI_DAILY_REPORT"
        Me.SI_DAILY_REPORT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'AC_SHORTACSUMMARY
        '
        Me.AC_SHORTACSUMMARY.Caption = "Short Ac Summary"
        Me.AC_SHORTACSUMMARY.Glyph = CType(resources.GetObject("AC_SHORTACSUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_SHORTACSUMMARY.Id = 426
        Me.AC_SHORTACSUMMARY.Name = "AC_SHORTACSUMMARY"
        '
        'AC_CASHSUMMARY
        '
        Me.AC_CASHSUMMARY.Caption = "Cash Ac Summary"
        Me.AC_CASHSUMMARY.Glyph = CType(resources.GetObject("AC_CASHSUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_CASHSUMMARY.Id = 427
        Me.AC_CASHSUMMARY.Name = "AC_CASHSUMMARY"
        Me.AC_CASHSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_MELTGOLDSUMMARY
        '
        Me.AC_MELTGOLDSUMMARY.Caption = "Melt Gold Summary"
        Me.AC_MELTGOLDSUMMARY.Glyph = CType(resources.GetObject("AC_MELTGOLDSUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_MELTGOLDSUMMARY.Id = 428
        Me.AC_MELTGOLDSUMMARY.Name = "AC_MELTGOLDSUMMARY"
        '
        'AC_MELTSILVERSUMMARY
        '
        Me.AC_MELTSILVERSUMMARY.Caption = "Melt Silver Summary"
        Me.AC_MELTSILVERSUMMARY.Glyph = CType(resources.GetObject("AC_MELTSILVERSUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_MELTSILVERSUMMARY.Id = 429
        Me.AC_MELTSILVERSUMMARY.Name = "AC_MELTSILVERSUMMARY"
        '
        'AC_OTHERINCEXPSUMMARY
        '
        Me.AC_OTHERINCEXPSUMMARY.Caption = "Other Inc/Exp Summary"
        Me.AC_OTHERINCEXPSUMMARY.Glyph = CType(resources.GetObject("AC_OTHERINCEXPSUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_OTHERINCEXPSUMMARY.Id = 430
        Me.AC_OTHERINCEXPSUMMARY.Name = "AC_OTHERINCEXPSUMMARY"
        '
        'AC_OTHERINCSUMMARY
        '
        Me.AC_OTHERINCSUMMARY.Caption = "Other Inc Summary"
        Me.AC_OTHERINCSUMMARY.Glyph = CType(resources.GetObject("AC_OTHERINCSUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_OTHERINCSUMMARY.Id = 431
        Me.AC_OTHERINCSUMMARY.Name = "AC_OTHERINCSUMMARY"
        '
        'PR_STOCK_INFO
        '
        Me.PR_STOCK_INFO.Caption = "Stock Abstract"
        Me.PR_STOCK_INFO.Glyph = CType(resources.GetObject("PR_STOCK_INFO.Glyph"), System.Drawing.Image)
        Me.PR_STOCK_INFO.Id = 432
        Me.PR_STOCK_INFO.Name = "PR_STOCK_INFO"
        '
        'CH_CHITLEDGER
        '
        Me.CH_CHITLEDGER.Caption = "Chit_Ledger"
        Me.CH_CHITLEDGER.Glyph = CType(resources.GetObject("CH_CHITLEDGER.Glyph"), System.Drawing.Image)
        Me.CH_CHITLEDGER.Id = 433
        Me.CH_CHITLEDGER.Name = "CH_CHITLEDGER"
        '
        'CH_CHITSUMMARY
        '
        Me.CH_CHITSUMMARY.Caption = "Chit_Summary"
        Me.CH_CHITSUMMARY.Glyph = CType(resources.GetObject("CH_CHITSUMMARY.Glyph"), System.Drawing.Image)
        Me.CH_CHITSUMMARY.Id = 434
        Me.CH_CHITSUMMARY.Name = "CH_CHITSUMMARY"
        '
        'CH_CHITRECEIPTS
        '
        Me.CH_CHITRECEIPTS.Caption = "Chit_Receipts"
        Me.CH_CHITRECEIPTS.Glyph = CType(resources.GetObject("CH_CHITRECEIPTS.Glyph"), System.Drawing.Image)
        Me.CH_CHITRECEIPTS.Id = 435
        Me.CH_CHITRECEIPTS.Name = "CH_CHITRECEIPTS"
        '
        'CH_CHITPAYMENTS
        '
        Me.CH_CHITPAYMENTS.Caption = "Chit_Payment"
        Me.CH_CHITPAYMENTS.Glyph = CType(resources.GetObject("CH_CHITPAYMENTS.Glyph"), System.Drawing.Image)
        Me.CH_CHITPAYMENTS.Id = 436
        Me.CH_CHITPAYMENTS.Name = "CH_CHITPAYMENTS"
        '
        'CH_CHITDETAILS
        '
        Me.CH_CHITDETAILS.Caption = "Chit_Details"
        Me.CH_CHITDETAILS.Glyph = CType(resources.GetObject("CH_CHITDETAILS.Glyph"), System.Drawing.Image)
        Me.CH_CHITDETAILS.Id = 437
        Me.CH_CHITDETAILS.Name = "CH_CHITDETAILS"
        '
        'CH_CHITPAYABLE
        '
        Me.CH_CHITPAYABLE.Caption = "Chit_Payable"
        Me.CH_CHITPAYABLE.Glyph = CType(resources.GetObject("CH_CHITPAYABLE.Glyph"), System.Drawing.Image)
        Me.CH_CHITPAYABLE.Id = 438
        Me.CH_CHITPAYABLE.Name = "CH_CHITPAYABLE"
        '
        'CH_CHITSCHEMES
        '
        Me.CH_CHITSCHEMES.Caption = "Chit Schemes"
        Me.CH_CHITSCHEMES.Glyph = CType(resources.GetObject("CH_CHITSCHEMES.Glyph"), System.Drawing.Image)
        Me.CH_CHITSCHEMES.Id = 439
        Me.CH_CHITSCHEMES.Name = "CH_CHITSCHEMES"
        '
        'CH_CHITMEMBERS
        '
        Me.CH_CHITMEMBERS.Caption = "Chit Members"
        Me.CH_CHITMEMBERS.Glyph = CType(resources.GetObject("CH_CHITMEMBERS.Glyph"), System.Drawing.Image)
        Me.CH_CHITMEMBERS.Id = 440
        Me.CH_CHITMEMBERS.Name = "CH_CHITMEMBERS"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "C"
        Me.BarButtonItem18.Id = 441
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Silver Stock(Size)"
        Me.BarButtonItem19.Id = 442
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'PR_STOCK_LEDGER
        '
        Me.PR_STOCK_LEDGER.Caption = "Stock Ledger"
        Me.PR_STOCK_LEDGER.Glyph = CType(resources.GetObject("PR_STOCK_LEDGER.Glyph"), System.Drawing.Image)
        Me.PR_STOCK_LEDGER.Id = 443
        Me.PR_STOCK_LEDGER.Name = "PR_STOCK_LEDGER"
        '
        'PR_STOCK_ANALYSIS
        '
        Me.PR_STOCK_ANALYSIS.Caption = "Stock Analysis"
        Me.PR_STOCK_ANALYSIS.Glyph = CType(resources.GetObject("PR_STOCK_ANALYSIS.Glyph"), System.Drawing.Image)
        Me.PR_STOCK_ANALYSIS.Id = 444
        Me.PR_STOCK_ANALYSIS.Name = "PR_STOCK_ANALYSIS"
        '
        'SI_SALES_ESTIMATE
        '
        Me.SI_SALES_ESTIMATE.Caption = "Sales Estimate"
        Me.SI_SALES_ESTIMATE.Glyph = CType(resources.GetObject("SI_SALES_ESTIMATE.Glyph"), System.Drawing.Image)
        Me.SI_SALES_ESTIMATE.Id = 445
        Me.SI_SALES_ESTIMATE.Name = "SI_SALES_ESTIMATE"
        Me.SI_SALES_ESTIMATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PB_PAWNPAYMENT
        '
        Me.PB_PAWNPAYMENT.Caption = "Pawn Payment"
        Me.PB_PAWNPAYMENT.Glyph = CType(resources.GetObject("PB_PAWNPAYMENT.Glyph"), System.Drawing.Image)
        Me.PB_PAWNPAYMENT.Id = 446
        Me.PB_PAWNPAYMENT.Name = "PB_PAWNPAYMENT"
        Me.PB_PAWNPAYMENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PB_PAWNRECEIPT
        '
        Me.PB_PAWNRECEIPT.Caption = "Pawn Receipt"
        Me.PB_PAWNRECEIPT.Glyph = CType(resources.GetObject("PB_PAWNRECEIPT.Glyph"), System.Drawing.Image)
        Me.PB_PAWNRECEIPT.Id = 447
        Me.PB_PAWNRECEIPT.Name = "PB_PAWNRECEIPT"
        Me.PB_PAWNRECEIPT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PB_LOANSUMMARY
        '
        Me.PB_LOANSUMMARY.Caption = "Loan Summary"
        Me.PB_LOANSUMMARY.Glyph = CType(resources.GetObject("PB_LOANSUMMARY.Glyph"), System.Drawing.Image)
        Me.PB_LOANSUMMARY.Id = 448
        Me.PB_LOANSUMMARY.Name = "PB_LOANSUMMARY"
        '
        'PB_LOANEXPIRED
        '
        Me.PB_LOANEXPIRED.Caption = "Loan Expired"
        Me.PB_LOANEXPIRED.Glyph = CType(resources.GetObject("PB_LOANEXPIRED.Glyph"), System.Drawing.Image)
        Me.PB_LOANEXPIRED.Id = 449
        Me.PB_LOANEXPIRED.Name = "PB_LOANEXPIRED"
        '
        'PB_LOANCLOSED
        '
        Me.PB_LOANCLOSED.Caption = "Loan Closed"
        Me.PB_LOANCLOSED.Glyph = CType(resources.GetObject("PB_LOANCLOSED.Glyph"), System.Drawing.Image)
        Me.PB_LOANCLOSED.Id = 450
        Me.PB_LOANCLOSED.Name = "PB_LOANCLOSED"
        '
        'PB_LOANMASTER
        '
        Me.PB_LOANMASTER.Caption = "Loan Master"
        Me.PB_LOANMASTER.Glyph = CType(resources.GetObject("PB_LOANMASTER.Glyph"), System.Drawing.Image)
        Me.PB_LOANMASTER.Id = 451
        Me.PB_LOANMASTER.Name = "PB_LOANMASTER"
        Me.PB_LOANMASTER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Id = 452
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'PR_LOT_ENTRY
        '
        Me.PR_LOT_ENTRY.Caption = "Lot " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entry"
        Me.PR_LOT_ENTRY.Glyph = CType(resources.GetObject("PR_LOT_ENTRY.Glyph"), System.Drawing.Image)
        Me.PR_LOT_ENTRY.Id = 453
        Me.PR_LOT_ENTRY.Name = "PR_LOT_ENTRY"
        Me.PR_LOT_ENTRY.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'PR_TAG_ENTRY
        '
        Me.PR_TAG_ENTRY.Caption = "Tag " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entry"
        Me.PR_TAG_ENTRY.Glyph = CType(resources.GetObject("PR_TAG_ENTRY.Glyph"), System.Drawing.Image)
        Me.PR_TAG_ENTRY.Id = 454
        Me.PR_TAG_ENTRY.Name = "PR_TAG_ENTRY"
        Me.PR_TAG_ENTRY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PR_STOCK_TALLY
        '
        Me.PR_STOCK_TALLY.Caption = "Stock Tally"
        Me.PR_STOCK_TALLY.Glyph = CType(resources.GetObject("PR_STOCK_TALLY.Glyph"), System.Drawing.Image)
        Me.PR_STOCK_TALLY.Id = 455
        Me.PR_STOCK_TALLY.Name = "PR_STOCK_TALLY"
        Me.PR_STOCK_TALLY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PR_LOCATION_UPDATE
        '
        Me.PR_LOCATION_UPDATE.Caption = "Location Update"
        Me.PR_LOCATION_UPDATE.Glyph = CType(resources.GetObject("PR_LOCATION_UPDATE.Glyph"), System.Drawing.Image)
        Me.PR_LOCATION_UPDATE.Id = 487
        Me.PR_LOCATION_UPDATE.Name = "PR_LOCATION_UPDATE"
        Me.PR_LOCATION_UPDATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PI_PURCHASE_ESTIMATE
        '
        Me.PI_PURCHASE_ESTIMATE.Caption = "Purchase " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Estimate"
        Me.PI_PURCHASE_ESTIMATE.Glyph = CType(resources.GetObject("PI_PURCHASE_ESTIMATE.Glyph"), System.Drawing.Image)
        Me.PI_PURCHASE_ESTIMATE.Id = 456
        Me.PI_PURCHASE_ESTIMATE.Name = "PI_PURCHASE_ESTIMATE"
        Me.PI_PURCHASE_ESTIMATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PR_BOOKSTOCKSUMMARY
        '
        Me.PR_BOOKSTOCKSUMMARY.Caption = "Book Stock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Summary"
        Me.PR_BOOKSTOCKSUMMARY.Glyph = CType(resources.GetObject("PR_BOOKSTOCKSUMMARY.Glyph"), System.Drawing.Image)
        Me.PR_BOOKSTOCKSUMMARY.Id = 457
        Me.PR_BOOKSTOCKSUMMARY.Name = "PR_BOOKSTOCKSUMMARY"
        '
        'PR_BOOKSTOCK
        '
        Me.PR_BOOKSTOCK.ActAsDropDown = True
        Me.PR_BOOKSTOCK.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PR_BOOKSTOCK.Caption = "Book Stock"
        Me.PR_BOOKSTOCK.DropDownControl = Me.appBookStock
        Me.PR_BOOKSTOCK.Glyph = CType(resources.GetObject("PR_BOOKSTOCK.Glyph"), System.Drawing.Image)
        Me.PR_BOOKSTOCK.Id = 458
        Me.PR_BOOKSTOCK.Name = "PR_BOOKSTOCK"
        '
        'appBookStock
        '
        Me.appBookStock.ItemLinks.Add(Me.PR_BOOK_STOCK)
        Me.appBookStock.ItemLinks.Add(Me.PR_BOOKSTOCKLEDGER)
        Me.appBookStock.ItemLinks.Add(Me.PR_BOOKSTOCKSUMMARY)
        Me.appBookStock.Name = "appBookStock"
        Me.appBookStock.Ribbon = Me.ribbonControl
        '
        'PR_BOOK_STOCK
        '
        Me.PR_BOOK_STOCK.Caption = "Book Stock"
        Me.PR_BOOK_STOCK.Glyph = CType(resources.GetObject("PR_BOOK_STOCK.Glyph"), System.Drawing.Image)
        Me.PR_BOOK_STOCK.Id = 542
        Me.PR_BOOK_STOCK.Name = "PR_BOOK_STOCK"
        '
        'PR_BOOKSTOCKLEDGER
        '
        Me.PR_BOOKSTOCKLEDGER.Caption = "Book Stock " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ledger"
        Me.PR_BOOKSTOCKLEDGER.Glyph = CType(resources.GetObject("PR_BOOKSTOCKLEDGER.Glyph"), System.Drawing.Image)
        Me.PR_BOOKSTOCKLEDGER.Id = 472
        Me.PR_BOOKSTOCKLEDGER.Name = "PR_BOOKSTOCKLEDGER"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem9.Id = 459
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'PR_LOTPENDING
        '
        Me.PR_LOTPENDING.Caption = "Lot Pending"
        Me.PR_LOTPENDING.Glyph = CType(resources.GetObject("PR_LOTPENDING.Glyph"), System.Drawing.Image)
        Me.PR_LOTPENDING.Id = 460
        Me.PR_LOTPENDING.Name = "PR_LOTPENDING"
        '
        'PR_LOTDETAILED
        '
        Me.PR_LOTDETAILED.Caption = "Lot Detailed"
        Me.PR_LOTDETAILED.Glyph = CType(resources.GetObject("PR_LOTDETAILED.Glyph"), System.Drawing.Image)
        Me.PR_LOTDETAILED.Id = 461
        Me.PR_LOTDETAILED.Name = "PR_LOTDETAILED"
        '
        'PR_LOTSUMMARY
        '
        Me.PR_LOTSUMMARY.Caption = "Lot Summary"
        Me.PR_LOTSUMMARY.Glyph = CType(resources.GetObject("PR_LOTSUMMARY.Glyph"), System.Drawing.Image)
        Me.PR_LOTSUMMARY.Id = 462
        Me.PR_LOTSUMMARY.Name = "PR_LOTSUMMARY"
        '
        'PR_TAGPENDING
        '
        Me.PR_TAGPENDING.Caption = "Tag Pending"
        Me.PR_TAGPENDING.Glyph = CType(resources.GetObject("PR_TAGPENDING.Glyph"), System.Drawing.Image)
        Me.PR_TAGPENDING.Id = 463
        Me.PR_TAGPENDING.Name = "PR_TAGPENDING"
        '
        'PR_TAGDETAILED
        '
        Me.PR_TAGDETAILED.Caption = "Tag Detailed"
        Me.PR_TAGDETAILED.Glyph = CType(resources.GetObject("PR_TAGDETAILED.Glyph"), System.Drawing.Image)
        Me.PR_TAGDETAILED.Id = 464
        Me.PR_TAGDETAILED.Name = "PR_TAGDETAILED"
        '
        'PR_TAGSUMMARY
        '
        Me.PR_TAGSUMMARY.Caption = "Tag Summary"
        Me.PR_TAGSUMMARY.Glyph = CType(resources.GetObject("PR_TAGSUMMARY.Glyph"), System.Drawing.Image)
        Me.PR_TAGSUMMARY.Id = 465
        Me.PR_TAGSUMMARY.Name = "PR_TAGSUMMARY"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem10.Id = 466
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'Goldrate
        '
        Me.Goldrate.Caption = "0.00"
        Me.Goldrate.Id = 469
        Me.Goldrate.Name = "Goldrate"
        Me.Goldrate.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Silverrate
        '
        Me.Silverrate.Caption = "0.00"
        Me.Silverrate.Id = 471
        Me.Silverrate.Name = "Silverrate"
        Me.Silverrate.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'PR_CLOSING_BOOKVALUE
        '
        Me.PR_CLOSING_BOOKVALUE.Caption = "Closing BookValue"
        Me.PR_CLOSING_BOOKVALUE.Glyph = CType(resources.GetObject("PR_CLOSING_BOOKVALUE.Glyph"), System.Drawing.Image)
        Me.PR_CLOSING_BOOKVALUE.Id = 473
        Me.PR_CLOSING_BOOKVALUE.Name = "PR_CLOSING_BOOKVALUE"
        '
        'PL_EMPLOYEEACCONT
        '
        Me.PL_EMPLOYEEACCONT.Caption = "Employee" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Account"
        Me.PL_EMPLOYEEACCONT.Glyph = CType(resources.GetObject("PL_EMPLOYEEACCONT.Glyph"), System.Drawing.Image)
        Me.PL_EMPLOYEEACCONT.Id = 474
        Me.PL_EMPLOYEEACCONT.Name = "PL_EMPLOYEEACCONT"
        Me.PL_EMPLOYEEACCONT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PL_EMPLOYEEATTENDANCE
        '
        Me.PL_EMPLOYEEATTENDANCE.Caption = "Attendance"
        Me.PL_EMPLOYEEATTENDANCE.Glyph = CType(resources.GetObject("PL_EMPLOYEEATTENDANCE.Glyph"), System.Drawing.Image)
        Me.PL_EMPLOYEEATTENDANCE.Id = 475
        Me.PL_EMPLOYEEATTENDANCE.Name = "PL_EMPLOYEEATTENDANCE"
        Me.PL_EMPLOYEEATTENDANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'Barbutton
        '
        Me.Barbutton.Caption = "Increment"
        Me.Barbutton.Glyph = CType(resources.GetObject("Barbutton.Glyph"), System.Drawing.Image)
        Me.Barbutton.Id = 476
        Me.Barbutton.Name = "Barbutton"
        Me.Barbutton.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PL_HOLIDAYS
        '
        Me.PL_HOLIDAYS.Caption = "Holidays"
        Me.PL_HOLIDAYS.Glyph = CType(resources.GetObject("PL_HOLIDAYS.Glyph"), System.Drawing.Image)
        Me.PL_HOLIDAYS.Id = 477
        Me.PL_HOLIDAYS.Name = "PL_HOLIDAYS"
        Me.PL_HOLIDAYS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PL_SALARYSTATEMENT
        '
        Me.PL_SALARYSTATEMENT.Caption = "Salary Statment"
        Me.PL_SALARYSTATEMENT.Glyph = CType(resources.GetObject("PL_SALARYSTATEMENT.Glyph"), System.Drawing.Image)
        Me.PL_SALARYSTATEMENT.Id = 478
        Me.PL_SALARYSTATEMENT.Name = "PL_SALARYSTATEMENT"
        '
        'PL_DAILYATTENDANCE
        '
        Me.PL_DAILYATTENDANCE.Caption = "Daily Attendance"
        Me.PL_DAILYATTENDANCE.Glyph = CType(resources.GetObject("PL_DAILYATTENDANCE.Glyph"), System.Drawing.Image)
        Me.PL_DAILYATTENDANCE.Id = 479
        Me.PL_DAILYATTENDANCE.Name = "PL_DAILYATTENDANCE"
        '
        'PL_EMPLOYEELEDGER
        '
        Me.PL_EMPLOYEELEDGER.Caption = "Employee Ledger"
        Me.PL_EMPLOYEELEDGER.Glyph = CType(resources.GetObject("PL_EMPLOYEELEDGER.Glyph"), System.Drawing.Image)
        Me.PL_EMPLOYEELEDGER.Id = 480
        Me.PL_EMPLOYEELEDGER.Name = "PL_EMPLOYEELEDGER"
        '
        'SI_Sales_Tally_Report
        '
        Me.SI_Sales_Tally_Report.Caption = "Sales Tally Report"
        Me.SI_Sales_Tally_Report.Id = 482
        Me.SI_Sales_Tally_Report.ImageUri.Uri = "BringForward"
        Me.SI_Sales_Tally_Report.Name = "SI_Sales_Tally_Report"
        Me.SI_Sales_Tally_Report.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_STOCKADJUST
        '
        Me.PR_STOCKADJUST.Caption = "Stock Adjust"
        Me.PR_STOCKADJUST.Glyph = CType(resources.GetObject("PR_STOCKADJUST.Glyph"), System.Drawing.Image)
        Me.PR_STOCKADJUST.Id = 483
        Me.PR_STOCKADJUST.Name = "PR_STOCKADJUST"
        Me.PR_STOCKADJUST.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem11.Id = 484
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem13.Id = 485
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'PR_Stock_DayBook
        '
        Me.PR_Stock_DayBook.Caption = "Stock_DayBook"
        Me.PR_Stock_DayBook.Glyph = CType(resources.GetObject("PR_Stock_DayBook.Glyph"), System.Drawing.Image)
        Me.PR_Stock_DayBook.Id = 486
        Me.PR_Stock_DayBook.Name = "PR_Stock_DayBook"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem14.Id = 490
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'AC_CONSOLIDATE_SUMMARY
        '
        Me.AC_CONSOLIDATE_SUMMARY.Caption = "Consolidate Summary"
        Me.AC_CONSOLIDATE_SUMMARY.Id = 491
        Me.AC_CONSOLIDATE_SUMMARY.ImageUri.Uri = "Summary"
        Me.AC_CONSOLIDATE_SUMMARY.Name = "AC_CONSOLIDATE_SUMMARY"
        Me.AC_CONSOLIDATE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'CH_CHITNETRECEIPT
        '
        Me.CH_CHITNETRECEIPT.Caption = "Chit_Netreceipt"
        Me.CH_CHITNETRECEIPT.Glyph = CType(resources.GetObject("CH_CHITNETRECEIPT.Glyph"), System.Drawing.Image)
        Me.CH_CHITNETRECEIPT.Id = 492
        Me.CH_CHITNETRECEIPT.Name = "CH_CHITNETRECEIPT"
        Me.CH_CHITNETRECEIPT.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PB_LOANNETRECEIPT
        '
        Me.PB_LOANNETRECEIPT.Caption = "Loan_Netreceipt"
        Me.PB_LOANNETRECEIPT.Glyph = CType(resources.GetObject("PB_LOANNETRECEIPT.Glyph"), System.Drawing.Image)
        Me.PB_LOANNETRECEIPT.Id = 493
        Me.PB_LOANNETRECEIPT.LargeGlyph = CType(resources.GetObject("PB_LOANNETRECEIPT.LargeGlyph"), System.Drawing.Image)
        Me.PB_LOANNETRECEIPT.Name = "PB_LOANNETRECEIPT"
        Me.PB_LOANNETRECEIPT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.PB_LOANNETRECEIPT.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PB_LOANDETAILS
        '
        Me.PB_LOANDETAILS.Caption = "Loan Details"
        Me.PB_LOANDETAILS.Glyph = CType(resources.GetObject("PB_LOANDETAILS.Glyph"), System.Drawing.Image)
        Me.PB_LOANDETAILS.Id = 494
        Me.PB_LOANDETAILS.LargeGlyph = CType(resources.GetObject("PB_LOANDETAILS.LargeGlyph"), System.Drawing.Image)
        Me.PB_LOANDETAILS.Name = "PB_LOANDETAILS"
        Me.PB_LOANDETAILS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PB_PAWNLEDGER
        '
        Me.PB_PAWNLEDGER.Caption = "Loan Ledger"
        Me.PB_PAWNLEDGER.Glyph = CType(resources.GetObject("PB_PAWNLEDGER.Glyph"), System.Drawing.Image)
        Me.PB_PAWNLEDGER.Id = 495
        Me.PB_PAWNLEDGER.Name = "PB_PAWNLEDGER"
        '
        'PB_Loanpayment
        '
        Me.PB_Loanpayment.Caption = "Loanpayment"
        Me.PB_Loanpayment.Glyph = CType(resources.GetObject("PB_Loanpayment.Glyph"), System.Drawing.Image)
        Me.PB_Loanpayment.Id = 496
        Me.PB_Loanpayment.Name = "PB_Loanpayment"
        '
        'PB_LOANRECEIPT
        '
        Me.PB_LOANRECEIPT.Caption = "Loan Receipt"
        Me.PB_LOANRECEIPT.Glyph = CType(resources.GetObject("PB_LOANRECEIPT.Glyph"), System.Drawing.Image)
        Me.PB_LOANRECEIPT.Id = 497
        Me.PB_LOANRECEIPT.Name = "PB_LOANRECEIPT"
        '
        'PR_STOCK_PRODUCT_INFO
        '
        Me.PR_STOCK_PRODUCT_INFO.Caption = "Stock Product Info"
        Me.PR_STOCK_PRODUCT_INFO.Glyph = CType(resources.GetObject("PR_STOCK_PRODUCT_INFO.Glyph"), System.Drawing.Image)
        Me.PR_STOCK_PRODUCT_INFO.Id = 498
        Me.PR_STOCK_PRODUCT_INFO.Name = "PR_STOCK_PRODUCT_INFO"
        '
        'PB_LOANFINALSUMMARY
        '
        Me.PB_LOANFINALSUMMARY.Caption = "Loan Finalsummary"
        Me.PB_LOANFINALSUMMARY.Glyph = CType(resources.GetObject("PB_LOANFINALSUMMARY.Glyph"), System.Drawing.Image)
        Me.PB_LOANFINALSUMMARY.Id = 504
        Me.PB_LOANFINALSUMMARY.Name = "PB_LOANFINALSUMMARY"
        '
        'SI_SALES_PROFITSUMMARY
        '
        Me.SI_SALES_PROFITSUMMARY.Caption = "Sales_ProfitSummary"
        Me.SI_SALES_PROFITSUMMARY.Glyph = CType(resources.GetObject("SI_SALES_PROFITSUMMARY.Glyph"), System.Drawing.Image)
        Me.SI_SALES_PROFITSUMMARY.Id = 505
        Me.SI_SALES_PROFITSUMMARY.Name = "SI_SALES_PROFITSUMMARY"
        Me.SI_SALES_PROFITSUMMARY.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'SI_SALES_PROFITDETAILED
        '
        Me.SI_SALES_PROFITDETAILED.Caption = "Sales_ProfitDetailed"
        Me.SI_SALES_PROFITDETAILED.Glyph = CType(resources.GetObject("SI_SALES_PROFITDETAILED.Glyph"), System.Drawing.Image)
        Me.SI_SALES_PROFITDETAILED.Id = 506
        Me.SI_SALES_PROFITDETAILED.Name = "SI_SALES_PROFITDETAILED"
        '
        'CH_CHITGIFT
        '
        Me.CH_CHITGIFT.Caption = "Chit Gift"
        Me.CH_CHITGIFT.Glyph = CType(resources.GetObject("CH_CHITGIFT.Glyph"), System.Drawing.Image)
        Me.CH_CHITGIFT.Id = 507
        Me.CH_CHITGIFT.Name = "CH_CHITGIFT"
        Me.CH_CHITGIFT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'AC_OLD_MATERIAL_LEDGER
        '
        Me.AC_OLD_MATERIAL_LEDGER.Caption = "Old_Material_Ledger"
        Me.AC_OLD_MATERIAL_LEDGER.Glyph = CType(resources.GetObject("AC_OLD_MATERIAL_LEDGER.Glyph"), System.Drawing.Image)
        Me.AC_OLD_MATERIAL_LEDGER.Id = 508
        Me.AC_OLD_MATERIAL_LEDGER.Name = "AC_OLD_MATERIAL_LEDGER"
        '
        'AC_PRODUCTPROCESS
        '
        Me.AC_PRODUCTPROCESS.Caption = "MF Product Process"
        Me.AC_PRODUCTPROCESS.Glyph = CType(resources.GetObject("AC_PRODUCTPROCESS.Glyph"), System.Drawing.Image)
        Me.AC_PRODUCTPROCESS.Id = 510
        Me.AC_PRODUCTPROCESS.Name = "AC_PRODUCTPROCESS"
        '
        'AC_PRODUCTRECEIPT
        '
        Me.AC_PRODUCTRECEIPT.Caption = "MF Product Receipt"
        Me.AC_PRODUCTRECEIPT.Id = 511
        Me.AC_PRODUCTRECEIPT.Name = "AC_PRODUCTRECEIPT"
        '
        'CH_CHITGROUPRECEIPTS
        '
        Me.CH_CHITGROUPRECEIPTS.Caption = "Chit_Groupreceipts"
        Me.CH_CHITGROUPRECEIPTS.Glyph = CType(resources.GetObject("CH_CHITGROUPRECEIPTS.Glyph"), System.Drawing.Image)
        Me.CH_CHITGROUPRECEIPTS.Id = 512
        Me.CH_CHITGROUPRECEIPTS.Name = "CH_CHITGROUPRECEIPTS"
        '
        'CH_CHITGIFTDETAILS
        '
        Me.CH_CHITGIFTDETAILS.Caption = "Chit_Giftdetails"
        Me.CH_CHITGIFTDETAILS.Glyph = CType(resources.GetObject("CH_CHITGIFTDETAILS.Glyph"), System.Drawing.Image)
        Me.CH_CHITGIFTDETAILS.Id = 513
        Me.CH_CHITGIFTDETAILS.Name = "CH_CHITGIFTDETAILS"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem15.Id = 514
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'AC_TRANSACTION_SUMMARY
        '
        Me.AC_TRANSACTION_SUMMARY.Caption = "Transaction Summary"
        Me.AC_TRANSACTION_SUMMARY.Glyph = CType(resources.GetObject("AC_TRANSACTION_SUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_TRANSACTION_SUMMARY.Id = 515
        Me.AC_TRANSACTION_SUMMARY.Name = "AC_TRANSACTION_SUMMARY"
        '
        'SI_DAILY_TALLY_REPORT
        '
        Me.SI_DAILY_TALLY_REPORT.Caption = "Daily Tally Report"
        Me.SI_DAILY_TALLY_REPORT.Glyph = CType(resources.GetObject("SI_DAILY_TALLY_REPORT.Glyph"), System.Drawing.Image)
        Me.SI_DAILY_TALLY_REPORT.Id = 516
        Me.SI_DAILY_TALLY_REPORT.Name = "SI_DAILY_TALLY_REPORT"
        Me.SI_DAILY_TALLY_REPORT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SI_SALES_APPROVAL
        '
        Me.SI_SALES_APPROVAL.ActAsDropDown = True
        Me.SI_SALES_APPROVAL.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.SI_SALES_APPROVAL.Caption = "Sales Approval"
        Me.SI_SALES_APPROVAL.DropDownControl = Me.appApproval
        Me.SI_SALES_APPROVAL.Glyph = CType(resources.GetObject("SI_SALES_APPROVAL.Glyph"), System.Drawing.Image)
        Me.SI_SALES_APPROVAL.Id = 517
        Me.SI_SALES_APPROVAL.Name = "SI_SALES_APPROVAL"
        Me.SI_SALES_APPROVAL.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'appApproval
        '
        Me.appApproval.ItemLinks.Add(Me.SI_SALES_APPROVALS)
        Me.appApproval.ItemLinks.Add(Me.SI_SALES_APPROVAL_RETURN)
        Me.appApproval.Name = "appApproval"
        Me.appApproval.Ribbon = Me.ribbonControl
        '
        'SI_SALES_APPROVALS
        '
        Me.SI_SALES_APPROVALS.Caption = "Sales " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Approval"
        Me.SI_SALES_APPROVALS.Glyph = CType(resources.GetObject("SI_SALES_APPROVALS.Glyph"), System.Drawing.Image)
        Me.SI_SALES_APPROVALS.Id = 534
        Me.SI_SALES_APPROVALS.Name = "SI_SALES_APPROVALS"
        Me.SI_SALES_APPROVALS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SI_SALES_APPROVAL_RETURN
        '
        Me.SI_SALES_APPROVAL_RETURN.Caption = "Sales" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Approval Return"
        Me.SI_SALES_APPROVAL_RETURN.Glyph = CType(resources.GetObject("SI_SALES_APPROVAL_RETURN.Glyph"), System.Drawing.Image)
        Me.SI_SALES_APPROVAL_RETURN.Id = 533
        Me.SI_SALES_APPROVAL_RETURN.Name = "SI_SALES_APPROVAL_RETURN"
        Me.SI_SALES_APPROVAL_RETURN.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'SI_APPROVAL_DETAILED
        '
        Me.SI_APPROVAL_DETAILED.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.SI_APPROVAL_DETAILED.Caption = "Approval Info"
        Me.SI_APPROVAL_DETAILED.DropDownControl = Me.appApprovalrep
        Me.SI_APPROVAL_DETAILED.Glyph = CType(resources.GetObject("SI_APPROVAL_DETAILED.Glyph"), System.Drawing.Image)
        Me.SI_APPROVAL_DETAILED.Id = 518
        Me.SI_APPROVAL_DETAILED.Name = "SI_APPROVAL_DETAILED"
        '
        'appApprovalrep
        '
        Me.appApprovalrep.ItemLinks.Add(Me.SI_APPROVAL_PENDING)
        Me.appApprovalrep.ItemLinks.Add(Me.SI_APPROVAL_SUMMARY)
        Me.appApprovalrep.Name = "appApprovalrep"
        Me.appApprovalrep.Ribbon = Me.ribbonControl
        '
        'SI_APPROVAL_PENDING
        '
        Me.SI_APPROVAL_PENDING.Caption = "Approval Pending"
        Me.SI_APPROVAL_PENDING.Glyph = CType(resources.GetObject("SI_APPROVAL_PENDING.Glyph"), System.Drawing.Image)
        Me.SI_APPROVAL_PENDING.Id = 550
        Me.SI_APPROVAL_PENDING.Name = "SI_APPROVAL_PENDING"
        '
        'SI_APPROVAL_SUMMARY
        '
        Me.SI_APPROVAL_SUMMARY.Caption = "Approval Summary"
        Me.SI_APPROVAL_SUMMARY.Glyph = CType(resources.GetObject("SI_APPROVAL_SUMMARY.Glyph"), System.Drawing.Image)
        Me.SI_APPROVAL_SUMMARY.Id = 549
        Me.SI_APPROVAL_SUMMARY.Name = "SI_APPROVAL_SUMMARY"
        '
        'CH_CHITRECEIVABLE
        '
        Me.CH_CHITRECEIVABLE.Caption = "Chit_Receivable"
        Me.CH_CHITRECEIVABLE.Glyph = CType(resources.GetObject("CH_CHITRECEIVABLE.Glyph"), System.Drawing.Image)
        Me.CH_CHITRECEIVABLE.Id = 519
        Me.CH_CHITRECEIVABLE.Name = "CH_CHITRECEIVABLE"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem17.Id = 520
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'CH_CHITFULLPAID
        '
        Me.CH_CHITFULLPAID.Caption = "Chit_Fullpaid"
        Me.CH_CHITFULLPAID.Glyph = CType(resources.GetObject("CH_CHITFULLPAID.Glyph"), System.Drawing.Image)
        Me.CH_CHITFULLPAID.Id = 521
        Me.CH_CHITFULLPAID.Name = "CH_CHITFULLPAID"
        '
        'ST_
        '
        Me.ST_.Caption = "BarButtonItem20"
        Me.ST_.Id = 522
        Me.ST_.Name = "ST_"
        '
        'PR_LOCATIONTRANSFER
        '
        Me.PR_LOCATIONTRANSFER.Caption = "Location Transfer"
        Me.PR_LOCATIONTRANSFER.Glyph = CType(resources.GetObject("PR_LOCATIONTRANSFER.Glyph"), System.Drawing.Image)
        Me.PR_LOCATIONTRANSFER.Id = 523
        Me.PR_LOCATIONTRANSFER.Name = "PR_LOCATIONTRANSFER"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "SI_SALES_DETAILED_INFO"
        Me.BarButtonItem20.Id = 525
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem21.Id = 526
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'SI_SALES_PROFIT_INFO
        '
        Me.SI_SALES_PROFIT_INFO.Caption = "Sales_Profitinfo"
        Me.SI_SALES_PROFIT_INFO.Glyph = CType(resources.GetObject("SI_SALES_PROFIT_INFO.Glyph"), System.Drawing.Image)
        Me.SI_SALES_PROFIT_INFO.Id = 527
        Me.SI_SALES_PROFIT_INFO.Name = "SI_SALES_PROFIT_INFO"
        '
        'AC_TRIAL_BALANCE_DETAILED
        '
        Me.AC_TRIAL_BALANCE_DETAILED.Caption = "Trial Balance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detailed "
        Me.AC_TRIAL_BALANCE_DETAILED.Glyph = CType(resources.GetObject("AC_TRIAL_BALANCE_DETAILED.Glyph"), System.Drawing.Image)
        Me.AC_TRIAL_BALANCE_DETAILED.Id = 531
        Me.AC_TRIAL_BALANCE_DETAILED.Name = "AC_TRIAL_BALANCE_DETAILED"
        Me.AC_TRIAL_BALANCE_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem22.Id = 532
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'AC_DAYBAYBOOK_ENTRY
        '
        Me.AC_DAYBAYBOOK_ENTRY.ActAsDropDown = True
        Me.AC_DAYBAYBOOK_ENTRY.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.AC_DAYBAYBOOK_ENTRY.Caption = "Daybook Entry"
        Me.AC_DAYBAYBOOK_ENTRY.DropDownControl = Me.appDaybookentry
        Me.AC_DAYBAYBOOK_ENTRY.Glyph = CType(resources.GetObject("AC_DAYBAYBOOK_ENTRY.Glyph"), System.Drawing.Image)
        Me.AC_DAYBAYBOOK_ENTRY.Id = 535
        Me.AC_DAYBAYBOOK_ENTRY.Name = "AC_DAYBAYBOOK_ENTRY"
        '
        'appDaybookentry
        '
        Me.appDaybookentry.ItemLinks.Add(Me.AC_DAYBOOK_ENTRY)
        Me.appDaybookentry.ItemLinks.Add(Me.AC_DAYBOOK_DAYBOOK)
        Me.appDaybookentry.ItemLinks.Add(Me.AC_DAYBOOK_ENTRY_SUMMARY)
        Me.appDaybookentry.ItemLinks.Add(Me.AC_DAYBOOKLEDGER)
        Me.appDaybookentry.Name = "appDaybookentry"
        Me.appDaybookentry.Ribbon = Me.ribbonControl
        '
        'AC_DAYBOOK_ENTRY
        '
        Me.AC_DAYBOOK_ENTRY.Caption = "Daily Entry"
        Me.AC_DAYBOOK_ENTRY.Glyph = CType(resources.GetObject("AC_DAYBOOK_ENTRY.Glyph"), System.Drawing.Image)
        Me.AC_DAYBOOK_ENTRY.Id = 536
        Me.AC_DAYBOOK_ENTRY.Name = "AC_DAYBOOK_ENTRY"
        '
        'AC_DAYBOOK_DAYBOOK
        '
        Me.AC_DAYBOOK_DAYBOOK.Caption = "Day Book"
        Me.AC_DAYBOOK_DAYBOOK.Glyph = CType(resources.GetObject("AC_DAYBOOK_DAYBOOK.Glyph"), System.Drawing.Image)
        Me.AC_DAYBOOK_DAYBOOK.Id = 537
        Me.AC_DAYBOOK_DAYBOOK.Name = "AC_DAYBOOK_DAYBOOK"
        '
        'AC_DAYBOOK_ENTRY_SUMMARY
        '
        Me.AC_DAYBOOK_ENTRY_SUMMARY.Caption = "Summary"
        Me.AC_DAYBOOK_ENTRY_SUMMARY.Glyph = CType(resources.GetObject("AC_DAYBOOK_ENTRY_SUMMARY.Glyph"), System.Drawing.Image)
        Me.AC_DAYBOOK_ENTRY_SUMMARY.Id = 539
        Me.AC_DAYBOOK_ENTRY_SUMMARY.Name = "AC_DAYBOOK_ENTRY_SUMMARY"
        '
        'AC_DAYBOOKLEDGER
        '
        Me.AC_DAYBOOKLEDGER.Caption = "Ledger"
        Me.AC_DAYBOOKLEDGER.Glyph = CType(resources.GetObject("AC_DAYBOOKLEDGER.Glyph"), System.Drawing.Image)
        Me.AC_DAYBOOKLEDGER.Id = 538
        Me.AC_DAYBOOKLEDGER.Name = "AC_DAYBOOKLEDGER"
        '
        'SI_TAX_E_INVOICE
        '
        Me.SI_TAX_E_INVOICE.Caption = "Tax " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E Invoice"
        Me.SI_TAX_E_INVOICE.Glyph = CType(resources.GetObject("SI_TAX_E_INVOICE.Glyph"), System.Drawing.Image)
        Me.SI_TAX_E_INVOICE.Id = 540
        Me.SI_TAX_E_INVOICE.Name = "SI_TAX_E_INVOICE"
        Me.SI_TAX_E_INVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PR_STOCKTRANSACTION
        '
        Me.PR_STOCKTRANSACTION.ActAsDropDown = True
        Me.PR_STOCKTRANSACTION.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PR_STOCKTRANSACTION.Caption = "Stock_Transaction"
        Me.PR_STOCKTRANSACTION.DropDownControl = Me.addTrans
        Me.PR_STOCKTRANSACTION.Glyph = CType(resources.GetObject("PR_STOCKTRANSACTION.Glyph"), System.Drawing.Image)
        Me.PR_STOCKTRANSACTION.Id = 541
        Me.PR_STOCKTRANSACTION.Name = "PR_STOCKTRANSACTION"
        '
        'addTrans
        '
        Me.addTrans.ItemLinks.Add(Me.PR_TRANS_DETAILED)
        Me.addTrans.ItemLinks.Add(Me.PR_TRANS_PRODUCT_SUMMARY)
        Me.addTrans.Name = "addTrans"
        Me.addTrans.Ribbon = Me.ribbonControl
        '
        'PR_TRANS_DETAILED
        '
        Me.PR_TRANS_DETAILED.Caption = "Trans Product Detailed"
        Me.PR_TRANS_DETAILED.Glyph = CType(resources.GetObject("PR_TRANS_DETAILED.Glyph"), System.Drawing.Image)
        Me.PR_TRANS_DETAILED.Id = 543
        Me.PR_TRANS_DETAILED.Name = "PR_TRANS_DETAILED"
        '
        'PR_TRANS_PRODUCT_SUMMARY
        '
        Me.PR_TRANS_PRODUCT_SUMMARY.Caption = "Trans Product Summary"
        Me.PR_TRANS_PRODUCT_SUMMARY.Glyph = CType(resources.GetObject("PR_TRANS_PRODUCT_SUMMARY.Glyph"), System.Drawing.Image)
        Me.PR_TRANS_PRODUCT_SUMMARY.Id = 544
        Me.PR_TRANS_PRODUCT_SUMMARY.Name = "PR_TRANS_PRODUCT_SUMMARY"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem23.Id = 545
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'SI_CUSTOMER_ORDER_INFO
        '
        Me.SI_CUSTOMER_ORDER_INFO.Caption = "Customer_Order_Info"
        Me.SI_CUSTOMER_ORDER_INFO.Glyph = CType(resources.GetObject("SI_CUSTOMER_ORDER_INFO.Glyph"), System.Drawing.Image)
        Me.SI_CUSTOMER_ORDER_INFO.Id = 547
        Me.SI_CUSTOMER_ORDER_INFO.Name = "SI_CUSTOMER_ORDER_INFO"
        '
        'PB_DAYBOOK
        '
        Me.PB_DAYBOOK.Caption = "Day Book"
        Me.PB_DAYBOOK.Glyph = CType(resources.GetObject("PB_DAYBOOK.Glyph"), System.Drawing.Image)
        Me.PB_DAYBOOK.Id = 548
        Me.PB_DAYBOOK.Name = "PB_DAYBOOK"
        '
        'PortSettings
        '
        Me.PortSettings.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PortSettings.Caption = "Port"
        Me.PortSettings.Id = 551
        Me.PortSettings.Name = "PortSettings"
        '
        'AC_WHOLE_SALES
        '
        Me.AC_WHOLE_SALES.Caption = "Whole Sales"
        Me.AC_WHOLE_SALES.Glyph = CType(resources.GetObject("AC_WHOLE_SALES.Glyph"), System.Drawing.Image)
        Me.AC_WHOLE_SALES.Id = 552
        Me.AC_WHOLE_SALES.Name = "AC_WHOLE_SALES"
        Me.AC_WHOLE_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribbonImageCollectionLarge
        '
        Me.ribbonImageCollectionLarge.ImageSize = New System.Drawing.Size(32, 32)
        Me.ribbonImageCollectionLarge.ImageStream = CType(resources.GetObject("ribbonImageCollectionLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollectionLarge.Images.SetKeyName(0, "Ribbon_New_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(1, "Ribbon_Open_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(2, "Ribbon_Close_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(3, "Ribbon_Find_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(4, "Ribbon_Save_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(5, "Ribbon_SaveAs_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(6, "Ribbon_Exit_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(7, "Ribbon_Content_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(8, "Ribbon_Info_32x32.png")
        '
        'RBN_PRODUCT
        '
        Me.RBN_PRODUCT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_PRODUCT, Me.RPG_LOTENTRY, Me.RPG_STOCKINFO, Me.RPG_BOOKSTOCKINFO, Me.RPG_STOCKVALUE})
        Me.RBN_PRODUCT.Name = "RBN_PRODUCT"
        Me.RBN_PRODUCT.Text = "Product"
        '
        'RPG_PRODUCT
        '
        Me.RPG_PRODUCT.ItemLinks.Add(Me.PR_PRODUCT_MASTER)
        Me.RPG_PRODUCT.ItemLinks.Add(Me.PR_OPENING_STOCK)
        Me.RPG_PRODUCT.ItemLinks.Add(Me.PR_PHYSICAL_STOCK)
        Me.RPG_PRODUCT.ItemLinks.Add(Me.PR_STOCK_TALLY)
        Me.RPG_PRODUCT.ItemLinks.Add(Me.PR_STOCKADJUST)
        Me.RPG_PRODUCT.ItemLinks.Add(Me.PR_LOCATION_UPDATE)
        Me.RPG_PRODUCT.Name = "RPG_PRODUCT"
        Me.RPG_PRODUCT.Text = "Product"
        '
        'RPG_LOTENTRY
        '
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_LOT_ENTRY, True)
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_TAG_ENTRY)
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_LOTPENDING)
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_LOTDETAILED)
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_LOTSUMMARY)
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_TAGDETAILED)
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_TAGSUMMARY)
        Me.RPG_LOTENTRY.ItemLinks.Add(Me.PR_LOCATIONTRANSFER)
        Me.RPG_LOTENTRY.Name = "RPG_LOTENTRY"
        Me.RPG_LOTENTRY.Text = "Lot Entry"
        '
        'RPG_STOCKINFO
        '
        Me.RPG_STOCKINFO.ItemLinks.Add(Me.PR_STOCK_TAG_INFO)
        Me.RPG_STOCKINFO.ItemLinks.Add(Me.PR_STOCK_DETAILED)
        Me.RPG_STOCKINFO.ItemLinks.Add(Me.PR_STOCK_SUMMARY)
        Me.RPG_STOCKINFO.ItemLinks.Add(Me.PR_STOCK_INFO)
        Me.RPG_STOCKINFO.ItemLinks.Add(Me.PR_STOCK_LEDGER)
        Me.RPG_STOCKINFO.ItemLinks.Add(Me.PR_STOCK_ANALYSIS)
        Me.RPG_STOCKINFO.Name = "RPG_STOCKINFO"
        Me.RPG_STOCKINFO.Text = "Stock Info"
        '
        'RPG_BOOKSTOCKINFO
        '
        Me.RPG_BOOKSTOCKINFO.ItemLinks.Add(Me.PR_BOOKSTOCK)
        Me.RPG_BOOKSTOCKINFO.ItemLinks.Add(Me.PR_Stock_DayBook)
        Me.RPG_BOOKSTOCKINFO.ItemLinks.Add(Me.PR_STOCKTRANSACTION)
        Me.RPG_BOOKSTOCKINFO.Name = "RPG_BOOKSTOCKINFO"
        Me.RPG_BOOKSTOCKINFO.Text = "Book Stock Info"
        '
        'RPG_STOCKVALUE
        '
        Me.RPG_STOCKVALUE.ItemLinks.Add(Me.PR_OPENING_BOOKVALUE)
        Me.RPG_STOCKVALUE.ItemLinks.Add(Me.PR_CLOSING_BOOKVALUE)
        Me.RPG_STOCKVALUE.ItemLinks.Add(Me.PR_CLOSING_STOCKVALUE)
        Me.RPG_STOCKVALUE.ItemLinks.Add(Me.PR_PHYSICALSTOCK_INFO)
        Me.RPG_STOCKVALUE.Name = "RPG_STOCKVALUE"
        Me.RPG_STOCKVALUE.Text = "Stockvalue"
        Me.RPG_STOCKVALUE.Visible = False
        '
        'RBN_ACCOUNT
        '
        Me.RBN_ACCOUNT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_ACCOUNT, Me.RPG_ACCOUNTS_ENTRY, Me.RPG_ACCOUNT_ENTRY_INFO, Me.RPG_ACCOUNT_LEDGER, Me.RPG_ACCOUNT_BOOKS, Me.RPG_ACCOUNT_SUMMARY, Me.RPG_FINAL_ACCOUNTS, Me.RPG_ACCOUNTS_DETAILS})
        Me.RBN_ACCOUNT.Name = "RBN_ACCOUNT"
        Me.RBN_ACCOUNT.Text = "Account"
        '
        'RPG_ACCOUNT
        '
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_CUSTOMER)
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_SUPPLIER)
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_GENERALACCOUNT)
        Me.RPG_ACCOUNT.ItemLinks.Add(Me.AC_OPENING_BALANCE)
        Me.RPG_ACCOUNT.Name = "RPG_ACCOUNT"
        Me.RPG_ACCOUNT.Text = "Account"
        '
        'RPG_ACCOUNTS_ENTRY
        '
        Me.RPG_ACCOUNTS_ENTRY.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.RPG_ACCOUNTS_ENTRY.ItemLinks.Add(Me.AC_Ornament_Stock_Accounts)
        Me.RPG_ACCOUNTS_ENTRY.ItemLinks.Add(Me.AC_WHOLE_SALES)
        Me.RPG_ACCOUNTS_ENTRY.Name = "RPG_ACCOUNTS_ENTRY"
        Me.RPG_ACCOUNTS_ENTRY.Text = "Accounts_Entry"
        '
        'RPG_ACCOUNT_ENTRY_INFO
        '
        Me.RPG_ACCOUNT_ENTRY_INFO.ItemLinks.Add(Me.AC_ENTRY_SUMMARY)
        Me.RPG_ACCOUNT_ENTRY_INFO.ItemLinks.Add(Me.AC_ENTRY_DETAILED)
        Me.RPG_ACCOUNT_ENTRY_INFO.ItemLinks.Add(Me.AC_PRODUCTPROCESS)
        Me.RPG_ACCOUNT_ENTRY_INFO.Name = "RPG_ACCOUNT_ENTRY_INFO"
        Me.RPG_ACCOUNT_ENTRY_INFO.Text = "Entry Info"
        '
        'RPG_ACCOUNT_LEDGER
        '
        Me.RPG_ACCOUNT_LEDGER.ItemLinks.Add(Me.AC_ACCOUNTLEDGER)
        Me.RPG_ACCOUNT_LEDGER.ItemLinks.Add(Me.AC_DAYBOOK_SUMMARY)
        Me.RPG_ACCOUNT_LEDGER.Name = "RPG_ACCOUNT_LEDGER"
        Me.RPG_ACCOUNT_LEDGER.Text = "Account Ledger"
        '
        'RPG_ACCOUNT_BOOKS
        '
        Me.RPG_ACCOUNT_BOOKS.ItemLinks.Add(Me.AC_BANK_BOOK)
        Me.RPG_ACCOUNT_BOOKS.ItemLinks.Add(Me.AC_CASH_BOOK)
        Me.RPG_ACCOUNT_BOOKS.ItemLinks.Add(Me.AC_JOURNAL_BOOK)
        Me.RPG_ACCOUNT_BOOKS.Name = "RPG_ACCOUNT_BOOKS"
        Me.RPG_ACCOUNT_BOOKS.Text = "Books"
        '
        'RPG_ACCOUNT_SUMMARY
        '
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_ACCOUNTSUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_SHORTACSUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_OTHERINCEXPSUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_CONSOLIDATE_SUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_TRANSACTION_SUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.ItemLinks.Add(Me.AC_SHORTS_SPLIT_SUMMARY)
        Me.RPG_ACCOUNT_SUMMARY.Name = "RPG_ACCOUNT_SUMMARY"
        Me.RPG_ACCOUNT_SUMMARY.Text = "Account Summary"
        '
        'RPG_FINAL_ACCOUNTS
        '
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_TRIAL_BALANCE)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_PROFIT_LOSS)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_BALANCE_SHEET)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_TRIAL_BALANCE_DETAILED)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AC_DAYBAYBOOK_ENTRY)
        Me.RPG_FINAL_ACCOUNTS.Name = "RPG_FINAL_ACCOUNTS"
        Me.RPG_FINAL_ACCOUNTS.Text = "Final Accounts"
        '
        'RPG_ACCOUNTS_DETAILS
        '
        Me.RPG_ACCOUNTS_DETAILS.ItemLinks.Add(Me.AC_CUSTOMER_DETAILS)
        Me.RPG_ACCOUNTS_DETAILS.ItemLinks.Add(Me.AC_SUPPLIER_DETAILS)
        Me.RPG_ACCOUNTS_DETAILS.ItemLinks.Add(Me.AC_GENERAL_ACCOUNTS)
        Me.RPG_ACCOUNTS_DETAILS.Name = "RPG_ACCOUNTS_DETAILS"
        Me.RPG_ACCOUNTS_DETAILS.Text = "Accounts Details"
        '
        'RBN_PAYROLL
        '
        Me.RBN_PAYROLL.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_EMPLOYEEMASTER, Me.RPG_EMPLOYEEREPORT})
        Me.RBN_PAYROLL.Name = "RBN_PAYROLL"
        Me.RBN_PAYROLL.Text = "Pay Roll"
        '
        'RPG_EMPLOYEEMASTER
        '
        Me.RPG_EMPLOYEEMASTER.ItemLinks.Add(Me.PL_EMPLOYEEACCONT)
        Me.RPG_EMPLOYEEMASTER.ItemLinks.Add(Me.PL_EMPLOYEEATTENDANCE)
        Me.RPG_EMPLOYEEMASTER.ItemLinks.Add(Me.Barbutton)
        Me.RPG_EMPLOYEEMASTER.ItemLinks.Add(Me.PL_HOLIDAYS)
        Me.RPG_EMPLOYEEMASTER.Name = "RPG_EMPLOYEEMASTER"
        Me.RPG_EMPLOYEEMASTER.Text = "Employee Master"
        '
        'RPG_EMPLOYEEREPORT
        '
        Me.RPG_EMPLOYEEREPORT.ItemLinks.Add(Me.PL_SALARYSTATEMENT)
        Me.RPG_EMPLOYEEREPORT.ItemLinks.Add(Me.PL_DAILYATTENDANCE)
        Me.RPG_EMPLOYEEREPORT.ItemLinks.Add(Me.PL_EMPLOYEELEDGER)
        Me.RPG_EMPLOYEEREPORT.Name = "RPG_EMPLOYEEREPORT"
        Me.RPG_EMPLOYEEREPORT.Text = "Employee Report"
        '
        'RBN_PURCHASE
        '
        Me.RBN_PURCHASE.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_PURCHASEINVOICE, Me.RPG_PURCHASE_INFO})
        Me.RBN_PURCHASE.Name = "RBN_PURCHASE"
        Me.RBN_PURCHASE.Text = "Purchase"
        '
        'RPG_PURCHASEINVOICE
        '
        Me.RPG_PURCHASEINVOICE.ItemLinks.Add(Me.PI_PURCHASEINVOICE)
        Me.RPG_PURCHASEINVOICE.ItemLinks.Add(Me.PI_PURCHASE_ESTIMATE)
        Me.RPG_PURCHASEINVOICE.Name = "RPG_PURCHASEINVOICE"
        Me.RPG_PURCHASEINVOICE.Text = "Purchase Bill"
        '
        'RPG_PURCHASE_INFO
        '
        Me.RPG_PURCHASE_INFO.ItemLinks.Add(Me.PI_PURCHASE_BILL_SUMMARY)
        Me.RPG_PURCHASE_INFO.ItemLinks.Add(Me.PI_PURCHASE_BILL_DETAILED)
        Me.RPG_PURCHASE_INFO.ItemLinks.Add(Me.PI_PRODUCT_PURCHASE)
        Me.RPG_PURCHASE_INFO.Name = "RPG_PURCHASE_INFO"
        Me.RPG_PURCHASE_INFO.Text = "Purchase Info"
        '
        'RBN_SALES
        '
        Me.RBN_SALES.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SALES_INVOICE, Me.RPG_BILLS_INSPECT, Me.RPG_DAILY_REPORT, Me.RPG_SALES_INFO, Me.RPG_TAX_REPORT, Me.RPG_CUSTOMER_ORDER, Me.RPG_PROFIT})
        Me.RBN_SALES.Name = "RBN_SALES"
        reduceOperation1.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.UntilAvailable
        reduceOperation1.Group = Nothing
        reduceOperation1.ItemLinkIndex = 2
        reduceOperation1.ItemLinksCount = 0
        reduceOperation1.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.LargeButtons
        Me.RBN_SALES.ReduceOperations.Add(reduceOperation1)
        Me.RBN_SALES.Text = "Sales"
        '
        'RPG_SALES_INVOICE
        '
        Me.RPG_SALES_INVOICE.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.RPG_SALES_INVOICE.ItemLinks.Add(Me.SI_SALESRETURN_INVOICE)
        Me.RPG_SALES_INVOICE.ItemLinks.Add(Me.SI_SALES_ESTIMATE)
        Me.RPG_SALES_INVOICE.ItemLinks.Add(Me.SI_SALES_APPROVAL)
        Me.RPG_SALES_INVOICE.Name = "RPG_SALES_INVOICE"
        Me.RPG_SALES_INVOICE.Text = "Sales Invoice"
        '
        'RPG_BILLS_INSPECT
        '
        Me.RPG_BILLS_INSPECT.ItemLinks.Add(Me.SI_BILLS_INSPECT)
        Me.RPG_BILLS_INSPECT.Name = "RPG_BILLS_INSPECT"
        Me.RPG_BILLS_INSPECT.Text = "Bill Inspect"
        '
        'RPG_DAILY_REPORT
        '
        Me.RPG_DAILY_REPORT.ItemLinks.Add(Me.SI_DAILY_REPORT)
        Me.RPG_DAILY_REPORT.ItemLinks.Add(Me.SI_DAILY_TALLY_REPORT)
        Me.RPG_DAILY_REPORT.Name = "RPG_DAILY_REPORT"
        Me.RPG_DAILY_REPORT.Text = "Daily Report"
        '
        'RPG_SALES_INFO
        '
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_SALES_BILL_SUMMARY)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_SALES_BILL_DETAILED)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_PRODUCT_SALES)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_Sales_Tally_Report)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_ESTIMATE_PRODUCT_SALES)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_ESTIMATE_SUMMARY)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_ESTIMATE_DETAILED)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_APPROVAL_DETAILED)
        Me.RPG_SALES_INFO.ItemLinks.Add(Me.SI_CUSTOMER_ORDER_INFO)
        Me.RPG_SALES_INFO.Name = "RPG_SALES_INFO"
        Me.RPG_SALES_INFO.Text = "Sales Info"
        '
        'RPG_TAX_REPORT
        '
        Me.RPG_TAX_REPORT.ItemLinks.Add(Me.SI_TAX_REPORT)
        Me.RPG_TAX_REPORT.ItemLinks.Add(Me.SI_TAX_E_INVOICE)
        Me.RPG_TAX_REPORT.Name = "RPG_TAX_REPORT"
        Me.RPG_TAX_REPORT.Text = "Tax Report"
        '
        'RPG_CUSTOMER_ORDER
        '
        Me.RPG_CUSTOMER_ORDER.ItemLinks.Add(Me.SI_CUSTOMER_ORDER)
        Me.RPG_CUSTOMER_ORDER.Name = "RPG_CUSTOMER_ORDER"
        Me.RPG_CUSTOMER_ORDER.Text = "Customer Order"
        '
        'RPG_PROFIT
        '
        Me.RPG_PROFIT.ItemLinks.Add(Me.SI_SALES_PROFITSUMMARY)
        Me.RPG_PROFIT.ItemLinks.Add(Me.SI_SALES_PROFITDETAILED)
        Me.RPG_PROFIT.ItemLinks.Add(Me.SI_SALES_PROFIT_INFO)
        Me.RPG_PROFIT.Name = "RPG_PROFIT"
        Me.RPG_PROFIT.Text = "Profit Info"
        '
        'RBN_CHITS
        '
        Me.RBN_CHITS.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_CHITMASTER, Me.RPG_CHITACCOUNTS_DETAILS, Me.RBN_CHITS_INFO})
        Me.RBN_CHITS.Name = "RBN_CHITS"
        Me.RBN_CHITS.Text = "Chits"
        '
        'RPG_CHITMASTER
        '
        Me.RPG_CHITMASTER.ItemLinks.Add(Me.CH_CHITSCHEME)
        Me.RPG_CHITMASTER.ItemLinks.Add(Me.CH_CHITMEMBER)
        Me.RPG_CHITMASTER.ItemLinks.Add(Me.CH_CHITRECEIPT)
        Me.RPG_CHITMASTER.ItemLinks.Add(Me.CH_CHITPAYMENT)
        Me.RPG_CHITMASTER.ItemLinks.Add(Me.CH_CHITGIFT)
        Me.RPG_CHITMASTER.Name = "RPG_CHITMASTER"
        Me.RPG_CHITMASTER.Text = "Chit Master"
        '
        'RPG_CHITACCOUNTS_DETAILS
        '
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITLEDGER)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITDETAILS)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITPAYMENTS)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITPAYABLE)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITRECEIPTS)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITGROUPRECEIPTS)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITSUMMARY)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITNETRECEIPT)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITGIFTDETAILS)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITRECEIVABLE)
        Me.RPG_CHITACCOUNTS_DETAILS.ItemLinks.Add(Me.CH_CHITFULLPAID)
        Me.RPG_CHITACCOUNTS_DETAILS.Name = "RPG_CHITACCOUNTS_DETAILS"
        Me.RPG_CHITACCOUNTS_DETAILS.Text = "Chit Accounts Details"
        '
        'RBN_CHITS_INFO
        '
        Me.RBN_CHITS_INFO.ItemLinks.Add(Me.CH_CHITSCHEMES)
        Me.RBN_CHITS_INFO.ItemLinks.Add(Me.CH_CHITMEMBERS)
        Me.RBN_CHITS_INFO.Name = "RBN_CHITS_INFO"
        Me.RBN_CHITS_INFO.Text = "Chits Info"
        '
        'RBN_PAWNBROKER
        '
        Me.RBN_PAWNBROKER.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_LOANMASTER, Me.RPG_PAWNBROKER, Me.RPG_PAWNREPORT})
        Me.RBN_PAWNBROKER.Name = "RBN_PAWNBROKER"
        Me.RBN_PAWNBROKER.Text = "PawnBroker"
        '
        'RPG_LOANMASTER
        '
        Me.RPG_LOANMASTER.ItemLinks.Add(Me.PB_LOANMASTER)
        Me.RPG_LOANMASTER.Name = "RPG_LOANMASTER"
        Me.RPG_LOANMASTER.Text = "Loan Master"
        '
        'RPG_PAWNBROKER
        '
        Me.RPG_PAWNBROKER.ItemLinks.Add(Me.PB_PAWNPAYMENT)
        Me.RPG_PAWNBROKER.ItemLinks.Add(Me.PB_PAWNRECEIPT)
        Me.RPG_PAWNBROKER.Name = "RPG_PAWNBROKER"
        Me.RPG_PAWNBROKER.Text = "Pawn Broker"
        '
        'RPG_PAWNREPORT
        '
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_LOANSUMMARY)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_LOANEXPIRED)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_LOANCLOSED)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_LOANNETRECEIPT)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_LOANDETAILS)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_PAWNLEDGER)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_Loanpayment)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_LOANRECEIPT)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_LOANFINALSUMMARY)
        Me.RPG_PAWNREPORT.ItemLinks.Add(Me.PB_DAYBOOK)
        Me.RPG_PAWNREPORT.Name = "RPG_PAWNREPORT"
        Me.RPG_PAWNREPORT.Text = "Pawn Report"
        '
        'RBN_BACKUP
        '
        Me.RBN_BACKUP.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_BACKUP})
        Me.RBN_BACKUP.Name = "RBN_BACKUP"
        Me.RBN_BACKUP.Text = "Backup"
        '
        'RPG_BACKUP
        '
        Me.RPG_BACKUP.ItemLinks.Add(Me.BACK_BACKUP)
        Me.RPG_BACKUP.Name = "RPG_BACKUP"
        Me.RPG_BACKUP.Text = "Backup"
        '
        'RBN_SKIN
        '
        Me.RBN_SKIN.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SKIINS})
        Me.RBN_SKIN.Name = "RBN_SKIN"
        Me.RBN_SKIN.Text = "Skins"
        '
        'RPG_SKIINS
        '
        Me.RPG_SKIINS.ItemLinks.Add(Me.SK_SKINS)
        Me.RPG_SKIINS.Name = "RPG_SKIINS"
        Me.RPG_SKIINS.ShowCaptionButton = False
        Me.RPG_SKIINS.Text = "Skins"
        '
        'RBN_HELP
        '
        Me.RBN_HELP.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_HELP})
        Me.RBN_HELP.Name = "RBN_HELP"
        Me.RBN_HELP.Text = "Help"
        '
        'RPG_HELP
        '
        Me.RPG_HELP.ItemLinks.Add(Me.HP_HOME)
        Me.RPG_HELP.ItemLinks.Add(Me.HP_ABOUT)
        Me.RPG_HELP.Name = "RPG_HELP"
        Me.RPG_HELP.Text = "Help"
        '
        'ribbonStatusBar
        '
        Me.ribbonStatusBar.ItemLinks.Add(Me.Username)
        Me.ribbonStatusBar.ItemLinks.Add(Me.CompanyName)
        Me.ribbonStatusBar.ItemLinks.Add(Me.Usertype)
        Me.ribbonStatusBar.ItemLinks.Add(Me.SERVERNAME)
        Me.ribbonStatusBar.ItemLinks.Add(Me.Systemname)
        Me.ribbonStatusBar.ItemLinks.Add(Me.Databasename)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BTNPrinters)
        Me.ribbonStatusBar.ItemLinks.Add(Me.PortSettings)
        Me.ribbonStatusBar.Location = New System.Drawing.Point(0, 669)
        Me.ribbonStatusBar.Name = "ribbonStatusBar"
        Me.ribbonStatusBar.Ribbon = Me.ribbonControl
        Me.ribbonStatusBar.Size = New System.Drawing.Size(1376, 27)
        '
        'Username
        '
        Me.Username.Caption = "Username"
        Me.Username.Id = 391
        Me.Username.Name = "Username"
        Me.Username.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'CompanyName
        '
        Me.CompanyName.Caption = "CompanyName"
        Me.CompanyName.Id = 392
        Me.CompanyName.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CompanyName.ItemAppearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.CompanyName.ItemAppearance.Normal.Options.UseFont = True
        Me.CompanyName.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyName.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Usertype
        '
        Me.Usertype.Caption = "Usertype"
        Me.Usertype.Id = 393
        Me.Usertype.Name = "Usertype"
        Me.Usertype.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'SERVERNAME
        '
        Me.SERVERNAME.Caption = "SERVERNAME"
        Me.SERVERNAME.Id = 394
        Me.SERVERNAME.Name = "SERVERNAME"
        Me.SERVERNAME.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Systemname
        '
        Me.Systemname.Caption = "Systemname"
        Me.Systemname.Id = 395
        Me.Systemname.Name = "Systemname"
        Me.Systemname.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Databasename
        '
        Me.Databasename.Caption = "Databasename"
        Me.Databasename.Id = 396
        Me.Databasename.Name = "Databasename"
        Me.Databasename.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BTNPrinters
        '
        Me.BTNPrinters.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BTNPrinters.Caption = "Printers"
        Me.BTNPrinters.Id = 398
        Me.BTNPrinters.Name = "BTNPrinters"
        '
        'appAccountSumary
        '
        Me.appAccountSumary.Name = "appAccountSumary"
        Me.appAccountSumary.Ribbon = Me.ribbonControl
        '
        'navbarImageCollectionLarge
        '
        Me.navbarImageCollectionLarge.ImageSize = New System.Drawing.Size(32, 32)
        Me.navbarImageCollectionLarge.ImageStream = CType(resources.GetObject("navbarImageCollectionLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.navbarImageCollectionLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageCollectionLarge.Images.SetKeyName(0, "Mail_32x32.png")
        Me.navbarImageCollectionLarge.Images.SetKeyName(1, "Organizer_32x32.png")
        '
        'navbarImageCollection
        '
        Me.navbarImageCollection.ImageStream = CType(resources.GetObject("navbarImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.navbarImageCollection.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageCollection.Images.SetKeyName(0, "Inbox_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(1, "Outbox_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(2, "Drafts_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(3, "Trash_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(4, "Calendar_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(5, "Tasks_16x16.png")
        '
        'SpreadsheetCommandBarSubItem39
        '
        Me.SpreadsheetCommandBarSubItem39.Caption = "Accounts"
        Me.SpreadsheetCommandBarSubItem39.CommandName = "FormatCommandGroup"
        Me.SpreadsheetCommandBarSubItem39.Enabled = False
        Me.SpreadsheetCommandBarSubItem39.Id = 329
        Me.SpreadsheetCommandBarSubItem39.Name = "SpreadsheetCommandBarSubItem39"
        '
        'SpreadsheetCommandBarSubItem40
        '
        Me.SpreadsheetCommandBarSubItem40.Caption = "Accounts"
        Me.SpreadsheetCommandBarSubItem40.CommandName = "FormatCommandGroup"
        Me.SpreadsheetCommandBarSubItem40.Enabled = False
        Me.SpreadsheetCommandBarSubItem40.Id = 329
        Me.SpreadsheetCommandBarSubItem40.Name = "SpreadsheetCommandBarSubItem40"
        '
        'CellsRibbonPageGroup2
        '
        Me.CellsRibbonPageGroup2.Name = "CellsRibbonPageGroup2"
        Me.CellsRibbonPageGroup2.Text = ""
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Sales"
        Me.BarButtonItem4.Id = 400
        Me.BarButtonItem4.ImageUri.Uri = "AddItem"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Pump Closing"
        Me.BarButtonItem5.Id = 3
        Me.BarButtonItem5.ImageUri.Uri = "Paste"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Pump Closing"
        Me.BarButtonItem6.Id = 3
        Me.BarButtonItem6.ImageUri.Uri = "Paste"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'TablesRibbonPageGroup1
        '
        Me.TablesRibbonPageGroup1.Name = "TablesRibbonPageGroup1"
        Me.TablesRibbonPageGroup1.Text = ""
        '
        'IllustrationsRibbonPageGroup1
        '
        Me.IllustrationsRibbonPageGroup1.Name = "IllustrationsRibbonPageGroup1"
        Me.IllustrationsRibbonPageGroup1.Text = ""
        '
        'ChartsRibbonPageGroup1
        '
        Me.ChartsRibbonPageGroup1.Name = "ChartsRibbonPageGroup1"
        Me.ChartsRibbonPageGroup1.Text = ""
        '
        'LinksRibbonPageGroup1
        '
        Me.LinksRibbonPageGroup1.Name = "LinksRibbonPageGroup1"
        Me.LinksRibbonPageGroup1.Text = ""
        '
        'SymbolsRibbonPageGroup1
        '
        Me.SymbolsRibbonPageGroup1.Name = "SymbolsRibbonPageGroup1"
        Me.SymbolsRibbonPageGroup1.Text = ""
        '
        'CellsRibbonPageGroup3
        '
        Me.CellsRibbonPageGroup3.Name = "CellsRibbonPageGroup3"
        Me.CellsRibbonPageGroup3.Text = ""
        '
        'CellsRibbonPageGroup4
        '
        Me.CellsRibbonPageGroup4.Name = "CellsRibbonPageGroup4"
        Me.CellsRibbonPageGroup4.Text = ""
        '
        'CellsRibbonPageGroup5
        '
        Me.CellsRibbonPageGroup5.Name = "CellsRibbonPageGroup5"
        Me.CellsRibbonPageGroup5.Text = ""
        '
        'CellsRibbonPageGroup6
        '
        Me.CellsRibbonPageGroup6.Name = "CellsRibbonPageGroup6"
        Me.CellsRibbonPageGroup6.Text = ""
        '
        'CellsRibbonPageGroup7
        '
        Me.CellsRibbonPageGroup7.Name = "CellsRibbonPageGroup7"
        Me.CellsRibbonPageGroup7.Text = ""
        '
        'CellsRibbonPageGroup8
        '
        Me.CellsRibbonPageGroup8.Name = "CellsRibbonPageGroup8"
        Me.CellsRibbonPageGroup8.Text = ""
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Product Sales"
        Me.BarButtonItem12.Id = 12
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'DocumentManager1
        '
        Me.DocumentManager1.MdiParent = Me
        Me.DocumentManager1.MenuManager = Me.ribbonControl
        Me.DocumentManager1.View = Me.TabbedView1
        Me.DocumentManager1.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {Me.TabbedView1})
        '
        'TabbedView1
        '
        Me.TabbedView1.DocumentGroupProperties.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Right
        Me.TabbedView1.DocumentProperties.AllowFloat = False
        Me.TabbedView1.DocumentProperties.AllowFloatOnDoubleClick = False
        '
        'MainPanel
        '
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 143)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1376, 526)
        Me.MainPanel.TabIndex = 2
        '
        'AC_SHORTS_SPLIT_SUMMARY
        '
        Me.AC_SHORTS_SPLIT_SUMMARY.Caption = "Shorts Split Summary"
        Me.AC_SHORTS_SPLIT_SUMMARY.Id = 553
        Me.AC_SHORTS_SPLIT_SUMMARY.ImageUri.Uri = "SplitAppointment"
        Me.AC_SHORTS_SPLIT_SUMMARY.Name = "AC_SHORTS_SPLIT_SUMMARY"
        Me.AC_SHORTS_SPLIT_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'MAINFORM
        '
        Me.AllowDraggingByPageCategory = DevExpress.Utils.DefaultBoolean.[True]
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[True]
        Me.Appearance.Image = CType(resources.GetObject("MAINFORM.Appearance.Image"), System.Drawing.Image)
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseImage = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1376, 696)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.ribbonStatusBar)
        Me.Controls.Add(Me.ribbonControl)
        Me.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MAINFORM"
        Me.Ribbon = Me.ribbonControl
        Me.StatusBar = Me.ribbonStatusBar
        Me.Text = "TELVIRIX Tech Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addProductSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appAccountledger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appBookStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appApproval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appApprovalrep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appDaybookentry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appAccountSumary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
