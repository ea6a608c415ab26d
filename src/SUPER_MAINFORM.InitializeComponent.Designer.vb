Partial Class SUPER_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.iExit = New DevExpress.XtraBars.BarButtonItem()
        Me.HP_HELP = New DevExpress.XtraBars.BarButtonItem()
        Me.HP_ABOUT = New DevExpress.XtraBars.BarButtonItem()
        Me.siStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.siInfo = New DevExpress.XtraBars.BarStaticItem()
        Me.SK_SKINS = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.Username = New DevExpress.XtraBars.BarStaticItem()
        Me.CompanyName = New DevExpress.XtraBars.BarStaticItem()
        Me.Usertype = New DevExpress.XtraBars.BarStaticItem()
        Me.SERVERNAME = New DevExpress.XtraBars.BarStaticItem()
        Me.Systemname = New DevExpress.XtraBars.BarStaticItem()
        Me.Databasename = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BTNPrinters = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_INVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CUSTOMER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_SUPPLIER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_GENERALACCOUNT = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_MASTER = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Login = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Dashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Connection = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Logout = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PUMB_CLOSING = New DevExpress.XtraBars.BarButtonItem()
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
        Me.SI_VEHICLE_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_PRODUCT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_CREDIT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.SI_SALES_ANALISIS = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASE_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASE_BILL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PURCHASEINVOICE = New DevExpress.XtraBars.BarButtonItem()
        Me.PI_PRODUCT_PURCHASE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_STATEMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_STOCK_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DAYBOOK_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ACCOUNTLEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_GROUP_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ENTRY_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_ENTRY_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_OPENING_STOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_CLOSING_STOCKVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CREDITSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_Closingbalance = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_EXPENSESUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DEBITSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_OPENING_STOCKVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_ = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.Menu_Usersettings = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Settings = New DevExpress.XtraBars.BarSubItem()
        Me.HM_ROOMS_MASTER = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_ROOMS_CHARGES = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_HOTEL_SETTLEMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_CHECKOUT_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_GST_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_RESERVED_ROOMS = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_ROOMS_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_OCCUPIED_ROOMS = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_RECEIPT_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_CREDIT_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_CLEANING_SERVICE = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_PENDING_CLEAN = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_BLOCKED_HISTORY = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_BLOCKED_ROOMS = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_ROOM_RESERVE = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_RESERVED_ROOMS = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_CHECKIN_ROOMS = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_TODAY_VOCATED_ROOMS = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_ROOMS_AVAILABILITY = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_ROOMS_STATUS = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_ROOMS_CLEAN = New DevExpress.XtraBars.BarButtonItem()
        Me.FO_ROOMS_BLOCKED = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_PRODUCT = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_TABLES = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_WAITER = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_SALES_SUMMARAY = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_SALES_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.FM_PRODUCT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_PRODUCT_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_TABLES_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_WAITER_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_KOT_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_KOT_DAYBOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_PURCHASE_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_PURCHASE_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_PRODUCT_PURCHASE = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_GODOWN_STOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.RM_GODOWN_IN_OUT_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.RS_RESTAURENT_SALES = New DevExpress.XtraBars.BarButtonItem()
        Me.RS_BILL_RECEIPT = New DevExpress.XtraBars.BarButtonItem()
        Me.RS_PURCHASE = New DevExpress.XtraBars.BarButtonItem()
        Me.RS_GODOWN_IN = New DevExpress.XtraBars.BarButtonItem()
        Me.RS_GODOWN_OUT = New DevExpress.XtraBars.BarButtonItem()
        Me.HM_Cleaner_Summary = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_MASTER = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ADMISSION_ENQUIRY = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ATTENDANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ABSENT_DETAILS = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_MONTHLY_RESISTER = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ATTENDANCE_REPORT = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BY_STUDENT = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BY_SECTION = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BY_COMMUNITY = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BY_GENERAL = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BY_STRENGTH = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BY_BIRTHDAY = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_BY_COMMUNITY_MALE_FEMALE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_NEW_ADMISSION = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ADMISSION_BY_DATE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ADMISSION_BY_STRENGTH = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_STUDENT_DAY_REPORT = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_STAFFMASTER = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_STAFF_ATTENDANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_SALARY_REPORT = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_STAFF_SALARY_PAY = New DevExpress.XtraBars.BarButtonItem()
        Me.TT_TABLECLASSIFY = New DevExpress.XtraBars.BarButtonItem()
        Me.TT_BY_CLARS_TABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.TT_BY_STAFF_TABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.ST_ADMISSION_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDockingMenuItem1 = New DevExpress.XtraBars.BarDockingMenuItem()
        Me.BarMdiChildrenListItem1 = New DevExpress.XtraBars.BarMdiChildrenListItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_CONDUCT_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_ATTENDANCE_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_IDENTIFICATION_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_ATHELETIC_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_CULTURAL_CERTIFICATE = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_HIGHSCHOOL_TC = New DevExpress.XtraBars.BarButtonItem()
        Me.SC_HIGHERSTUDY_TC = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_BOOKS_ENQUIRY = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_BOOKS = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_BOOKSCATEGORY = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_BOOKS_SUBCATEGORY = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_ISSUE_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_RETURN_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_BOOKS_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_UN_RETURN_BOOKS = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_BOOKS_ENQUIRY_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BM_EXPORT_EXCEL_PROMOT = New DevExpress.XtraBars.BarButtonItem()
        Me.EC_EVANTS = New DevExpress.XtraBars.BarButtonItem()
        Me.EC_ASSIGN_STUDENT = New DevExpress.XtraBars.BarButtonItem()
        Me.EC_CLUBS = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.EC_ACTIVITY_MANGEMENT = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_SCHOOL_FEES = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_OPENING_FEES = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_ACCOUNTS_ENTRY = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_ACCOUNTS_ENTRY_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_ACCOUNTS_ENTRY_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_INCOME_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_INCOME_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_EXPENSE_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_EXPENSE_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_G_COLLECTIONS = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_DAY_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_USER_DAY_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_LEDGER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AE_DAY_CASH_CLEAR = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_RECEIPT_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.SF_RECEIPT_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.FR_TOTAL_FEES = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.FR_OVERALL_FEES_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.FR_CLEAR_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.FR_FEESWISE_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.FR_YEARWISE_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_EXAMS = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_SUBJECT = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_MARKS = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_CLASS_SUBJECT = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_MARK_LIST = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_GRADE_LIST = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_MARKLIST_GRADE = New DevExpress.XtraBars.BarButtonItem()
        Me.EM_STUDENTS_MARK = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.TT_BY_CLASSTABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.TT_TABLE_CLASSIFY = New DevExpress.XtraBars.BarButtonItem()
        Me.TT_BY_CLASS_TABLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.TP_BUS = New DevExpress.XtraBars.BarButtonItem()
        Me.TP_BUS_STOPS = New DevExpress.XtraBars.BarButtonItem()
        Me.TP_BUS_ROUTE = New DevExpress.XtraBars.BarButtonItem()
        Me.TP_ASSIGN_BUS_STUDENTS = New DevExpress.XtraBars.BarButtonItem()
        Me.TP_BUS_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.TP_BUS_STUDENT_INFO = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_LEDGER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_LEDGER_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_OUTSTANDING_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CREDITORS_AGE_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DEBITORS_AGE_BALANCE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CASH_BOOK = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_CREDITORS_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_DEBITORS_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_INCOME_EXPENSES_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.AC_FINANCE_TRANSACTION = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_SALESSTOCKVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_BATCH_SALES_STOCK_VALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_ = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_PURCHASEVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_BATCH_PURCHASEVALUE = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_GROUPSUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_AGEING = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_STOCK_SUMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_BATCH_STOCK_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRODUCT_INFORMATION = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRICELIST_INFORMATION = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PHYSICAL_STOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_OPENING_STOCK_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PACK_LEDGER = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_SUPPLER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_USER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_RETURN_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_ORDER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_BILL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_PRIDUCT_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_RETURN_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_ORDER_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_PRODUCT_CHART = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_GROUP_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_DAY_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        Me.PU_MONTH_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_CUSTOMER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_POINTS_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_USER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_RETURN_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_ORDER_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_AREA_BILL_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_BILL_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_PRODUCT_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_RETURN_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_ORDER_DETAILED = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_LOAD_CHART = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_ROUTE_SUMMARY = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_DAY_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_MONTH_ANALYSIS = New DevExpress.XtraBars.BarButtonItem()
        Me.SA_PRODUCT_AGEING = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.PR_PRIDUCTION_STOCK = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.ACCOUNTS = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_LEDGER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_AGE_BALANCE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BOOKS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BALANCE_SUMMARY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FINANCE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PRODUCT = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SALES_STOCKVALUE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_PURCHAS_STOCKVALUE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_OPENING_STOCK = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_PRODUCTION = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PURCHASE = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SUMMARY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_DETAILED = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ANALYSIS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SALES = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SALES_CHART = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SALES_AGE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.RepositoryItemSpreadsheetFontSizeEdit1 = New DevExpress.XtraSpreadsheet.Design.RepositoryItemSpreadsheetFontSizeEdit()
        Me.RepositoryItemPopupGalleryEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit()
        Me.ribbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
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
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.CellsRibbonPageGroup5 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup6 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup7 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.CellsRibbonPageGroup8 = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RPG_TIME_TABLE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_TIME_TABLE_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_TIME_TABLE = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SKIINS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_SKIN = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_CONDUCT_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ATTENDANCE_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_IDENTIFICATION_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribbonImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ribbonImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.navbarImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.navbarImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RibbonMiniToolbar1 = New DevExpress.XtraBars.Ribbon.RibbonMiniToolbar(Me.components)
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_CERTIFICATES = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SKINS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_TIMETABLE_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_T = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.EM_STUDENT_MARKS_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_CLASS_MARKS_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SUBJECT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_EXAM_MASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_EXAM = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SUMMARY_REPORTS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BALANCE_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_COLLECTION_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_FEES_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_CULTURAL_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_EVENT_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_RECEIPT_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FEES_RETURN = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_SCHOOL_FEES = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_BOOKS_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ISSUE_PROCESS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BOOK_MASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_LIBRARY = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_BACKUP = New DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpreadsheetFontSizeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupGalleryEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ribbonControl
        '
        Me.ribbonControl.ApplicationButtonText = Nothing
        Me.ribbonControl.ExpandCollapseItem.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribbonControl.ExpandCollapseItem.Id = 0
        Me.ribbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl.ExpandCollapseItem, Me.iExit, Me.HP_HELP, Me.HP_ABOUT, Me.siStatus, Me.siInfo, Me.SK_SKINS, Me.BarButtonItem1, Me.Username, Me.CompanyName, Me.Usertype, Me.SERVERNAME, Me.Systemname, Me.Databasename, Me.BarButtonItem2, Me.BTNPrinters, Me.SI_SALES_INVOICE, Me.AC_CUSTOMER, Me.AC_SUPPLIER, Me.AC_GENERALACCOUNT, Me.PR_PRODUCT_MASTER, Me.Menu_Login, Me.Menu_Dashboard, Me.Menu_Connection, Me.Menu_Logout, Me.SI_PUMB_CLOSING, Me.AC_ACCOUNTSENTRY, Me.Punkdashboard, Me.SI_SALES_BILL_SUMMARY, Me.RPT_Purchase, Me.RPT_Account, Me.RPT_Product, Me.BACK_BACKUP, Me.Dashboard, Me.SI_SALES_BILL_DETAILED, Me.BarButtonItem8, Me.BarCompanyText, Me.BarSoftware, Me.SI_VEHICLE_LEDGER, Me.SI_PRODUCT_SALES, Me.SI_CREDIT_SALES, Me.BarButtonItem16, Me.SI_SALES_ANALISIS, Me.PI_PURCHASE_BILL_SUMMARY, Me.PI_PURCHASE_BILL_DETAILED, Me.PI_PURCHASEINVOICE, Me.PI_PRODUCT_PURCHASE, Me.PR_STOCK_STATEMENT, Me.PR_STOCK_LEDGER, Me.PR_STOCK_SUMMARY, Me.AC_DAYBOOK_SUMMARY, Me.AC_ACCOUNTLEDGER, Me.AC_GROUP_LEDGER, Me.AC_ENTRY_SUMMARY, Me.AC_ENTRY_DETAILED, Me.PR_OPENING_STOCK, Me.PR_CLOSING_STOCKVALUE, Me.BarButtonItem31, Me.AC_CREDITSUMMARY, Me.AC_Closingbalance, Me.AC_EXPENSESUMMARY, Me.AC_DEBITSUMMARY, Me.PR_OPENING_STOCKVALUE, Me.PR_, Me.BarButtonItem3, Me.Menu_Usersettings, Me.Menu_Settings, Me.HM_ROOMS_MASTER, Me.HM_ROOMS_CHARGES, Me.HM_HOTEL_SETTLEMENT, Me.HM_CHECKOUT_SUMMARY, Me.HM_GST_SUMMARY, Me.HM_RESERVED_ROOMS, Me.HM_ROOMS_SUMMARY, Me.HM_OCCUPIED_ROOMS, Me.HM_RECEIPT_DETAILS, Me.HM_CREDIT_SUMMARY, Me.HM_CLEANING_SERVICE, Me.HM_PENDING_CLEAN, Me.HM_BLOCKED_HISTORY, Me.HM_BLOCKED_ROOMS, Me.FO_ROOM_RESERVE, Me.FO_RESERVED_ROOMS, Me.FO_CHECKIN_ROOMS, Me.FO_TODAY_VOCATED_ROOMS, Me.FO_ROOMS_AVAILABILITY, Me.FO_ROOMS_STATUS, Me.FO_ROOMS_CLEAN, Me.FO_ROOMS_BLOCKED, Me.RM_PRODUCT, Me.RM_TABLES, Me.RM_WAITER, Me.RM_SALES_SUMMARAY, Me.RM_SALES_DETAILED, Me.FM_PRODUCT_SALES, Me.RM_PRODUCT_DETAILS, Me.RM_TABLES_DETAILS, Me.RM_WAITER_DETAILS, Me.RM_KOT_LEDGER, Me.RM_KOT_DAYBOOK, Me.RM_PURCHASE_SUMMARY, Me.RM_PURCHASE_DETAILED, Me.RM_PRODUCT_PURCHASE, Me.RM_GODOWN_STOCK, Me.RM_GODOWN_IN_OUT_DETAILS, Me.RS_RESTAURENT_SALES, Me.RS_BILL_RECEIPT, Me.RS_PURCHASE, Me.RS_GODOWN_IN, Me.RS_GODOWN_OUT, Me.HM_Cleaner_Summary, Me.ST_STUDENT_MASTER, Me.ST_ADMISSION_ENQUIRY, Me.ST_ATTENDANCE, Me.ST_ABSENT_DETAILS, Me.ST_MONTHLY_RESISTER, Me.ST_ATTENDANCE_REPORT, Me.ST_BY_STUDENT, Me.ST_BY_SECTION, Me.ST_BY_COMMUNITY, Me.ST_BY_GENERAL, Me.ST_BY_STRENGTH, Me.ST_BY_BIRTHDAY, Me.ST_BY_COMMUNITY_MALE_FEMALE, Me.ST_NEW_ADMISSION, Me.ST_ADMISSION_BY_DATE, Me.ST_ADMISSION_BY_STRENGTH, Me.ST_STUDENT_DAY_REPORT, Me.SF_STAFFMASTER, Me.SF_STAFF_ATTENDANCE, Me.SF_SALARY_REPORT, Me.SF_STAFF_SALARY_PAY, Me.TT_TABLECLASSIFY, Me.TT_BY_CLARS_TABLE, Me.TT_BY_STAFF_TABLE, Me.ST_ADMISSION_LEDGER, Me.BarDockingMenuItem1, Me.BarMdiChildrenListItem1, Me.BarButtonItem7, Me.BarButtonItem9, Me.SC_CONDUCT_CERTIFICATE, Me.SC_ATTENDANCE_CERTIFICATE, Me.SC_IDENTIFICATION_CERTIFICATE, Me.SC_ATHELETIC_CERTIFICATE, Me.SC_CULTURAL_CERTIFICATE, Me.SC_HIGHSCHOOL_TC, Me.SC_HIGHERSTUDY_TC, Me.BM_BOOKS_ENQUIRY, Me.BM_BOOKS, Me.BarButtonItem10, Me.BM_BOOKSCATEGORY, Me.BM_BOOKS_SUBCATEGORY, Me.BM_ISSUE_BOOK, Me.BM_RETURN_BOOK, Me.BM_BOOKS_INFO, Me.BM_UN_RETURN_BOOKS, Me.BM_BOOKS_ENQUIRY_INFO, Me.BarButtonItem11, Me.BM_EXPORT_EXCEL_PROMOT, Me.EC_EVANTS, Me.EC_ASSIGN_STUDENT, Me.EC_CLUBS, Me.BarButtonItem13, Me.EC_ACTIVITY_MANGEMENT, Me.SF_SCHOOL_FEES, Me.SF_OPENING_FEES, Me.AE_ACCOUNTS_ENTRY, Me.AE_ACCOUNTS_ENTRY_DETAILED, Me.AE_ACCOUNTS_ENTRY_SUMMARY, Me.AE_INCOME_SUMMARY, Me.AE_INCOME_DETAILED, Me.AE_EXPENSE_SUMMARY, Me.AE_EXPENSE_DETAILED, Me.AE_G_COLLECTIONS, Me.AE_DAY_BOOK, Me.AE_USER_DAY_BOOK, Me.AE_LEDGER_SUMMARY, Me.AE_DAY_CASH_CLEAR, Me.BarButtonItem14, Me.SF_RECEIPT_DETAILED, Me.SF_RECEIPT_SUMMARY, Me.BarButtonItem15, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.FR_TOTAL_FEES, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.FR_OVERALL_FEES_SUMMARY, Me.FR_CLEAR_SUMMARY, Me.FR_FEESWISE_SUMMARY, Me.FR_YEARWISE_SUMMARY, Me.EM_EXAMS, Me.EM_SUBJECT, Me.EM_MARKS, Me.EM_CLASS_SUBJECT, Me.EM_MARK_LIST, Me.EM_GRADE_LIST, Me.EM_MARKLIST_GRADE, Me.EM_STUDENTS_MARK, Me.BarButtonItem23, Me.BarButtonItem24, Me.TT_BY_CLASSTABLE, Me.BarButtonItem25, Me.TT_TABLE_CLASSIFY, Me.TT_BY_CLASS_TABLE, Me.BarButtonItem26, Me.TP_BUS, Me.TP_BUS_STOPS, Me.TP_BUS_ROUTE, Me.TP_ASSIGN_BUS_STUDENTS, Me.TP_BUS_INFO, Me.TP_BUS_STUDENT_INFO, Me.AC_LEDGER_SUMMARY, Me.AC_LEDGER_DETAILED, Me.BarButtonItem27, Me.AC_OUTSTANDING_LEDGER, Me.AC_CREDITORS_AGE_BALANCE, Me.AC_DEBITORS_AGE_BALANCE, Me.BarButtonItem28, Me.BarButtonItem29, Me.AC_CASH_BOOK, Me.BarButtonItem30, Me.AC_CREDITORS_SUMMARY, Me.AC_DEBITORS_SUMMARY, Me.AC_INCOME_EXPENSES_SUMMARY, Me.AC_FINANCE_TRANSACTION, Me.PR_PRODUCT_SALESSTOCKVALUE, Me.PR_BATCH_SALES_STOCK_VALUE, Me.PR_PRODUCT_, Me.PR_PRODUCT_PURCHASEVALUE, Me.PR_BATCH_PURCHASEVALUE, Me.PR_PRODUCT_LEDGER, Me.PR_PRODUCT_GROUPSUMMARY, Me.PR_PRODUCT_AGEING, Me.PR_PRODUCT_STOCK_SUMARY, Me.PR_BATCH_STOCK_SUMMARY, Me.PR_PRODUCT_ANALYSIS, Me.PR_PRODUCT_INFORMATION, Me.PR_PRICELIST_INFORMATION, Me.PR_PHYSICAL_STOCK, Me.PR_OPENING_STOCK_SUMMARY, Me.BarButtonItem32, Me.BarButtonItem33, Me.PR_PACK_LEDGER, Me.PU_BILL_SUMMARY, Me.PU_SUPPLER_SUMMARY, Me.PU_USER_SUMMARY, Me.PU_RETURN_SUMMARY, Me.PU_ORDER_SUMMARY, Me.PU_BILL_DETAILED, Me.PU_PRIDUCT_DETAILED, Me.PU_RETURN_DETAILED, Me.PU_ORDER_DETAILED, Me.PU_PRODUCT_CHART, Me.PU_GROUP_SUMMARY, Me.PU_DAY_ANALYSIS, Me.PU_MONTH_ANALYSIS, Me.SA_BILL_SUMMARY, Me.SA_CUSTOMER_SUMMARY, Me.SA_POINTS_SUMMARY, Me.BarButtonItem34, Me.SA_USER_SUMMARY, Me.SA_RETURN_SUMMARY, Me.SA_ORDER_SUMMARY, Me.SA_AREA_BILL_SUMMARY, Me.SA_BILL_DETAILED, Me.SA_PRODUCT_DETAILED, Me.SA_RETURN_DETAILED, Me.SA_ORDER_DETAILED, Me.SA_LOAD_CHART, Me.SA_ROUTE_SUMMARY, Me.SA_DAY_ANALYSIS, Me.SA_MONTH_ANALYSIS, Me.SA_PRODUCT_AGEING, Me.BarButtonItem35, Me.BarButtonItem36, Me.PR_PRIDUCTION_STOCK, Me.BarButtonItem37, Me.BarButtonItem38})
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.MaxItemId = 1
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.PageHeaderItemLinks.Add(Me.HP_ABOUT)
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ACCOUNTS, Me.PRODUCT, Me.PURCHASE, Me.SALES})
        Me.ribbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemFontEdit1, Me.RepositoryItemSpreadsheetFontSizeEdit1, Me.RepositoryItemPopupGalleryEdit1})
        Me.ribbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.MacOffice
        Me.ribbonControl.Size = New System.Drawing.Size(1100, 143)
        Me.ribbonControl.StatusBar = Me.ribbonStatusBar
        Me.ribbonControl.Toolbar.ItemLinks.Add(Me.HP_HELP)
        Me.ribbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Above
        '
        'iExit
        '
        Me.iExit.Caption = "Exit"
        Me.iExit.Description = "Closes this program after prompting you to save unsaved data."
        Me.iExit.Hint = "Closes this program after prompting you to save unsaved data"
        Me.iExit.Id = 20
        Me.iExit.ImageIndex = 6
        Me.iExit.ImageUri.Uri = "Cancel"
        Me.iExit.LargeImageIndex = 6
        Me.iExit.Name = "iExit"
        '
        'HP_HELP
        '
        Me.HP_HELP.AccessibleName = ""
        Me.HP_HELP.Caption = "Help"
        Me.HP_HELP.Description = "Start the program help system."
        Me.HP_HELP.DropDownEnabled = False
        Me.HP_HELP.Hint = "Start the program help system"
        Me.HP_HELP.Id = 22
        Me.HP_HELP.ImageIndex = 7
        Me.HP_HELP.LargeImageIndex = 7
        Me.HP_HELP.Name = "HP_HELP"
        '
        'HP_ABOUT
        '
        Me.HP_ABOUT.AccessibleName = ""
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
        Me.SK_SKINS.AccessibleName = ""
        Me.SK_SKINS.Caption = "Skins"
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
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 397
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BTNPrinters
        '
        Me.BTNPrinters.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BTNPrinters.Caption = "Printers"
        Me.BTNPrinters.Id = 398
        Me.BTNPrinters.Name = "BTNPrinters"
        '
        'SI_SALES_INVOICE
        '
        Me.SI_SALES_INVOICE.AccessibleName = ""
        Me.SI_SALES_INVOICE.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.SI_SALES_INVOICE.Caption = "Sales Invoice"
        Me.SI_SALES_INVOICE.Id = 400
        Me.SI_SALES_INVOICE.ImageUri.Uri = "Edit"
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SI_SALES_INVOICE.ItemAppearance.Disabled.Options.UseFont = True
        Me.SI_SALES_INVOICE.Name = "SI_SALES_INVOICE"
        Me.SI_SALES_INVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'AC_CUSTOMER
        '
        Me.AC_CUSTOMER.AccessibleName = ""
        Me.AC_CUSTOMER.Caption = "Customer"
        Me.AC_CUSTOMER.Id = 401
        Me.AC_CUSTOMER.ImageUri.Uri = "BringForward"
        Me.AC_CUSTOMER.Name = "AC_CUSTOMER"
        Me.AC_CUSTOMER.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'AC_SUPPLIER
        '
        Me.AC_SUPPLIER.AccessibleName = ""
        Me.AC_SUPPLIER.Caption = "Supplier"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
