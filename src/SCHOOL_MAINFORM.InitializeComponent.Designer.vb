Partial Class SCHOOL_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GalleryItemGroup3 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim SpreadsheetCommandGalleryItem11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem22 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem
        Dim SpreadsheetCommandGalleryItem23 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem
        Dim SpreadsheetCommandGalleryItem12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem17 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem18 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem19 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        SpreadsheetCommandGalleryItem22 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        SpreadsheetCommandGalleryItem23 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(SCHOOL_MAINFORM))
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RPG_SCHOOL_CERTIFICATE = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.Menu_Login = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Connection = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Settings = New DevExpress.XtraBars.BarSubItem()
        Me.Menu_Usersettings = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Dashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.Menu_Logout = New DevExpress.XtraBars.BarButtonItem()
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
        Me.RBN_BACKUP = New DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage()
        Me.RPG_BACKUP = New DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup()
        Me.RBN_STUDENT = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_ADMISSION = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_STUDENT_ATTENDANCE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_STUDENT_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ADMISSION_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_STATISAL_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_STAFF = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_STAFF = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_STAFF_ATTENDANCE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RTN_ACCOUNTS = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_ACCOUNTS_ENTRY = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNTS_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_FINAL_ACCOUNTS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_USER_CASH = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ACCOUNT_MASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_EVENTS_CLUB = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_EVENTS_MASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_CLUB_MASTER_MEET = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_LIBRARY = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_BOOK_MASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_ISSUE_PROCESS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BOOKS_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RBN_SCHOOL_FEES = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_FEES_RETURN = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_RECEIPT_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_EVENT_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_CULTURAL_CERTIFICATE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_FEES_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_COLLECTION_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BALANCE_REPORT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SUMMARY_REPORTS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_EXAM = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_EXAM_MASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_SUBJECT = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_CLASS_MARKS_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.EM_STUDENT_MARKS_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPN_T = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_TRANSPORT = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_VEHICLE_MASTER = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BUS_STUDENTS = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RPG_BUS_STUDENT_INFO = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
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
        Me.RBN_SKINS = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RPG_SKIN = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPG_SCHOOL_CERTIFICATE, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ribbonControl.ApplicationButtonDropDownControl = Me.RPG_SCHOOL_CERTIFICATE
        Me.ribbonControl.ApplicationButtonText = Nothing
        Me.ribbonControl.ExpandCollapseItem.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribbonControl.ExpandCollapseItem.Id = 0
        Me.ribbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl.ExpandCollapseItem, Me.iExit, Me.HP_HELP, Me.HP_ABOUT, Me.siStatus, Me.siInfo, Me.SK_SKINS, Me.BarButtonItem1, Me.Username, Me.CompanyName, Me.Usertype, Me.SERVERNAME, Me.Systemname, Me.Databasename, Me.BarButtonItem2, Me.BTNPrinters, Me.SI_SALES_INVOICE, Me.AC_CUSTOMER, Me.AC_SUPPLIER, Me.AC_GENERALACCOUNT, Me.PR_PRODUCT_MASTER, Me.Menu_Login, Me.Menu_Dashboard, Me.Menu_Connection, Me.Menu_Logout, Me.SI_PUMB_CLOSING, Me.AC_ACCOUNTSENTRY, Me.Punkdashboard, Me.SI_SALES_BILL_SUMMARY, Me.RPT_Purchase, Me.RPT_Account, Me.RPT_Product, Me.BACK_BACKUP, Me.Dashboard, Me.SI_SALES_BILL_DETAILED, Me.BarButtonItem8, Me.BarCompanyText, Me.BarSoftware, Me.SI_VEHICLE_LEDGER, Me.SI_PRODUCT_SALES, Me.SI_CREDIT_SALES, Me.BarButtonItem16, Me.SI_SALES_ANALISIS, Me.PI_PURCHASE_BILL_SUMMARY, Me.PI_PURCHASE_BILL_DETAILED, Me.PI_PURCHASEINVOICE, Me.PI_PRODUCT_PURCHASE, Me.PR_STOCK_STATEMENT, Me.PR_STOCK_LEDGER, Me.PR_STOCK_SUMMARY, Me.AC_DAYBOOK_SUMMARY, Me.AC_ACCOUNTLEDGER, Me.AC_GROUP_LEDGER, Me.AC_ENTRY_SUMMARY, Me.AC_ENTRY_DETAILED, Me.PR_OPENING_STOCK, Me.PR_CLOSING_STOCKVALUE, Me.BarButtonItem31, Me.AC_CREDITSUMMARY, Me.AC_Closingbalance, Me.AC_EXPENSESUMMARY, Me.AC_DEBITSUMMARY, Me.PR_OPENING_STOCKVALUE, Me.PR_, Me.BarButtonItem3, Me.Menu_Usersettings, Me.Menu_Settings, Me.HM_ROOMS_MASTER, Me.HM_ROOMS_CHARGES, Me.HM_HOTEL_SETTLEMENT, Me.HM_CHECKOUT_SUMMARY, Me.HM_GST_SUMMARY, Me.HM_RESERVED_ROOMS, Me.HM_ROOMS_SUMMARY, Me.HM_OCCUPIED_ROOMS, Me.HM_RECEIPT_DETAILS, Me.HM_CREDIT_SUMMARY, Me.HM_CLEANING_SERVICE, Me.HM_PENDING_CLEAN, Me.HM_BLOCKED_HISTORY, Me.HM_BLOCKED_ROOMS, Me.FO_ROOM_RESERVE, Me.FO_RESERVED_ROOMS, Me.FO_CHECKIN_ROOMS, Me.FO_TODAY_VOCATED_ROOMS, Me.FO_ROOMS_AVAILABILITY, Me.FO_ROOMS_STATUS, Me.FO_ROOMS_CLEAN, Me.FO_ROOMS_BLOCKED, Me.RM_PRODUCT, Me.RM_TABLES, Me.RM_WAITER, Me.RM_SALES_SUMMARAY, Me.RM_SALES_DETAILED, Me.FM_PRODUCT_SALES, Me.RM_PRODUCT_DETAILS, Me.RM_TABLES_DETAILS, Me.RM_WAITER_DETAILS, Me.RM_KOT_LEDGER, Me.RM_KOT_DAYBOOK, Me.RM_PURCHASE_SUMMARY, Me.RM_PURCHASE_DETAILED, Me.RM_PRODUCT_PURCHASE, Me.RM_GODOWN_STOCK, Me.RM_GODOWN_IN_OUT_DETAILS, Me.RS_RESTAURENT_SALES, Me.RS_BILL_RECEIPT, Me.RS_PURCHASE, Me.RS_GODOWN_IN, Me.RS_GODOWN_OUT, Me.HM_Cleaner_Summary, Me.ST_STUDENT_MASTER, Me.ST_ADMISSION_ENQUIRY, Me.ST_ATTENDANCE, Me.ST_ABSENT_DETAILS, Me.ST_MONTHLY_RESISTER, Me.ST_ATTENDANCE_REPORT, Me.ST_BY_STUDENT, Me.ST_BY_SECTION, Me.ST_BY_COMMUNITY, Me.ST_BY_GENERAL, Me.ST_BY_STRENGTH, Me.ST_BY_BIRTHDAY, Me.ST_BY_COMMUNITY_MALE_FEMALE, Me.ST_NEW_ADMISSION, Me.ST_ADMISSION_BY_DATE, Me.ST_ADMISSION_BY_STRENGTH, Me.ST_STUDENT_DAY_REPORT, Me.SF_STAFFMASTER, Me.SF_STAFF_ATTENDANCE, Me.SF_SALARY_REPORT, Me.SF_STAFF_SALARY_PAY, Me.TT_TABLECLASSIFY, Me.TT_BY_CLARS_TABLE, Me.TT_BY_STAFF_TABLE, Me.ST_ADMISSION_LEDGER, Me.BarDockingMenuItem1, Me.BarMdiChildrenListItem1, Me.BarButtonItem7, Me.BarButtonItem9, Me.SC_CONDUCT_CERTIFICATE, Me.SC_ATTENDANCE_CERTIFICATE, Me.SC_IDENTIFICATION_CERTIFICATE, Me.SC_ATHELETIC_CERTIFICATE, Me.SC_CULTURAL_CERTIFICATE, Me.SC_HIGHSCHOOL_TC, Me.SC_HIGHERSTUDY_TC, Me.BM_BOOKS_ENQUIRY, Me.BM_BOOKS, Me.BarButtonItem10, Me.BM_BOOKSCATEGORY, Me.BM_BOOKS_SUBCATEGORY, Me.BM_ISSUE_BOOK, Me.BM_RETURN_BOOK, Me.BM_BOOKS_INFO, Me.BM_UN_RETURN_BOOKS, Me.BM_BOOKS_ENQUIRY_INFO, Me.BarButtonItem11, Me.BM_EXPORT_EXCEL_PROMOT, Me.EC_EVANTS, Me.EC_ASSIGN_STUDENT, Me.EC_CLUBS, Me.BarButtonItem13, Me.EC_ACTIVITY_MANGEMENT, Me.SF_SCHOOL_FEES, Me.SF_OPENING_FEES, Me.AE_ACCOUNTS_ENTRY, Me.AE_ACCOUNTS_ENTRY_DETAILED, Me.AE_ACCOUNTS_ENTRY_SUMMARY, Me.AE_INCOME_SUMMARY, Me.AE_INCOME_DETAILED, Me.AE_EXPENSE_SUMMARY, Me.AE_EXPENSE_DETAILED, Me.AE_G_COLLECTIONS, Me.AE_DAY_BOOK, Me.AE_USER_DAY_BOOK, Me.AE_LEDGER_SUMMARY, Me.AE_DAY_CASH_CLEAR, Me.BarButtonItem14, Me.SF_RECEIPT_DETAILED, Me.SF_RECEIPT_SUMMARY, Me.BarButtonItem15, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.FR_TOTAL_FEES, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.FR_OVERALL_FEES_SUMMARY, Me.FR_CLEAR_SUMMARY, Me.FR_FEESWISE_SUMMARY, Me.FR_YEARWISE_SUMMARY, Me.EM_EXAMS, Me.EM_SUBJECT, Me.EM_MARKS, Me.EM_CLASS_SUBJECT, Me.EM_MARK_LIST, Me.EM_GRADE_LIST, Me.EM_MARKLIST_GRADE, Me.EM_STUDENTS_MARK, Me.BarButtonItem23, Me.BarButtonItem24, Me.TT_BY_CLASSTABLE, Me.BarButtonItem25, Me.TT_TABLE_CLASSIFY, Me.TT_BY_CLASS_TABLE, Me.BarButtonItem26, Me.TP_BUS, Me.TP_BUS_STOPS, Me.TP_BUS_ROUTE, Me.TP_ASSIGN_BUS_STUDENTS, Me.TP_BUS_INFO, Me.TP_BUS_STUDENT_INFO})
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.MaxItemId = 76
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.PageHeaderItemLinks.Add(Me.HP_ABOUT)
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RBN_BACKUP, Me.RBN_STUDENT, Me.RBN_STAFF, Me.RTN_ACCOUNTS, Me.RBN_EVENTS_CLUB, Me.RBN_LIBRARY, Me.RBN_SCHOOL_FEES, Me.RPN_CERTIFICATE, Me.RPN_FEES_REPORT, Me.RPN_EXAM, Me.RPN_T, Me.RPG_TRANSPORT, Me.RBN_SKINS})
        Me.ribbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemFontEdit1, Me.RepositoryItemSpreadsheetFontSizeEdit1, Me.RepositoryItemPopupGalleryEdit1})
        Me.ribbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.ribbonControl.Size = New System.Drawing.Size(1100, 143)
        Me.ribbonControl.StatusBar = Me.ribbonStatusBar
        Me.ribbonControl.Toolbar.ItemLinks.Add(Me.HP_HELP)
        Me.ribbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Above
        '
        'RPG_SCHOOL_CERTIFICATE
        '
        Me.RPG_SCHOOL_CERTIFICATE.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Login), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Connection), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Settings), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Dashboard), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Logout), New DevExpress.XtraBars.LinkPersistInfo(Me.iExit)})
        Me.RPG_SCHOOL_CERTIFICATE.Name = "RPG_SCHOOL_CERTIFICATE"
        Me.RPG_SCHOOL_CERTIFICATE.ShowRightPane = True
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
        Me.Menu_Connection.ImageUri.Uri = "Customization"
        Me.Menu_Connection.Name = "Menu_Connection"
        '
        'Menu_Settings
        '
        Me.Menu_Settings.Caption = "Settings"
        Me.Menu_Settings.Id = 1
        Me.Menu_Settings.ImageUri.Uri = "Customization"
        Me.Menu_Settings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Usersettings)})
        Me.Menu_Settings.Name = "Menu_Settings"
        '
        'Menu_Usersettings
        '
        Me.Menu_Usersettings.Caption = "User Settings"
        Me.Menu_Usersettings.Id = 2
        Me.Menu_Usersettings.Name = "Menu_Usersettings"
        '
        'Menu_Dashboard
        '
        Me.Menu_Dashboard.Caption = "Dashboard"
        Me.Menu_Dashboard.Id = 3
        Me.Menu_Dashboard.ImageUri.Uri = "CustomizeGrid"
        Me.Menu_Dashboard.Name = "Menu_Dashboard"
        Me.Menu_Dashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'Menu_Logout
        '
        Me.Menu_Logout.Caption = "Logout"
        Me.Menu_Logout.Id = 1
        Me.Menu_Logout.ImageUri.Uri = "DeleteDataSource"
        Me.Menu_Logout.Name = "Menu_Logout"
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
        Me.SK_SKINS.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Right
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
        Me.AC_SUPPLIER.Id = 403
        Me.AC_SUPPLIER.ImageUri.Uri = "BringToFront"
        Me.AC_SUPPLIER.Name = "AC_SUPPLIER"
        Me.AC_SUPPLIER.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'AC_GENERALACCOUNT
        '
        Me.AC_GENERALACCOUNT.AccessibleName = ""
        Me.AC_GENERALACCOUNT.Caption = "General Account"
        Me.AC_GENERALACCOUNT.Id = 404
        Me.AC_GENERALACCOUNT.ImageUri.Uri = "AlignVerticalCenter"
        Me.AC_GENERALACCOUNT.Name = "AC_GENERALACCOUNT"
        Me.AC_GENERALACCOUNT.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'PR_PRODUCT_MASTER
        '
        Me.PR_PRODUCT_MASTER.AccessibleName = ""
        Me.PR_PRODUCT_MASTER.Caption = "Product Master"
        Me.PR_PRODUCT_MASTER.Id = 405
        Me.PR_PRODUCT_MASTER.ImageUri.Uri = "AddNewDataSource"
        Me.PR_PRODUCT_MASTER.Name = "PR_PRODUCT_MASTER"
        '
        'SI_PUMB_CLOSING
        '
        Me.SI_PUMB_CLOSING.AccessibleName = ""
        Me.SI_PUMB_CLOSING.Caption = "Pump Closing"
        Me.SI_PUMB_CLOSING.Id = 3
        Me.SI_PUMB_CLOSING.ImageUri.Uri = "Paste"
        Me.SI_PUMB_CLOSING.Name = "SI_PUMB_CLOSING"
        '
        'AC_ACCOUNTSENTRY
        '
        Me.AC_ACCOUNTSENTRY.AccessibleName = ""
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
        Me.SI_SALES_BILL_SUMMARY.AccessibleName = ""
        Me.SI_SALES_BILL_SUMMARY.Caption = "Bill Summary"
        Me.SI_SALES_BILL_SUMMARY.Id = 320
        Me.SI_SALES_BILL_SUMMARY.ImageUri.Uri = "Currency"
        Me.SI_SALES_BILL_SUMMARY.Name = "SI_SALES_BILL_SUMMARY"
        Me.SI_SALES_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.SI_SALES_BILL_SUMMARY.Tag = ""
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
        Me.BACK_BACKUP.AccessibleName = ""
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
        Me.SI_SALES_BILL_DETAILED.AccessibleName = ""
        Me.SI_SALES_BILL_DETAILED.Caption = "Bill Detailed"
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
        Me.BarCompanyText.Caption = "TELVIRIXTech Software"
        Me.BarCompanyText.Id = 8
        Me.BarCompanyText.Name = "BarCompanyText"
        Me.BarCompanyText.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarSoftware
        '
        Me.BarSoftware.Caption = "TELVIRIXTech Software"
        Me.BarSoftware.Id = 10
        Me.BarSoftware.Name = "BarSoftware"
        Me.BarSoftware.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SI_VEHICLE_LEDGER
        '
        Me.SI_VEHICLE_LEDGER.AccessibleName = ""
        Me.SI_VEHICLE_LEDGER.Caption = "Vehicle Ledger"
        Me.SI_VEHICLE_LEDGER.Id = 11
        Me.SI_VEHICLE_LEDGER.ImageUri.Uri = "ClearFormatting"
        Me.SI_VEHICLE_LEDGER.Name = "SI_VEHICLE_LEDGER"
        Me.SI_VEHICLE_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_PRODUCT_SALES
        '
        Me.SI_PRODUCT_SALES.AccessibleName = ""
        Me.SI_PRODUCT_SALES.Caption = "Product Sales"
        Me.SI_PRODUCT_SALES.Id = 12
        Me.SI_PRODUCT_SALES.ImageUri.Uri = "AddNewDataSource"
        Me.SI_PRODUCT_SALES.Name = "SI_PRODUCT_SALES"
        Me.SI_PRODUCT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SI_CREDIT_SALES
        '
        Me.SI_CREDIT_SALES.AccessibleName = ""
        Me.SI_CREDIT_SALES.Caption = "Credit Sales"
        Me.SI_CREDIT_SALES.Id = 13
        Me.SI_CREDIT_SALES.ImageUri.Uri = "Customization"
        Me.SI_CREDIT_SALES.Name = "SI_CREDIT_SALES"
        Me.SI_CREDIT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "AGE Balance"
        Me.BarButtonItem16.Id = 1
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'SI_SALES_ANALISIS
        '
        Me.SI_SALES_ANALISIS.AccessibleName = ""
        Me.SI_SALES_ANALISIS.Caption = "Sales Analisis"
        Me.SI_SALES_ANALISIS.Id = 3
        Me.SI_SALES_ANALISIS.ImageUri.Uri = "ClearFormatting"
        Me.SI_SALES_ANALISIS.Name = "SI_SALES_ANALISIS"
        Me.SI_SALES_ANALISIS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASE_BILL_SUMMARY
        '
        Me.PI_PURCHASE_BILL_SUMMARY.AccessibleName = ""
        Me.PI_PURCHASE_BILL_SUMMARY.Caption = "Bill Summary"
        Me.PI_PURCHASE_BILL_SUMMARY.Id = 4
        Me.PI_PURCHASE_BILL_SUMMARY.ImageUri.Uri = "SnapToCells"
        Me.PI_PURCHASE_BILL_SUMMARY.Name = "PI_PURCHASE_BILL_SUMMARY"
        Me.PI_PURCHASE_BILL_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASE_BILL_DETAILED
        '
        Me.PI_PURCHASE_BILL_DETAILED.AccessibleName = ""
        Me.PI_PURCHASE_BILL_DETAILED.Caption = "Bill Detailed"
        Me.PI_PURCHASE_BILL_DETAILED.Id = 7
        Me.PI_PURCHASE_BILL_DETAILED.ImageUri.Uri = "SendBackward"
        Me.PI_PURCHASE_BILL_DETAILED.Name = "PI_PURCHASE_BILL_DETAILED"
        Me.PI_PURCHASE_BILL_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PI_PURCHASEINVOICE
        '
        Me.PI_PURCHASEINVOICE.AccessibleName = ""
        Me.PI_PURCHASEINVOICE.Caption = "Purchase Invoice"
        Me.PI_PURCHASEINVOICE.Id = 8
        Me.PI_PURCHASEINVOICE.ImageUri.Uri = "EditDataSource"
        Me.PI_PURCHASEINVOICE.Name = "PI_PURCHASEINVOICE"
        Me.PI_PURCHASEINVOICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PI_PRODUCT_PURCHASE
        '
        Me.PI_PRODUCT_PURCHASE.AccessibleName = ""
        Me.PI_PRODUCT_PURCHASE.Caption = "Product_Purchase"
        Me.PI_PRODUCT_PURCHASE.Id = 10
        Me.PI_PRODUCT_PURCHASE.ImageUri.Uri = "Zoom"
        Me.PI_PRODUCT_PURCHASE.Name = "PI_PRODUCT_PURCHASE"
        Me.PI_PRODUCT_PURCHASE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_STOCK_STATEMENT
        '
        Me.PR_STOCK_STATEMENT.AccessibleName = ""
        Me.PR_STOCK_STATEMENT.Caption = "Stock Statement"
        Me.PR_STOCK_STATEMENT.Id = 405
        Me.PR_STOCK_STATEMENT.ImageUri.Uri = "Currency"
        Me.PR_STOCK_STATEMENT.Name = "PR_STOCK_STATEMENT"
        Me.PR_STOCK_STATEMENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_STOCK_LEDGER
        '
        Me.PR_STOCK_LEDGER.AccessibleName = ""
        Me.PR_STOCK_LEDGER.Caption = "Stock Ledger"
        Me.PR_STOCK_LEDGER.Id = 406
        Me.PR_STOCK_LEDGER.ImageUri.Uri = "BringForward"
        Me.PR_STOCK_LEDGER.Name = "PR_STOCK_LEDGER"
        Me.PR_STOCK_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_STOCK_SUMMARY
        '
        Me.PR_STOCK_SUMMARY.AccessibleName = ""
        Me.PR_STOCK_SUMMARY.Caption = "Stock Summary "
        Me.PR_STOCK_SUMMARY.Id = 407
        Me.PR_STOCK_SUMMARY.ImageUri.Uri = "BringToFrontOfText"
        Me.PR_STOCK_SUMMARY.Name = "PR_STOCK_SUMMARY"
        Me.PR_STOCK_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_DAYBOOK_SUMMARY
        '
        Me.AC_DAYBOOK_SUMMARY.AccessibleName = ""
        Me.AC_DAYBOOK_SUMMARY.Caption = "Day Book"
        Me.AC_DAYBOOK_SUMMARY.Id = 408
        Me.AC_DAYBOOK_SUMMARY.ImageUri.Uri = "Copy"
        Me.AC_DAYBOOK_SUMMARY.Name = "AC_DAYBOOK_SUMMARY"
        Me.AC_DAYBOOK_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ACCOUNTLEDGER
        '
        Me.AC_ACCOUNTLEDGER.AccessibleName = ""
        Me.AC_ACCOUNTLEDGER.Caption = "Account Ledger"
        Me.AC_ACCOUNTLEDGER.Id = 412
        Me.AC_ACCOUNTLEDGER.ImageUri.Uri = "Currency"
        Me.AC_ACCOUNTLEDGER.Name = "AC_ACCOUNTLEDGER"
        Me.AC_ACCOUNTLEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_GROUP_LEDGER
        '
        Me.AC_GROUP_LEDGER.AccessibleName = ""
        Me.AC_GROUP_LEDGER.Caption = "Group Ledger"
        Me.AC_GROUP_LEDGER.Id = 413
        Me.AC_GROUP_LEDGER.ImageUri.Uri = "EditDataSource"
        Me.AC_GROUP_LEDGER.Name = "AC_GROUP_LEDGER"
        Me.AC_GROUP_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ENTRY_SUMMARY
        '
        Me.AC_ENTRY_SUMMARY.AccessibleName = ""
        Me.AC_ENTRY_SUMMARY.Caption = "Entry Summary"
        Me.AC_ENTRY_SUMMARY.Id = 414
        Me.AC_ENTRY_SUMMARY.ImageUri.Uri = "Copy"
        Me.AC_ENTRY_SUMMARY.Name = "AC_ENTRY_SUMMARY"
        Me.AC_ENTRY_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_ENTRY_DETAILED
        '
        Me.AC_ENTRY_DETAILED.AccessibleName = ""
        Me.AC_ENTRY_DETAILED.Caption = "Entry Detailed"
        Me.AC_ENTRY_DETAILED.Id = 415
        Me.AC_ENTRY_DETAILED.ImageUri.Uri = "SendBehindText"
        Me.AC_ENTRY_DETAILED.Name = "AC_ENTRY_DETAILED"
        Me.AC_ENTRY_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_OPENING_STOCK
        '
        Me.PR_OPENING_STOCK.AccessibleName = ""
        Me.PR_OPENING_STOCK.Caption = "Opening Stock"
        Me.PR_OPENING_STOCK.Id = 416
        Me.PR_OPENING_STOCK.ImageUri.Uri = "Customization"
        Me.PR_OPENING_STOCK.Name = "PR_OPENING_STOCK"
        Me.PR_OPENING_STOCK.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        '
        'PR_CLOSING_STOCKVALUE
        '
        Me.PR_CLOSING_STOCKVALUE.AccessibleName = ""
        Me.PR_CLOSING_STOCKVALUE.Caption = "Closing StockValue"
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
        'AC_CREDITSUMMARY
        '
        Me.AC_CREDITSUMMARY.AccessibleName = ""
        Me.AC_CREDITSUMMARY.Caption = "Credit Summary"
        Me.AC_CREDITSUMMARY.Id = 419
        Me.AC_CREDITSUMMARY.ImageUri.Uri = "Paste"
        Me.AC_CREDITSUMMARY.Name = "AC_CREDITSUMMARY"
        Me.AC_CREDITSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_Closingbalance
        '
        Me.AC_Closingbalance.Caption = "Closing Balance"
        Me.AC_Closingbalance.Id = 420
        Me.AC_Closingbalance.ImageUri.Uri = "SendBehindText"
        Me.AC_Closingbalance.Name = "AC_Closingbalance"
        Me.AC_Closingbalance.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_EXPENSESUMMARY
        '
        Me.AC_EXPENSESUMMARY.AccessibleName = ""
        Me.AC_EXPENSESUMMARY.Caption = "Expensesummary"
        Me.AC_EXPENSESUMMARY.Id = 423
        Me.AC_EXPENSESUMMARY.ImageUri.Uri = "BringToFrontOfText"
        Me.AC_EXPENSESUMMARY.Name = "AC_EXPENSESUMMARY"
        Me.AC_EXPENSESUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AC_DEBITSUMMARY
        '
        Me.AC_DEBITSUMMARY.AccessibleName = ""
        Me.AC_DEBITSUMMARY.Caption = "Debit Summary"
        Me.AC_DEBITSUMMARY.Id = 424
        Me.AC_DEBITSUMMARY.ImageUri.Uri = "MoreLayoutOptions"
        Me.AC_DEBITSUMMARY.Name = "AC_DEBITSUMMARY"
        Me.AC_DEBITSUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_OPENING_STOCKVALUE
        '
        Me.PR_OPENING_STOCKVALUE.AccessibleName = ""
        Me.PR_OPENING_STOCKVALUE.Caption = "Opening StockValue"
        Me.PR_OPENING_STOCKVALUE.Id = 425
        Me.PR_OPENING_STOCKVALUE.ImageUri.Uri = "BringForward"
        Me.PR_OPENING_STOCKVALUE.Name = "PR_OPENING_STOCKVALUE"
        Me.PR_OPENING_STOCKVALUE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'PR_
        '
        Me.PR_.Caption = "BarButtonItem7"
        Me.PR_.Id = 426
        Me.PR_.ImageUri.Uri = "Paste"
        Me.PR_.Name = "PR_"
        Me.PR_.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Settings"
        Me.BarButtonItem3.DropDownControl = Me.PopupMenu1
        Me.BarButtonItem3.Id = 1
        Me.BarButtonItem3.ImageUri.Uri = "Customization"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.ItemLinks.Add(Me.Menu_Usersettings)
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.ribbonControl
        '
        'HM_ROOMS_MASTER
        '
        Me.HM_ROOMS_MASTER.Caption = "Rooms Master"
        Me.HM_ROOMS_MASTER.Id = 2
        Me.HM_ROOMS_MASTER.ImageUri.Uri = "Customization"
        Me.HM_ROOMS_MASTER.Name = "HM_ROOMS_MASTER"
        '
        'HM_ROOMS_CHARGES
        '
        Me.HM_ROOMS_CHARGES.Caption = "Rooms Charges"
        Me.HM_ROOMS_CHARGES.Id = 3
        Me.HM_ROOMS_CHARGES.ImageUri.Uri = "EditDataSource"
        Me.HM_ROOMS_CHARGES.Name = "HM_ROOMS_CHARGES"
        '
        'HM_HOTEL_SETTLEMENT
        '
        Me.HM_HOTEL_SETTLEMENT.Caption = "Hotel Settlement"
        Me.HM_HOTEL_SETTLEMENT.Id = 4
        Me.HM_HOTEL_SETTLEMENT.ImageUri.Uri = "Edit"
        Me.HM_HOTEL_SETTLEMENT.Name = "HM_HOTEL_SETTLEMENT"
        '
        'HM_CHECKOUT_SUMMARY
        '
        Me.HM_CHECKOUT_SUMMARY.Caption = "Checkout Summary"
        Me.HM_CHECKOUT_SUMMARY.Id = 5
        Me.HM_CHECKOUT_SUMMARY.ImageUri.Uri = "Currency"
        Me.HM_CHECKOUT_SUMMARY.Name = "HM_CHECKOUT_SUMMARY"
        Me.HM_CHECKOUT_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_GST_SUMMARY
        '
        Me.HM_GST_SUMMARY.Caption = "Gst_Summary"
        Me.HM_GST_SUMMARY.Id = 6
        Me.HM_GST_SUMMARY.ImageUri.Uri = "AddNewDataSource"
        Me.HM_GST_SUMMARY.Name = "HM_GST_SUMMARY"
        Me.HM_GST_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_RESERVED_ROOMS
        '
        Me.HM_RESERVED_ROOMS.Caption = "Reserved Rooms"
        Me.HM_RESERVED_ROOMS.Id = 7
        Me.HM_RESERVED_ROOMS.ImageUri.Uri = "DayView"
        Me.HM_RESERVED_ROOMS.Name = "HM_RESERVED_ROOMS"
        Me.HM_RESERVED_ROOMS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_ROOMS_SUMMARY
        '
        Me.HM_ROOMS_SUMMARY.Caption = "Rooms Summary"
        Me.HM_ROOMS_SUMMARY.Id = 8
        Me.HM_ROOMS_SUMMARY.ImageUri.Uri = "Copy"
        Me.HM_ROOMS_SUMMARY.Name = "HM_ROOMS_SUMMARY"
        Me.HM_ROOMS_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_OCCUPIED_ROOMS
        '
        Me.HM_OCCUPIED_ROOMS.Caption = "Occupied Rooms"
        Me.HM_OCCUPIED_ROOMS.Id = 9
        Me.HM_OCCUPIED_ROOMS.ImageUri.Uri = "Paste"
        Me.HM_OCCUPIED_ROOMS.Name = "HM_OCCUPIED_ROOMS"
        Me.HM_OCCUPIED_ROOMS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_RECEIPT_DETAILS
        '
        Me.HM_RECEIPT_DETAILS.Caption = "Receipt Details"
        Me.HM_RECEIPT_DETAILS.Id = 10
        Me.HM_RECEIPT_DETAILS.ImageUri.Uri = "BringToFrontOfText"
        Me.HM_RECEIPT_DETAILS.Name = "HM_RECEIPT_DETAILS"
        Me.HM_RECEIPT_DETAILS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_CREDIT_SUMMARY
        '
        Me.HM_CREDIT_SUMMARY.Caption = "Credit Summary"
        Me.HM_CREDIT_SUMMARY.Id = 11
        Me.HM_CREDIT_SUMMARY.ImageUri.Uri = "BringForward"
        Me.HM_CREDIT_SUMMARY.Name = "HM_CREDIT_SUMMARY"
        Me.HM_CREDIT_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_CLEANING_SERVICE
        '
        Me.HM_CLEANING_SERVICE.Caption = "Cleaning Service"
        Me.HM_CLEANING_SERVICE.Id = 12
        Me.HM_CLEANING_SERVICE.ImageUri.Uri = "ClearFormatting"
        Me.HM_CLEANING_SERVICE.Name = "HM_CLEANING_SERVICE"
        Me.HM_CLEANING_SERVICE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_PENDING_CLEAN
        '
        Me.HM_PENDING_CLEAN.Caption = "Pending Clean"
        Me.HM_PENDING_CLEAN.Id = 13
        Me.HM_PENDING_CLEAN.ImageUri.Uri = "Clear"
        Me.HM_PENDING_CLEAN.Name = "HM_PENDING_CLEAN"
        Me.HM_PENDING_CLEAN.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_BLOCKED_HISTORY
        '
        Me.HM_BLOCKED_HISTORY.Caption = "Blocked History"
        Me.HM_BLOCKED_HISTORY.Id = 14
        Me.HM_BLOCKED_HISTORY.ImageUri.Uri = "DeleteDataSource"
        Me.HM_BLOCKED_HISTORY.Name = "HM_BLOCKED_HISTORY"
        Me.HM_BLOCKED_HISTORY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'HM_BLOCKED_ROOMS
        '
        Me.HM_BLOCKED_ROOMS.Caption = "Blocked Rooms"
        Me.HM_BLOCKED_ROOMS.Id = 15
        Me.HM_BLOCKED_ROOMS.ImageUri.Uri = "DeleteDataSource"
        Me.HM_BLOCKED_ROOMS.Name = "HM_BLOCKED_ROOMS"
        Me.HM_BLOCKED_ROOMS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FO_ROOM_RESERVE
        '
        Me.FO_ROOM_RESERVE.Caption = "Room Reserve"
        Me.FO_ROOM_RESERVE.Id = 16
        Me.FO_ROOM_RESERVE.ImageUri.Uri = "Home"
        Me.FO_ROOM_RESERVE.Name = "FO_ROOM_RESERVE"
        '
        'FO_RESERVED_ROOMS
        '
        Me.FO_RESERVED_ROOMS.Caption = "Reserved Rooms"
        Me.FO_RESERVED_ROOMS.Id = 17
        Me.FO_RESERVED_ROOMS.ImageUri.Uri = "BringToFrontOfText"
        Me.FO_RESERVED_ROOMS.Name = "FO_RESERVED_ROOMS"
        '
        'FO_CHECKIN_ROOMS
        '
        Me.FO_CHECKIN_ROOMS.Caption = "Checkin Rooms"
        Me.FO_CHECKIN_ROOMS.Id = 18
        Me.FO_CHECKIN_ROOMS.ImageUri.Uri = "DayView"
        Me.FO_CHECKIN_ROOMS.Name = "FO_CHECKIN_ROOMS"
        '
        'FO_TODAY_VOCATED_ROOMS
        '
        Me.FO_TODAY_VOCATED_ROOMS.Caption = "Today Vocated Rooms"
        Me.FO_TODAY_VOCATED_ROOMS.Id = 19
        Me.FO_TODAY_VOCATED_ROOMS.ImageUri.Uri = "Paste"
        Me.FO_TODAY_VOCATED_ROOMS.Name = "FO_TODAY_VOCATED_ROOMS"
        '
        'FO_ROOMS_AVAILABILITY
        '
        Me.FO_ROOMS_AVAILABILITY.Caption = "Rooms Avalability"
        Me.FO_ROOMS_AVAILABILITY.Id = 20
        Me.FO_ROOMS_AVAILABILITY.ImageUri.Uri = "EditDataSource"
        Me.FO_ROOMS_AVAILABILITY.Name = "FO_ROOMS_AVAILABILITY"
        '
        'FO_ROOMS_STATUS
        '
        Me.FO_ROOMS_STATUS.Caption = "Rooms Status"
        Me.FO_ROOMS_STATUS.Id = 21
        Me.FO_ROOMS_STATUS.ImageUri.Uri = "Find"
        Me.FO_ROOMS_STATUS.Name = "FO_ROOMS_STATUS"
        '
        'FO_ROOMS_CLEAN
        '
        Me.FO_ROOMS_CLEAN.Caption = "Rooms Clean"
        Me.FO_ROOMS_CLEAN.Id = 22
        Me.FO_ROOMS_CLEAN.ImageUri.Uri = "ClearFormatting"
        Me.FO_ROOMS_CLEAN.Name = "FO_ROOMS_CLEAN"
        '
        'FO_ROOMS_BLOCKED
        '
        Me.FO_ROOMS_BLOCKED.Caption = "Rooms Blocked"
        Me.FO_ROOMS_BLOCKED.Id = 23
        Me.FO_ROOMS_BLOCKED.ImageUri.Uri = "DeleteDataSource"
        Me.FO_ROOMS_BLOCKED.Name = "FO_ROOMS_BLOCKED"
        '
        'RM_PRODUCT
        '
        Me.RM_PRODUCT.Caption = "Product"
        Me.RM_PRODUCT.Id = 24
        Me.RM_PRODUCT.ImageUri.Uri = "EditDataSource"
        Me.RM_PRODUCT.Name = "RM_PRODUCT"
        '
        'RM_TABLES
        '
        Me.RM_TABLES.Caption = "Tables"
        Me.RM_TABLES.Id = 25
        Me.RM_TABLES.ImageUri.Uri = "BringToFront"
        Me.RM_TABLES.Name = "RM_TABLES"
        '
        'RM_WAITER
        '
        Me.RM_WAITER.Caption = "Waiter"
        Me.RM_WAITER.Id = 26
        Me.RM_WAITER.ImageUri.Uri = "Edit"
        Me.RM_WAITER.Name = "RM_WAITER"
        '
        'RM_SALES_SUMMARAY
        '
        Me.RM_SALES_SUMMARAY.Caption = "Sales Summary"
        Me.RM_SALES_SUMMARAY.Id = 27
        Me.RM_SALES_SUMMARAY.ImageUri.Uri = "Currency"
        Me.RM_SALES_SUMMARAY.Name = "RM_SALES_SUMMARAY"
        Me.RM_SALES_SUMMARAY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_SALES_DETAILED
        '
        Me.RM_SALES_DETAILED.Caption = "Sales Detailed"
        Me.RM_SALES_DETAILED.Id = 28
        Me.RM_SALES_DETAILED.ImageUri.Uri = "BringToFrontOfText"
        Me.RM_SALES_DETAILED.Name = "RM_SALES_DETAILED"
        Me.RM_SALES_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FM_PRODUCT_SALES
        '
        Me.FM_PRODUCT_SALES.Caption = "Product Sales"
        Me.FM_PRODUCT_SALES.Id = 29
        Me.FM_PRODUCT_SALES.ImageUri.Uri = "AddNewDataSource"
        Me.FM_PRODUCT_SALES.Name = "FM_PRODUCT_SALES"
        Me.FM_PRODUCT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_PRODUCT_DETAILS
        '
        Me.RM_PRODUCT_DETAILS.Caption = "Product Details"
        Me.RM_PRODUCT_DETAILS.Id = 30
        Me.RM_PRODUCT_DETAILS.ImageUri.Uri = "EditDataSource"
        Me.RM_PRODUCT_DETAILS.Name = "RM_PRODUCT_DETAILS"
        Me.RM_PRODUCT_DETAILS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_TABLES_DETAILS
        '
        Me.RM_TABLES_DETAILS.Caption = "Tables Details"
        Me.RM_TABLES_DETAILS.Id = 31
        Me.RM_TABLES_DETAILS.ImageUri.Uri = "BringToFrontOfText"
        Me.RM_TABLES_DETAILS.Name = "RM_TABLES_DETAILS"
        Me.RM_TABLES_DETAILS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_WAITER_DETAILS
        '
        Me.RM_WAITER_DETAILS.Caption = "Waiter Details"
        Me.RM_WAITER_DETAILS.Id = 32
        Me.RM_WAITER_DETAILS.ImageUri.Uri = "Paste"
        Me.RM_WAITER_DETAILS.Name = "RM_WAITER_DETAILS"
        Me.RM_WAITER_DETAILS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_KOT_LEDGER
        '
        Me.RM_KOT_LEDGER.Caption = "Kot Ledger"
        Me.RM_KOT_LEDGER.Id = 33
        Me.RM_KOT_LEDGER.ImageUri.Uri = "SendBehindText"
        Me.RM_KOT_LEDGER.Name = "RM_KOT_LEDGER"
        Me.RM_KOT_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_KOT_DAYBOOK
        '
        Me.RM_KOT_DAYBOOK.Caption = "Kot Daybook"
        Me.RM_KOT_DAYBOOK.Id = 34
        Me.RM_KOT_DAYBOOK.ImageUri.Uri = "SendBackward"
        Me.RM_KOT_DAYBOOK.Name = "RM_KOT_DAYBOOK"
        Me.RM_KOT_DAYBOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_PURCHASE_SUMMARY
        '
        Me.RM_PURCHASE_SUMMARY.Caption = "Purchase Summary"
        Me.RM_PURCHASE_SUMMARY.Id = 35
        Me.RM_PURCHASE_SUMMARY.ImageUri.Uri = "BringForward"
        Me.RM_PURCHASE_SUMMARY.Name = "RM_PURCHASE_SUMMARY"
        Me.RM_PURCHASE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_PURCHASE_DETAILED
        '
        Me.RM_PURCHASE_DETAILED.Caption = "Purchase Detailed"
        Me.RM_PURCHASE_DETAILED.Id = 36
        Me.RM_PURCHASE_DETAILED.ImageUri.Uri = "Customization"
        Me.RM_PURCHASE_DETAILED.Name = "RM_PURCHASE_DETAILED"
        Me.RM_PURCHASE_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_PRODUCT_PURCHASE
        '
        Me.RM_PRODUCT_PURCHASE.Caption = "Product Purchase"
        Me.RM_PRODUCT_PURCHASE.Id = 37
        Me.RM_PRODUCT_PURCHASE.ImageUri.Uri = "Customization"
        Me.RM_PRODUCT_PURCHASE.Name = "RM_PRODUCT_PURCHASE"
        Me.RM_PRODUCT_PURCHASE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_GODOWN_STOCK
        '
        Me.RM_GODOWN_STOCK.Caption = "Godown Stock"
        Me.RM_GODOWN_STOCK.Id = 38
        Me.RM_GODOWN_STOCK.ImageUri.Uri = "BringToFront"
        Me.RM_GODOWN_STOCK.Name = "RM_GODOWN_STOCK"
        Me.RM_GODOWN_STOCK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RM_GODOWN_IN_OUT_DETAILS
        '
        Me.RM_GODOWN_IN_OUT_DETAILS.Caption = "Godown In/Out Details"
        Me.RM_GODOWN_IN_OUT_DETAILS.Id = 39
        Me.RM_GODOWN_IN_OUT_DETAILS.ImageUri.Uri = "Find"
        Me.RM_GODOWN_IN_OUT_DETAILS.Name = "RM_GODOWN_IN_OUT_DETAILS"
        Me.RM_GODOWN_IN_OUT_DETAILS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'RS_RESTAURENT_SALES
        '
        Me.RS_RESTAURENT_SALES.Caption = "Restaurent Sales"
        Me.RS_RESTAURENT_SALES.Id = 40
        Me.RS_RESTAURENT_SALES.ImageUri.Uri = "Currency"
        Me.RS_RESTAURENT_SALES.Name = "RS_RESTAURENT_SALES"
        Me.RS_RESTAURENT_SALES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RS_BILL_RECEIPT
        '
        Me.RS_BILL_RECEIPT.Caption = "Bill Receipt"
        Me.RS_BILL_RECEIPT.Id = 41
        Me.RS_BILL_RECEIPT.ImageUri.Uri = "EditDataSource"
        Me.RS_BILL_RECEIPT.Name = "RS_BILL_RECEIPT"
        '
        'RS_PURCHASE
        '
        Me.RS_PURCHASE.Caption = "Purchase"
        Me.RS_PURCHASE.Id = 42
        Me.RS_PURCHASE.ImageUri.Uri = "SendBehindText"
        Me.RS_PURCHASE.Name = "RS_PURCHASE"
        '
        'RS_GODOWN_IN
        '
        Me.RS_GODOWN_IN.Caption = "Godown In"
        Me.RS_GODOWN_IN.Id = 43
        Me.RS_GODOWN_IN.ImageUri.Uri = "Customization"
        Me.RS_GODOWN_IN.Name = "RS_GODOWN_IN"
        '
        'RS_GODOWN_OUT
        '
        Me.RS_GODOWN_OUT.Caption = "Godown Out"
        Me.RS_GODOWN_OUT.Id = 44
        Me.RS_GODOWN_OUT.ImageUri.Uri = "CustomizeGrid"
        Me.RS_GODOWN_OUT.Name = "RS_GODOWN_OUT"
        '
        'HM_Cleaner_Summary
        '
        Me.HM_Cleaner_Summary.Caption = "Cleaner Summary"
        Me.HM_Cleaner_Summary.Id = 45
        Me.HM_Cleaner_Summary.ImageUri.Uri = "Clear"
        Me.HM_Cleaner_Summary.Name = "HM_Cleaner_Summary"
        Me.HM_Cleaner_Summary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_STUDENT_MASTER
        '
        Me.ST_STUDENT_MASTER.Caption = "Student Master"
        Me.ST_STUDENT_MASTER.Id = 46
        Me.ST_STUDENT_MASTER.ImageUri.Uri = "EditDataSource"
        Me.ST_STUDENT_MASTER.Name = "ST_STUDENT_MASTER"
        Me.ST_STUDENT_MASTER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_ADMISSION_ENQUIRY
        '
        Me.ST_ADMISSION_ENQUIRY.Caption = "Admission Enquiry"
        Me.ST_ADMISSION_ENQUIRY.Id = 47
        Me.ST_ADMISSION_ENQUIRY.ImageUri.Uri = "CustomizeGrid"
        Me.ST_ADMISSION_ENQUIRY.Name = "ST_ADMISSION_ENQUIRY"
        Me.ST_ADMISSION_ENQUIRY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_ATTENDANCE
        '
        Me.ST_ATTENDANCE.Caption = "Attendance"
        Me.ST_ATTENDANCE.Id = 48
        Me.ST_ATTENDANCE.ImageUri.Uri = "AlignVerticalRight"
        Me.ST_ATTENDANCE.Name = "ST_ATTENDANCE"
        Me.ST_ATTENDANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_ABSENT_DETAILS
        '
        Me.ST_ABSENT_DETAILS.Caption = "Absent Details"
        Me.ST_ABSENT_DETAILS.Id = 49
        Me.ST_ABSENT_DETAILS.ImageUri.Uri = "BringToFrontOfText"
        Me.ST_ABSENT_DETAILS.Name = "ST_ABSENT_DETAILS"
        Me.ST_ABSENT_DETAILS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_MONTHLY_RESISTER
        '
        Me.ST_MONTHLY_RESISTER.Caption = "Monthly Resister"
        Me.ST_MONTHLY_RESISTER.Id = 50
        Me.ST_MONTHLY_RESISTER.ImageUri.Uri = "BehindText"
        Me.ST_MONTHLY_RESISTER.Name = "ST_MONTHLY_RESISTER"
        Me.ST_MONTHLY_RESISTER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_ATTENDANCE_REPORT
        '
        Me.ST_ATTENDANCE_REPORT.Caption = "Attendance Report"
        Me.ST_ATTENDANCE_REPORT.Id = 51
        Me.ST_ATTENDANCE_REPORT.ImageUri.Uri = "BringForward"
        Me.ST_ATTENDANCE_REPORT.Name = "ST_ATTENDANCE_REPORT"
        Me.ST_ATTENDANCE_REPORT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_BY_STUDENT
        '
        Me.ST_BY_STUDENT.Caption = "By Student"
        Me.ST_BY_STUDENT.Id = 52
        Me.ST_BY_STUDENT.ImageUri.Uri = "Currency"
        Me.ST_BY_STUDENT.Name = "ST_BY_STUDENT"
        Me.ST_BY_STUDENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_BY_SECTION
        '
        Me.ST_BY_SECTION.Caption = "By Section"
        Me.ST_BY_SECTION.Id = 53
        Me.ST_BY_SECTION.ImageUri.Uri = "EditDataSource"
        Me.ST_BY_SECTION.Name = "ST_BY_SECTION"
        Me.ST_BY_SECTION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_BY_COMMUNITY
        '
        Me.ST_BY_COMMUNITY.Caption = "By Community"
        Me.ST_BY_COMMUNITY.Id = 54
        Me.ST_BY_COMMUNITY.ImageUri.Uri = "Edit"
        Me.ST_BY_COMMUNITY.Name = "ST_BY_COMMUNITY"
        Me.ST_BY_COMMUNITY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_BY_GENERAL
        '
        Me.ST_BY_GENERAL.Caption = "By General"
        Me.ST_BY_GENERAL.Id = 55
        Me.ST_BY_GENERAL.ImageUri.Uri = "Clear"
        Me.ST_BY_GENERAL.Name = "ST_BY_GENERAL"
        Me.ST_BY_GENERAL.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_BY_STRENGTH
        '
        Me.ST_BY_STRENGTH.Caption = "By Strength"
        Me.ST_BY_STRENGTH.Id = 56
        Me.ST_BY_STRENGTH.ImageUri.Uri = "Last"
        Me.ST_BY_STRENGTH.Name = "ST_BY_STRENGTH"
        Me.ST_BY_STRENGTH.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_BY_BIRTHDAY
        '
        Me.ST_BY_BIRTHDAY.Caption = "By Birthday"
        Me.ST_BY_BIRTHDAY.Id = 57
        Me.ST_BY_BIRTHDAY.ImageUri.Uri = "Bold"
        Me.ST_BY_BIRTHDAY.Name = "ST_BY_BIRTHDAY"
        Me.ST_BY_BIRTHDAY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_BY_COMMUNITY_MALE_FEMALE
        '
        Me.ST_BY_COMMUNITY_MALE_FEMALE.Caption = "By Community Male Female"
        Me.ST_BY_COMMUNITY_MALE_FEMALE.Id = 58
        Me.ST_BY_COMMUNITY_MALE_FEMALE.ImageUri.Uri = "AddNewDataSource"
        Me.ST_BY_COMMUNITY_MALE_FEMALE.Name = "ST_BY_COMMUNITY_MALE_FEMALE"
        Me.ST_BY_COMMUNITY_MALE_FEMALE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_NEW_ADMISSION
        '
        Me.ST_NEW_ADMISSION.Caption = "Nwe Admission"
        Me.ST_NEW_ADMISSION.Id = 59
        Me.ST_NEW_ADMISSION.ImageUri.Uri = "Open"
        Me.ST_NEW_ADMISSION.Name = "ST_NEW_ADMISSION"
        Me.ST_NEW_ADMISSION.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_ADMISSION_BY_DATE
        '
        Me.ST_ADMISSION_BY_DATE.Caption = "Admission By Date"
        Me.ST_ADMISSION_BY_DATE.Id = 60
        Me.ST_ADMISSION_BY_DATE.ImageUri.Uri = "DoubleNext"
        Me.ST_ADMISSION_BY_DATE.Name = "ST_ADMISSION_BY_DATE"
        Me.ST_ADMISSION_BY_DATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_ADMISSION_BY_STRENGTH
        '
        Me.ST_ADMISSION_BY_STRENGTH.Caption = "Admission By Sterngth"
        Me.ST_ADMISSION_BY_STRENGTH.Id = 61
        Me.ST_ADMISSION_BY_STRENGTH.ImageUri.Uri = "Filter"
        Me.ST_ADMISSION_BY_STRENGTH.Name = "ST_ADMISSION_BY_STRENGTH"
        Me.ST_ADMISSION_BY_STRENGTH.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ST_STUDENT_DAY_REPORT
        '
        Me.ST_STUDENT_DAY_REPORT.Caption = "Student Day Report"
        Me.ST_STUDENT_DAY_REPORT.Id = 62
        Me.ST_STUDENT_DAY_REPORT.ImageUri.Uri = "NavigationBar"
        Me.ST_STUDENT_DAY_REPORT.Name = "ST_STUDENT_DAY_REPORT"
        Me.ST_STUDENT_DAY_REPORT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_STAFFMASTER
        '
        Me.SF_STAFFMASTER.Caption = "Staffmaster"
        Me.SF_STAFFMASTER.Id = 63
        Me.SF_STAFFMASTER.ImageUri.Uri = "Chart"
        Me.SF_STAFFMASTER.Name = "SF_STAFFMASTER"
        Me.SF_STAFFMASTER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_STAFF_ATTENDANCE
        '
        Me.SF_STAFF_ATTENDANCE.Caption = "Staff Attendance"
        Me.SF_STAFF_ATTENDANCE.Id = 64
        Me.SF_STAFF_ATTENDANCE.ImageUri.Uri = "Columns"
        Me.SF_STAFF_ATTENDANCE.Name = "SF_STAFF_ATTENDANCE"
        Me.SF_STAFF_ATTENDANCE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_SALARY_REPORT
        '
        Me.SF_SALARY_REPORT.Caption = "Salary Report"
        Me.SF_SALARY_REPORT.Id = 65
        Me.SF_SALARY_REPORT.ImageUri.Uri = "Up"
        Me.SF_SALARY_REPORT.Name = "SF_SALARY_REPORT"
        Me.SF_SALARY_REPORT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_STAFF_SALARY_PAY
        '
        Me.SF_STAFF_SALARY_PAY.Caption = "Staff Salary Pay"
        Me.SF_STAFF_SALARY_PAY.Id = 66
        Me.SF_STAFF_SALARY_PAY.ImageUri.Uri = "SendBackward"
        Me.SF_STAFF_SALARY_PAY.Name = "SF_STAFF_SALARY_PAY"
        Me.SF_STAFF_SALARY_PAY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TT_TABLECLASSIFY
        '
        Me.TT_TABLECLASSIFY.Caption = "Tableclassify"
        Me.TT_TABLECLASSIFY.Id = 67
        Me.TT_TABLECLASSIFY.Name = "TT_TABLECLASSIFY"
        '
        'TT_BY_CLARS_TABLE
        '
        Me.TT_BY_CLARS_TABLE.Caption = "By Clars Table"
        Me.TT_BY_CLARS_TABLE.Id = 68
        Me.TT_BY_CLARS_TABLE.Name = "TT_BY_CLARS_TABLE"
        '
        'TT_BY_STAFF_TABLE
        '
        Me.TT_BY_STAFF_TABLE.Caption = "By Staff Table"
        Me.TT_BY_STAFF_TABLE.Id = 69
        Me.TT_BY_STAFF_TABLE.Name = "TT_BY_STAFF_TABLE"
        '
        'ST_ADMISSION_LEDGER
        '
        Me.ST_ADMISSION_LEDGER.Caption = "Admission Ledger"
        Me.ST_ADMISSION_LEDGER.Id = 70
        Me.ST_ADMISSION_LEDGER.ImageUri.Uri = "BringToFrontOfText"
        Me.ST_ADMISSION_LEDGER.Name = "ST_ADMISSION_LEDGER"
        Me.ST_ADMISSION_LEDGER.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Caption = "BarDockingMenuItem1"
        Me.BarDockingMenuItem1.Id = 7
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'BarMdiChildrenListItem1
        '
        Me.BarMdiChildrenListItem1.Caption = "BarMdiChildrenListItem1"
        Me.BarMdiChildrenListItem1.Id = 8
        Me.BarMdiChildrenListItem1.Name = "BarMdiChildrenListItem1"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Id = 9
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Bonofide Certificate"
        Me.BarButtonItem9.Id = 1
        Me.BarButtonItem9.ImageUri.Uri = "Filter"
        Me.BarButtonItem9.Name = "BarButtonItem9"
        Me.BarButtonItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SC_CONDUCT_CERTIFICATE
        '
        Me.SC_CONDUCT_CERTIFICATE.Caption = "Condut Certificate"
        Me.SC_CONDUCT_CERTIFICATE.Id = 2
        Me.SC_CONDUCT_CERTIFICATE.ImageUri.Uri = "AlignHorizontalCenter"
        Me.SC_CONDUCT_CERTIFICATE.Name = "SC_CONDUCT_CERTIFICATE"
        Me.SC_CONDUCT_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SC_ATTENDANCE_CERTIFICATE
        '
        Me.SC_ATTENDANCE_CERTIFICATE.Caption = "Attendance Certificate"
        Me.SC_ATTENDANCE_CERTIFICATE.Id = 3
        Me.SC_ATTENDANCE_CERTIFICATE.ImageUri.Uri = "AddItem"
        Me.SC_ATTENDANCE_CERTIFICATE.Name = "SC_ATTENDANCE_CERTIFICATE"
        Me.SC_ATTENDANCE_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SC_IDENTIFICATION_CERTIFICATE
        '
        Me.SC_IDENTIFICATION_CERTIFICATE.Caption = "Identification Certificate"
        Me.SC_IDENTIFICATION_CERTIFICATE.Id = 4
        Me.SC_IDENTIFICATION_CERTIFICATE.ImageUri.Uri = "First"
        Me.SC_IDENTIFICATION_CERTIFICATE.Name = "SC_IDENTIFICATION_CERTIFICATE"
        Me.SC_IDENTIFICATION_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SC_ATHELETIC_CERTIFICATE
        '
        Me.SC_ATHELETIC_CERTIFICATE.Caption = "Atheletic Certificate"
        Me.SC_ATHELETIC_CERTIFICATE.Id = 5
        Me.SC_ATHELETIC_CERTIFICATE.ImageUri.Uri = "FontSizeDecrease"
        Me.SC_ATHELETIC_CERTIFICATE.Name = "SC_ATHELETIC_CERTIFICATE"
        Me.SC_ATHELETIC_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SC_CULTURAL_CERTIFICATE
        '
        Me.SC_CULTURAL_CERTIFICATE.Caption = "Cultural Certificate"
        Me.SC_CULTURAL_CERTIFICATE.Id = 6
        Me.SC_CULTURAL_CERTIFICATE.ImageUri.Uri = "Apply"
        Me.SC_CULTURAL_CERTIFICATE.Name = "SC_CULTURAL_CERTIFICATE"
        Me.SC_CULTURAL_CERTIFICATE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SC_HIGHSCHOOL_TC
        '
        Me.SC_HIGHSCHOOL_TC.Caption = "Highschool Tc"
        Me.SC_HIGHSCHOOL_TC.Id = 7
        Me.SC_HIGHSCHOOL_TC.ImageUri.Uri = "Paste"
        Me.SC_HIGHSCHOOL_TC.Name = "SC_HIGHSCHOOL_TC"
        Me.SC_HIGHSCHOOL_TC.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SC_HIGHERSTUDY_TC
        '
        Me.SC_HIGHERSTUDY_TC.Caption = "Higherstudy Tc"
        Me.SC_HIGHERSTUDY_TC.Id = 8
        Me.SC_HIGHERSTUDY_TC.ImageUri.Uri = "Previous"
        Me.SC_HIGHERSTUDY_TC.Name = "SC_HIGHERSTUDY_TC"
        Me.SC_HIGHERSTUDY_TC.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKS_ENQUIRY
        '
        Me.BM_BOOKS_ENQUIRY.Caption = "Books Enquiry"
        Me.BM_BOOKS_ENQUIRY.Id = 9
        Me.BM_BOOKS_ENQUIRY.ImageUri.Uri = "CustomizeGrid"
        Me.BM_BOOKS_ENQUIRY.Name = "BM_BOOKS_ENQUIRY"
        Me.BM_BOOKS_ENQUIRY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKS
        '
        Me.BM_BOOKS.Caption = "Books"
        Me.BM_BOOKS.Id = 10
        Me.BM_BOOKS.Name = "BM_BOOKS"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Books"
        Me.BarButtonItem10.Id = 11
        Me.BarButtonItem10.ImageUri.Uri = "ExportToIMG"
        Me.BarButtonItem10.Name = "BarButtonItem10"
        Me.BarButtonItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKSCATEGORY
        '
        Me.BM_BOOKSCATEGORY.Caption = "Books Category"
        Me.BM_BOOKSCATEGORY.Id = 12
        Me.BM_BOOKSCATEGORY.ImageUri.Uri = "Italic"
        Me.BM_BOOKSCATEGORY.Name = "BM_BOOKSCATEGORY"
        Me.BM_BOOKSCATEGORY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKS_SUBCATEGORY
        '
        Me.BM_BOOKS_SUBCATEGORY.Caption = "Books Subcatageroy"
        Me.BM_BOOKS_SUBCATEGORY.Id = 13
        Me.BM_BOOKS_SUBCATEGORY.ImageUri.Uri = "Undo"
        Me.BM_BOOKS_SUBCATEGORY.Name = "BM_BOOKS_SUBCATEGORY"
        Me.BM_BOOKS_SUBCATEGORY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_ISSUE_BOOK
        '
        Me.BM_ISSUE_BOOK.Caption = "Issue Book"
        Me.BM_ISSUE_BOOK.Id = 14
        Me.BM_ISSUE_BOOK.ImageUri.Uri = "Zoom"
        Me.BM_ISSUE_BOOK.Name = "BM_ISSUE_BOOK"
        Me.BM_ISSUE_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_RETURN_BOOK
        '
        Me.BM_RETURN_BOOK.Caption = "Return Book"
        Me.BM_RETURN_BOOK.Id = 15
        Me.BM_RETURN_BOOK.ImageUri.Uri = "Strikeout"
        Me.BM_RETURN_BOOK.Name = "BM_RETURN_BOOK"
        Me.BM_RETURN_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKS_INFO
        '
        Me.BM_BOOKS_INFO.Caption = "Books Info"
        Me.BM_BOOKS_INFO.Id = 16
        Me.BM_BOOKS_INFO.ImageUri.Uri = "Squeeze"
        Me.BM_BOOKS_INFO.Name = "BM_BOOKS_INFO"
        Me.BM_BOOKS_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_UN_RETURN_BOOKS
        '
        Me.BM_UN_RETURN_BOOKS.Caption = "Un Return Books"
        Me.BM_UN_RETURN_BOOKS.Id = 17
        Me.BM_UN_RETURN_BOOKS.ImageUri.Uri = "SortAsc"
        Me.BM_UN_RETURN_BOOKS.Name = "BM_UN_RETURN_BOOKS"
        Me.BM_UN_RETURN_BOOKS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_BOOKS_ENQUIRY_INFO
        '
        Me.BM_BOOKS_ENQUIRY_INFO.Caption = "Books Enquiry Info"
        Me.BM_BOOKS_ENQUIRY_INFO.Id = 18
        Me.BM_BOOKS_ENQUIRY_INFO.ImageUri.Uri = "Customization"
        Me.BM_BOOKS_ENQUIRY_INFO.Name = "BM_BOOKS_ENQUIRY_INFO"
        Me.BM_BOOKS_ENQUIRY_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Import Book (excel)"
        Me.BarButtonItem11.Id = 19
        Me.BarButtonItem11.ImageUri.Uri = "SendBackward"
        Me.BarButtonItem11.Name = "BarButtonItem11"
        Me.BarButtonItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BM_EXPORT_EXCEL_PROMOT
        '
        Me.BM_EXPORT_EXCEL_PROMOT.Caption = "Export Excel Promat"
        Me.BM_EXPORT_EXCEL_PROMOT.Id = 20
        Me.BM_EXPORT_EXCEL_PROMOT.ImageUri.Uri = "TimeLineView"
        Me.BM_EXPORT_EXCEL_PROMOT.Name = "BM_EXPORT_EXCEL_PROMOT"
        Me.BM_EXPORT_EXCEL_PROMOT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_EVANTS
        '
        Me.EC_EVANTS.Caption = "Events"
        Me.EC_EVANTS.Id = 21
        Me.EC_EVANTS.ImageUri.Uri = "AlignLeft"
        Me.EC_EVANTS.Name = "EC_EVANTS"
        Me.EC_EVANTS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_ASSIGN_STUDENT
        '
        Me.EC_ASSIGN_STUDENT.Caption = "Assign Student"
        Me.EC_ASSIGN_STUDENT.Id = 22
        Me.EC_ASSIGN_STUDENT.ImageUri.Uri = "AlignVerticalRight"
        Me.EC_ASSIGN_STUDENT.Name = "EC_ASSIGN_STUDENT"
        Me.EC_ASSIGN_STUDENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_CLUBS
        '
        Me.EC_CLUBS.Caption = "Clubs"
        Me.EC_CLUBS.Id = 23
        Me.EC_CLUBS.ImageUri.Uri = "AlignRight"
        Me.EC_CLUBS.Name = "EC_CLUBS"
        Me.EC_CLUBS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Assign Student"
        Me.BarButtonItem13.Id = 24
        Me.BarButtonItem13.ImageUri.Uri = "AddItem"
        Me.BarButtonItem13.Name = "BarButtonItem13"
        Me.BarButtonItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EC_ACTIVITY_MANGEMENT
        '
        Me.EC_ACTIVITY_MANGEMENT.Caption = "Activity Mangement"
        Me.EC_ACTIVITY_MANGEMENT.Id = 25
        Me.EC_ACTIVITY_MANGEMENT.ImageUri.Uri = "Paste"
        Me.EC_ACTIVITY_MANGEMENT.Name = "EC_ACTIVITY_MANGEMENT"
        Me.EC_ACTIVITY_MANGEMENT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_SCHOOL_FEES
        '
        Me.SF_SCHOOL_FEES.Caption = "School Fees"
        Me.SF_SCHOOL_FEES.Id = 26
        Me.SF_SCHOOL_FEES.ImageUri.Uri = "Reset"
        Me.SF_SCHOOL_FEES.Name = "SF_SCHOOL_FEES"
        Me.SF_SCHOOL_FEES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_OPENING_FEES
        '
        Me.SF_OPENING_FEES.Caption = "Opening Fees"
        Me.SF_OPENING_FEES.Id = 27
        Me.SF_OPENING_FEES.ImageUri.Uri = "ClearFormatting"
        Me.SF_OPENING_FEES.Name = "SF_OPENING_FEES"
        Me.SF_OPENING_FEES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_ACCOUNTS_ENTRY
        '
        Me.AE_ACCOUNTS_ENTRY.Caption = "Accounts Entry"
        Me.AE_ACCOUNTS_ENTRY.Id = 28
        Me.AE_ACCOUNTS_ENTRY.ImageUri.Uri = "ListMultilevel"
        Me.AE_ACCOUNTS_ENTRY.Name = "AE_ACCOUNTS_ENTRY"
        Me.AE_ACCOUNTS_ENTRY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_ACCOUNTS_ENTRY_DETAILED
        '
        Me.AE_ACCOUNTS_ENTRY_DETAILED.Caption = "Accounts Entry Detailed"
        Me.AE_ACCOUNTS_ENTRY_DETAILED.Id = 29
        Me.AE_ACCOUNTS_ENTRY_DETAILED.ImageUri.Uri = "New"
        Me.AE_ACCOUNTS_ENTRY_DETAILED.Name = "AE_ACCOUNTS_ENTRY_DETAILED"
        Me.AE_ACCOUNTS_ENTRY_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_ACCOUNTS_ENTRY_SUMMARY
        '
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.Caption = "Accounts Entry Summary"
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.Id = 30
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.ImageUri.Uri = "EditDataSource"
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.Name = "AE_ACCOUNTS_ENTRY_SUMMARY"
        Me.AE_ACCOUNTS_ENTRY_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_INCOME_SUMMARY
        '
        Me.AE_INCOME_SUMMARY.Caption = "Income Summary"
        Me.AE_INCOME_SUMMARY.Id = 31
        Me.AE_INCOME_SUMMARY.ImageUri.Uri = "SplitAppointment"
        Me.AE_INCOME_SUMMARY.Name = "AE_INCOME_SUMMARY"
        Me.AE_INCOME_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_INCOME_DETAILED
        '
        Me.AE_INCOME_DETAILED.Caption = "Income Detailed"
        Me.AE_INCOME_DETAILED.Id = 32
        Me.AE_INCOME_DETAILED.ImageUri.Uri = "InLineWithText"
        Me.AE_INCOME_DETAILED.Name = "AE_INCOME_DETAILED"
        Me.AE_INCOME_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_EXPENSE_SUMMARY
        '
        Me.AE_EXPENSE_SUMMARY.Caption = "Expense Summary"
        Me.AE_EXPENSE_SUMMARY.Id = 33
        Me.AE_EXPENSE_SUMMARY.ImageUri.Uri = "Pie"
        Me.AE_EXPENSE_SUMMARY.Name = "AE_EXPENSE_SUMMARY"
        Me.AE_EXPENSE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_EXPENSE_DETAILED
        '
        Me.AE_EXPENSE_DETAILED.Caption = "Expense Detailed"
        Me.AE_EXPENSE_DETAILED.Id = 34
        Me.AE_EXPENSE_DETAILED.ImageUri.Uri = "MoreLayoutOptions"
        Me.AE_EXPENSE_DETAILED.Name = "AE_EXPENSE_DETAILED"
        Me.AE_EXPENSE_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_G_COLLECTIONS
        '
        Me.AE_G_COLLECTIONS.Caption = "G Collections"
        Me.AE_G_COLLECTIONS.Id = 35
        Me.AE_G_COLLECTIONS.ImageUri.Uri = "Open"
        Me.AE_G_COLLECTIONS.Name = "AE_G_COLLECTIONS"
        Me.AE_G_COLLECTIONS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_DAY_BOOK
        '
        Me.AE_DAY_BOOK.Caption = "Day Book"
        Me.AE_DAY_BOOK.Id = 36
        Me.AE_DAY_BOOK.ImageUri.Uri = "ListBullets"
        Me.AE_DAY_BOOK.Name = "AE_DAY_BOOK"
        Me.AE_DAY_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_USER_DAY_BOOK
        '
        Me.AE_USER_DAY_BOOK.Caption = "User Day Book"
        Me.AE_USER_DAY_BOOK.Id = 37
        Me.AE_USER_DAY_BOOK.ImageUri.Uri = "Reset"
        Me.AE_USER_DAY_BOOK.Name = "AE_USER_DAY_BOOK"
        Me.AE_USER_DAY_BOOK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_LEDGER_SUMMARY
        '
        Me.AE_LEDGER_SUMMARY.Caption = "Ledger Summary"
        Me.AE_LEDGER_SUMMARY.Id = 38
        Me.AE_LEDGER_SUMMARY.ImageUri.Uri = "AlignHorizontalBottom"
        Me.AE_LEDGER_SUMMARY.Name = "AE_LEDGER_SUMMARY"
        Me.AE_LEDGER_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'AE_DAY_CASH_CLEAR
        '
        Me.AE_DAY_CASH_CLEAR.Caption = "Day Cash Clear"
        Me.AE_DAY_CASH_CLEAR.Id = 39
        Me.AE_DAY_CASH_CLEAR.ImageUri.Uri = "Previous"
        Me.AE_DAY_CASH_CLEAR.Name = "AE_DAY_CASH_CLEAR"
        Me.AE_DAY_CASH_CLEAR.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "General Accounts"
        Me.BarButtonItem14.Id = 40
        Me.BarButtonItem14.ImageUri.Uri = "Recurrence"
        Me.BarButtonItem14.Name = "BarButtonItem14"
        Me.BarButtonItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_RECEIPT_DETAILED
        '
        Me.SF_RECEIPT_DETAILED.Caption = "Receipt Detailed"
        Me.SF_RECEIPT_DETAILED.Id = 41
        Me.SF_RECEIPT_DETAILED.ImageUri.Uri = "Add"
        Me.SF_RECEIPT_DETAILED.Name = "SF_RECEIPT_DETAILED"
        Me.SF_RECEIPT_DETAILED.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'SF_RECEIPT_SUMMARY
        '
        Me.SF_RECEIPT_SUMMARY.Caption = "Receipt Summary"
        Me.SF_RECEIPT_SUMMARY.Id = 42
        Me.SF_RECEIPT_SUMMARY.ImageUri.Uri = "SnapToCells"
        Me.SF_RECEIPT_SUMMARY.Name = "SF_RECEIPT_SUMMARY"
        Me.SF_RECEIPT_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Total Fees (col)"
        Me.BarButtonItem15.Id = 43
        Me.BarButtonItem15.ImageUri.Uri = "Customization"
        Me.BarButtonItem15.Name = "BarButtonItem15"
        Me.BarButtonItem15.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "School Fees(col)"
        Me.BarButtonItem17.Id = 44
        Me.BarButtonItem17.ImageUri.Uri = "Last"
        Me.BarButtonItem17.Name = "BarButtonItem17"
        Me.BarButtonItem17.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Other Fees(col)"
        Me.BarButtonItem18.Id = 45
        Me.BarButtonItem18.ImageUri.Uri = "DeleteDataSource"
        Me.BarButtonItem18.Name = "BarButtonItem18"
        Me.BarButtonItem18.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Term Fees (col)"
        Me.BarButtonItem19.Id = 46
        Me.BarButtonItem19.ImageUri.Uri = "AddNewDataSource"
        Me.BarButtonItem19.Name = "BarButtonItem19"
        Me.BarButtonItem19.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_TOTAL_FEES
        '
        Me.FR_TOTAL_FEES.Caption = "Total Fees (bal)"
        Me.FR_TOTAL_FEES.Id = 47
        Me.FR_TOTAL_FEES.ImageUri.Uri = "IndentIncrease"
        Me.FR_TOTAL_FEES.Name = "FR_TOTAL_FEES"
        Me.FR_TOTAL_FEES.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "School Fees(bal)"
        Me.BarButtonItem20.Id = 48
        Me.BarButtonItem20.ImageUri.Uri = "Preview"
        Me.BarButtonItem20.Name = "BarButtonItem20"
        Me.BarButtonItem20.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Other Fees(bal)"
        Me.BarButtonItem21.Id = 49
        Me.BarButtonItem21.ImageUri.Uri = "AlignVerticalRight"
        Me.BarButtonItem21.Name = "BarButtonItem21"
        Me.BarButtonItem21.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Term Fees (bal)"
        Me.BarButtonItem22.Id = 50
        Me.BarButtonItem22.ImageUri.Uri = "DoubleNext"
        Me.BarButtonItem22.Name = "BarButtonItem22"
        Me.BarButtonItem22.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_OVERALL_FEES_SUMMARY
        '
        Me.FR_OVERALL_FEES_SUMMARY.Caption = "Overall Fees Summary"
        Me.FR_OVERALL_FEES_SUMMARY.Id = 51
        Me.FR_OVERALL_FEES_SUMMARY.ImageUri.Uri = "Find"
        Me.FR_OVERALL_FEES_SUMMARY.Name = "FR_OVERALL_FEES_SUMMARY"
        Me.FR_OVERALL_FEES_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_CLEAR_SUMMARY
        '
        Me.FR_CLEAR_SUMMARY.Caption = "Clear Summary"
        Me.FR_CLEAR_SUMMARY.Id = 52
        Me.FR_CLEAR_SUMMARY.ImageUri.Uri = "Copy"
        Me.FR_CLEAR_SUMMARY.Name = "FR_CLEAR_SUMMARY"
        Me.FR_CLEAR_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_FEESWISE_SUMMARY
        '
        Me.FR_FEESWISE_SUMMARY.Caption = "Feeswise Summary"
        Me.FR_FEESWISE_SUMMARY.Id = 53
        Me.FR_FEESWISE_SUMMARY.ImageUri.Uri = "Home"
        Me.FR_FEESWISE_SUMMARY.Name = "FR_FEESWISE_SUMMARY"
        Me.FR_FEESWISE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'FR_YEARWISE_SUMMARY
        '
        Me.FR_YEARWISE_SUMMARY.Caption = "Yearwise Summary"
        Me.FR_YEARWISE_SUMMARY.Id = 54
        Me.FR_YEARWISE_SUMMARY.ImageUri.Uri = "SendBehindText"
        Me.FR_YEARWISE_SUMMARY.Name = "FR_YEARWISE_SUMMARY"
        Me.FR_YEARWISE_SUMMARY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_EXAMS
        '
        Me.EM_EXAMS.Caption = "Exams"
        Me.EM_EXAMS.Id = 55
        Me.EM_EXAMS.ImageUri.Uri = "SaveAs"
        Me.EM_EXAMS.Name = "EM_EXAMS"
        Me.EM_EXAMS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_SUBJECT
        '
        Me.EM_SUBJECT.Caption = "Subject"
        Me.EM_SUBJECT.Id = 56
        Me.EM_SUBJECT.ImageUri.Uri = "ExportToIMG"
        Me.EM_SUBJECT.Name = "EM_SUBJECT"
        Me.EM_SUBJECT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_MARKS
        '
        Me.EM_MARKS.Caption = "Marks"
        Me.EM_MARKS.Id = 57
        Me.EM_MARKS.ImageUri.Uri = "BringToFrontOfText"
        Me.EM_MARKS.Name = "EM_MARKS"
        Me.EM_MARKS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_CLASS_SUBJECT
        '
        Me.EM_CLASS_SUBJECT.Caption = "Class Subject"
        Me.EM_CLASS_SUBJECT.Id = 58
        Me.EM_CLASS_SUBJECT.ImageUri.Uri = "Redo"
        Me.EM_CLASS_SUBJECT.Name = "EM_CLASS_SUBJECT"
        Me.EM_CLASS_SUBJECT.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_MARK_LIST
        '
        Me.EM_MARK_LIST.Caption = "Mark List"
        Me.EM_MARK_LIST.Id = 59
        Me.EM_MARK_LIST.ImageUri.Uri = "Today"
        Me.EM_MARK_LIST.Name = "EM_MARK_LIST"
        Me.EM_MARK_LIST.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_GRADE_LIST
        '
        Me.EM_GRADE_LIST.Caption = "Grade List"
        Me.EM_GRADE_LIST.Id = 60
        Me.EM_GRADE_LIST.ImageUri.Uri = "Prev"
        Me.EM_GRADE_LIST.Name = "EM_GRADE_LIST"
        Me.EM_GRADE_LIST.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_MARKLIST_GRADE
        '
        Me.EM_MARKLIST_GRADE.Caption = "Marklist Grade"
        Me.EM_MARKLIST_GRADE.Id = 61
        Me.EM_MARKLIST_GRADE.ImageUri.Uri = "FontSizeDecrease"
        Me.EM_MARKLIST_GRADE.Name = "EM_MARKLIST_GRADE"
        Me.EM_MARKLIST_GRADE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'EM_STUDENTS_MARK
        '
        Me.EM_STUDENTS_MARK.Caption = "Student Mark"
        Me.EM_STUDENTS_MARK.Id = 62
        Me.EM_STUDENTS_MARK.ImageUri.Uri = "AlignJustify"
        Me.EM_STUDENTS_MARK.Name = "EM_STUDENTS_MARK"
        Me.EM_STUDENTS_MARK.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "TableClassify"
        Me.BarButtonItem23.Id = 63
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Id = 64
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'TT_BY_CLASSTABLE
        '
        Me.TT_BY_CLASSTABLE.Caption = "By Classtable"
        Me.TT_BY_CLASSTABLE.Id = 65
        Me.TT_BY_CLASSTABLE.Name = "TT_BY_CLASSTABLE"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "By Staff Table"
        Me.BarButtonItem25.Id = 66
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'TT_TABLE_CLASSIFY
        '
        Me.TT_TABLE_CLASSIFY.Caption = "Tableclassify"
        Me.TT_TABLE_CLASSIFY.Id = 67
        Me.TT_TABLE_CLASSIFY.ImageUri.Uri = "Last"
        Me.TT_TABLE_CLASSIFY.Name = "TT_TABLE_CLASSIFY"
        Me.TT_TABLE_CLASSIFY.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TT_BY_CLASS_TABLE
        '
        Me.TT_BY_CLASS_TABLE.Caption = "By Class Table"
        Me.TT_BY_CLASS_TABLE.Id = 68
        Me.TT_BY_CLASS_TABLE.ImageUri.Uri = "AlignHorizontalTop"
        Me.TT_BY_CLASS_TABLE.Name = "TT_BY_CLASS_TABLE"
        Me.TT_BY_CLASS_TABLE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "By Staff Table"
        Me.BarButtonItem26.Id = 69
        Me.BarButtonItem26.ImageUri.Uri = "Filter"
        Me.BarButtonItem26.Name = "BarButtonItem26"
        Me.BarButtonItem26.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS
        '
        Me.TP_BUS.Caption = "Bus"
        Me.TP_BUS.Id = 70
        Me.TP_BUS.ImageUri.Uri = "Open"
        Me.TP_BUS.Name = "TP_BUS"
        Me.TP_BUS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_STOPS
        '
        Me.TP_BUS_STOPS.Caption = "Bus Stops"
        Me.TP_BUS_STOPS.Id = 71
        Me.TP_BUS_STOPS.ImageUri.Uri = "AlignJustify"
        Me.TP_BUS_STOPS.Name = "TP_BUS_STOPS"
        Me.TP_BUS_STOPS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_ROUTE
        '
        Me.TP_BUS_ROUTE.Caption = "Bus Route"
        Me.TP_BUS_ROUTE.Id = 72
        Me.TP_BUS_ROUTE.ImageUri.Uri = "AddItem"
        Me.TP_BUS_ROUTE.Name = "TP_BUS_ROUTE"
        Me.TP_BUS_ROUTE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_ASSIGN_BUS_STUDENTS
        '
        Me.TP_ASSIGN_BUS_STUDENTS.Caption = "Assign Bus Students"
        Me.TP_ASSIGN_BUS_STUDENTS.Id = 73
        Me.TP_ASSIGN_BUS_STUDENTS.ImageUri.Uri = "DoublePrev"
        Me.TP_ASSIGN_BUS_STUDENTS.Name = "TP_ASSIGN_BUS_STUDENTS"
        Me.TP_ASSIGN_BUS_STUDENTS.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_INFO
        '
        Me.TP_BUS_INFO.Caption = "Bus Info"
        Me.TP_BUS_INFO.Id = 74
        Me.TP_BUS_INFO.ImageUri.Uri = "New"
        Me.TP_BUS_INFO.Name = "TP_BUS_INFO"
        Me.TP_BUS_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'TP_BUS_STUDENT_INFO
        '
        Me.TP_BUS_STUDENT_INFO.Caption = "Bus Student Info"
        Me.TP_BUS_STUDENT_INFO.Id = 75
        Me.TP_BUS_STUDENT_INFO.ImageUri.Uri = "Clear"
        Me.TP_BUS_STUDENT_INFO.Name = "TP_BUS_STUDENT_INFO"
        Me.TP_BUS_STUDENT_INFO.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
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
        'RBN_STUDENT
        '
        Me.RBN_STUDENT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_ADMISSION, Me.RPG_STUDENT_ATTENDANCE, Me.RPG_STUDENT_INFO, Me.RPG_ADMISSION_INFO, Me.RPG_STATISAL_REPORT})
        Me.RBN_STUDENT.Name = "RBN_STUDENT"
        Me.RBN_STUDENT.Text = "Student"
        '
        'RPG_ADMISSION
        '
        Me.RPG_ADMISSION.ItemLinks.Add(Me.ST_STUDENT_MASTER)
        Me.RPG_ADMISSION.ItemLinks.Add(Me.ST_ADMISSION_ENQUIRY)
        Me.RPG_ADMISSION.ItemLinks.Add(Me.ST_ADMISSION_LEDGER)
        Me.RPG_ADMISSION.Name = "RPG_ADMISSION"
        Me.RPG_ADMISSION.Text = "Admission"
        '
        'RPG_STUDENT_ATTENDANCE
        '
        Me.RPG_STUDENT_ATTENDANCE.ItemLinks.Add(Me.ST_ATTENDANCE)
        Me.RPG_STUDENT_ATTENDANCE.ItemLinks.Add(Me.ST_ABSENT_DETAILS)
        Me.RPG_STUDENT_ATTENDANCE.ItemLinks.Add(Me.ST_MONTHLY_RESISTER)
        Me.RPG_STUDENT_ATTENDANCE.ItemLinks.Add(Me.ST_ATTENDANCE_REPORT)
        Me.RPG_STUDENT_ATTENDANCE.Name = "RPG_STUDENT_ATTENDANCE"
        Me.RPG_STUDENT_ATTENDANCE.Text = "Student Attendance"
        '
        'RPG_STUDENT_INFO
        '
        Me.RPG_STUDENT_INFO.ItemLinks.Add(Me.ST_BY_STUDENT)
        Me.RPG_STUDENT_INFO.ItemLinks.Add(Me.ST_BY_SECTION)
        Me.RPG_STUDENT_INFO.ItemLinks.Add(Me.ST_BY_COMMUNITY)
        Me.RPG_STUDENT_INFO.ItemLinks.Add(Me.ST_BY_GENERAL)
        Me.RPG_STUDENT_INFO.ItemLinks.Add(Me.ST_BY_STRENGTH)
        Me.RPG_STUDENT_INFO.ItemLinks.Add(Me.ST_BY_BIRTHDAY)
        Me.RPG_STUDENT_INFO.ItemLinks.Add(Me.ST_BY_COMMUNITY_MALE_FEMALE)
        Me.RPG_STUDENT_INFO.Name = "RPG_STUDENT_INFO"
        Me.RPG_STUDENT_INFO.Text = "Student Info"
        '
        'RPG_ADMISSION_INFO
        '
        Me.RPG_ADMISSION_INFO.ItemLinks.Add(Me.ST_NEW_ADMISSION)
        Me.RPG_ADMISSION_INFO.ItemLinks.Add(Me.ST_ADMISSION_BY_DATE)
        Me.RPG_ADMISSION_INFO.ItemLinks.Add(Me.ST_ADMISSION_BY_STRENGTH)
        Me.RPG_ADMISSION_INFO.Name = "RPG_ADMISSION_INFO"
        Me.RPG_ADMISSION_INFO.Text = "Admission Info"
        '
        'RPG_STATISAL_REPORT
        '
        Me.RPG_STATISAL_REPORT.ItemLinks.Add(Me.ST_STUDENT_DAY_REPORT)
        Me.RPG_STATISAL_REPORT.Name = "RPG_STATISAL_REPORT"
        Me.RPG_STATISAL_REPORT.Text = "Statisal Report"
        '
        'RBN_STAFF
        '
        Me.RBN_STAFF.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_STAFF, Me.RPG_STAFF_ATTENDANCE})
        Me.RBN_STAFF.Name = "RBN_STAFF"
        Me.RBN_STAFF.Text = "Staff"
        '
        'RPG_STAFF
        '
        Me.RPG_STAFF.ItemLinks.Add(Me.SF_STAFFMASTER)
        Me.RPG_STAFF.Name = "RPG_STAFF"
        Me.RPG_STAFF.Text = "Staff"
        '
        'RPG_STAFF_ATTENDANCE
        '
        Me.RPG_STAFF_ATTENDANCE.ItemLinks.Add(Me.SF_STAFF_ATTENDANCE)
        Me.RPG_STAFF_ATTENDANCE.ItemLinks.Add(Me.SF_SALARY_REPORT)
        Me.RPG_STAFF_ATTENDANCE.ItemLinks.Add(Me.SF_STAFF_SALARY_PAY)
        Me.RPG_STAFF_ATTENDANCE.Name = "RPG_STAFF_ATTENDANCE"
        Me.RPG_STAFF_ATTENDANCE.Text = "Staff Attendance"
        '
        'RTN_ACCOUNTS
        '
        Me.RTN_ACCOUNTS.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_ACCOUNTS_ENTRY, Me.RPG_ACCOUNTS_INFO, Me.RPG_FINAL_ACCOUNTS, Me.RPG_USER_CASH, Me.RPG_ACCOUNT_MASTER})
        Me.RTN_ACCOUNTS.Name = "RTN_ACCOUNTS"
        Me.RTN_ACCOUNTS.Text = "Accounts"
        '
        'RPG_ACCOUNTS_ENTRY
        '
        Me.RPG_ACCOUNTS_ENTRY.ItemLinks.Add(Me.AE_ACCOUNTS_ENTRY)
        Me.RPG_ACCOUNTS_ENTRY.ItemLinks.Add(Me.AE_ACCOUNTS_ENTRY_DETAILED)
        Me.RPG_ACCOUNTS_ENTRY.ItemLinks.Add(Me.AE_ACCOUNTS_ENTRY_SUMMARY)
        Me.RPG_ACCOUNTS_ENTRY.Name = "RPG_ACCOUNTS_ENTRY"
        Me.RPG_ACCOUNTS_ENTRY.Text = "Accounts Entry"
        '
        'RPG_ACCOUNTS_INFO
        '
        Me.RPG_ACCOUNTS_INFO.ItemLinks.Add(Me.AE_INCOME_SUMMARY)
        Me.RPG_ACCOUNTS_INFO.ItemLinks.Add(Me.AE_INCOME_DETAILED)
        Me.RPG_ACCOUNTS_INFO.ItemLinks.Add(Me.AE_EXPENSE_SUMMARY)
        Me.RPG_ACCOUNTS_INFO.ItemLinks.Add(Me.AE_EXPENSE_DETAILED)
        Me.RPG_ACCOUNTS_INFO.ItemLinks.Add(Me.AE_G_COLLECTIONS)
        Me.RPG_ACCOUNTS_INFO.Name = "RPG_ACCOUNTS_INFO"
        Me.RPG_ACCOUNTS_INFO.Text = "Accounts Info"
        '
        'RPG_FINAL_ACCOUNTS
        '
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AE_DAY_BOOK)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AE_USER_DAY_BOOK)
        Me.RPG_FINAL_ACCOUNTS.ItemLinks.Add(Me.AE_LEDGER_SUMMARY)
        Me.RPG_FINAL_ACCOUNTS.Name = "RPG_FINAL_ACCOUNTS"
        Me.RPG_FINAL_ACCOUNTS.Text = "Final Accounts"
        '
        'RPG_USER_CASH
        '
        Me.RPG_USER_CASH.ItemLinks.Add(Me.AE_DAY_CASH_CLEAR)
        Me.RPG_USER_CASH.Name = "RPG_USER_CASH"
        Me.RPG_USER_CASH.Text = "User Cash"
        '
        'RPG_ACCOUNT_MASTER
        '
        Me.RPG_ACCOUNT_MASTER.ItemLinks.Add(Me.BarButtonItem14)
        Me.RPG_ACCOUNT_MASTER.Name = "RPG_ACCOUNT_MASTER"
        Me.RPG_ACCOUNT_MASTER.Text = "Accounts Master"
        '
        'RBN_EVENTS_CLUB
        '
        Me.RBN_EVENTS_CLUB.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_EVENTS_MASTER, Me.RPG_CLUB_MASTER_MEET})
        Me.RBN_EVENTS_CLUB.Name = "RBN_EVENTS_CLUB"
        Me.RBN_EVENTS_CLUB.Text = "Events & Club"
        '
        'RPG_EVENTS_MASTER
        '
        Me.RPG_EVENTS_MASTER.ItemLinks.Add(Me.EC_EVANTS)
        Me.RPG_EVENTS_MASTER.ItemLinks.Add(Me.EC_ASSIGN_STUDENT)
        Me.RPG_EVENTS_MASTER.Name = "RPG_EVENTS_MASTER"
        Me.RPG_EVENTS_MASTER.Text = "Events master"
        '
        'RPG_CLUB_MASTER_MEET
        '
        Me.RPG_CLUB_MASTER_MEET.ItemLinks.Add(Me.EC_CLUBS)
        Me.RPG_CLUB_MASTER_MEET.ItemLinks.Add(Me.BarButtonItem13)
        Me.RPG_CLUB_MASTER_MEET.ItemLinks.Add(Me.EC_ACTIVITY_MANGEMENT)
        Me.RPG_CLUB_MASTER_MEET.Name = "RPG_CLUB_MASTER_MEET"
        Me.RPG_CLUB_MASTER_MEET.Text = "Club Master Meet"
        '
        'RBN_LIBRARY
        '
        Me.RBN_LIBRARY.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_BOOK_MASTER, Me.RPG_ISSUE_PROCESS, Me.RPG_BOOKS_REPORT})
        Me.RBN_LIBRARY.Name = "RBN_LIBRARY"
        Me.RBN_LIBRARY.Text = "Library"
        '
        'RPG_BOOK_MASTER
        '
        Me.RPG_BOOK_MASTER.ItemLinks.Add(Me.BM_BOOKS_ENQUIRY)
        Me.RPG_BOOK_MASTER.ItemLinks.Add(Me.BarButtonItem10)
        Me.RPG_BOOK_MASTER.ItemLinks.Add(Me.BM_BOOKSCATEGORY)
        Me.RPG_BOOK_MASTER.ItemLinks.Add(Me.BM_BOOKS_SUBCATEGORY)
        Me.RPG_BOOK_MASTER.Name = "RPG_BOOK_MASTER"
        Me.RPG_BOOK_MASTER.Text = "Book master"
        '
        'RPG_ISSUE_PROCESS
        '
        Me.RPG_ISSUE_PROCESS.ItemLinks.Add(Me.BM_ISSUE_BOOK)
        Me.RPG_ISSUE_PROCESS.ItemLinks.Add(Me.BM_RETURN_BOOK)
        Me.RPG_ISSUE_PROCESS.Name = "RPG_ISSUE_PROCESS"
        Me.RPG_ISSUE_PROCESS.Text = "Books Process"
        '
        'RPG_BOOKS_REPORT
        '
        Me.RPG_BOOKS_REPORT.ItemLinks.Add(Me.BM_BOOKS_INFO)
        Me.RPG_BOOKS_REPORT.ItemLinks.Add(Me.BM_UN_RETURN_BOOKS)
        Me.RPG_BOOKS_REPORT.ItemLinks.Add(Me.BM_BOOKS_ENQUIRY_INFO)
        Me.RPG_BOOKS_REPORT.ItemLinks.Add(Me.BarButtonItem11)
        Me.RPG_BOOKS_REPORT.ItemLinks.Add(Me.BM_EXPORT_EXCEL_PROMOT)
        Me.RPG_BOOKS_REPORT.Name = "RPG_BOOKS_REPORT"
        Me.RPG_BOOKS_REPORT.Text = "Books Report"
        '
        'RBN_SCHOOL_FEES
        '
        Me.RBN_SCHOOL_FEES.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_FEES_RETURN, Me.RPG_RECEIPT_INFO})
        Me.RBN_SCHOOL_FEES.Name = "RBN_SCHOOL_FEES"
        Me.RBN_SCHOOL_FEES.Text = "School Fees"
        '
        'RPG_FEES_RETURN
        '
        Me.RPG_FEES_RETURN.ItemLinks.Add(Me.SF_SCHOOL_FEES)
        Me.RPG_FEES_RETURN.ItemLinks.Add(Me.SF_OPENING_FEES)
        Me.RPG_FEES_RETURN.Name = "RPG_FEES_RETURN"
        Me.RPG_FEES_RETURN.Text = "Fees Return"
        '
        'RPG_RECEIPT_INFO
        '
        Me.RPG_RECEIPT_INFO.ItemLinks.Add(Me.SF_RECEIPT_DETAILED)
        Me.RPG_RECEIPT_INFO.ItemLinks.Add(Me.SF_RECEIPT_SUMMARY)
        Me.RPG_RECEIPT_INFO.Name = "RPG_RECEIPT_INFO"
        Me.RPG_RECEIPT_INFO.Text = "Receipt Info"
        '
        'RPN_CERTIFICATE
        '
        Me.RPN_CERTIFICATE.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RPG_EVENT_CERTIFICATE, Me.RPG_CULTURAL_CERTIFICATE})
        Me.RPN_CERTIFICATE.Name = "RPN_CERTIFICATE"
        Me.RPN_CERTIFICATE.Text = "Certificate"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.SC_CONDUCT_CERTIFICATE)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.SC_ATTENDANCE_CERTIFICATE)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "School Certificate"
        '
        'RPG_EVENT_CERTIFICATE
        '
        Me.RPG_EVENT_CERTIFICATE.ItemLinks.Add(Me.SC_IDENTIFICATION_CERTIFICATE)
        Me.RPG_EVENT_CERTIFICATE.ItemLinks.Add(Me.SC_ATHELETIC_CERTIFICATE)
        Me.RPG_EVENT_CERTIFICATE.ItemLinks.Add(Me.SC_CULTURAL_CERTIFICATE)
        Me.RPG_EVENT_CERTIFICATE.Name = "RPG_EVENT_CERTIFICATE"
        Me.RPG_EVENT_CERTIFICATE.Text = "Event Certificate"
        '
        'RPG_CULTURAL_CERTIFICATE
        '
        Me.RPG_CULTURAL_CERTIFICATE.ItemLinks.Add(Me.SC_HIGHSCHOOL_TC)
        Me.RPG_CULTURAL_CERTIFICATE.ItemLinks.Add(Me.SC_HIGHERSTUDY_TC)
        Me.RPG_CULTURAL_CERTIFICATE.Name = "RPG_CULTURAL_CERTIFICATE"
        Me.RPG_CULTURAL_CERTIFICATE.Text = "Cultural Certificate"
        '
        'RPN_FEES_REPORT
        '
        Me.RPN_FEES_REPORT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_COLLECTION_REPORT, Me.RPG_BALANCE_REPORT, Me.RPG_SUMMARY_REPORTS})
        Me.RPN_FEES_REPORT.Name = "RPN_FEES_REPORT"
        Me.RPN_FEES_REPORT.Text = "Fees Report"
        '
        'RPG_COLLECTION_REPORT
        '
        Me.RPG_COLLECTION_REPORT.ItemLinks.Add(Me.BarButtonItem15)
        Me.RPG_COLLECTION_REPORT.ItemLinks.Add(Me.BarButtonItem17)
        Me.RPG_COLLECTION_REPORT.ItemLinks.Add(Me.BarButtonItem18)
        Me.RPG_COLLECTION_REPORT.ItemLinks.Add(Me.BarButtonItem19)
        Me.RPG_COLLECTION_REPORT.Name = "RPG_COLLECTION_REPORT"
        Me.RPG_COLLECTION_REPORT.Text = "Collection Report"
        '
        'RPG_BALANCE_REPORT
        '
        Me.RPG_BALANCE_REPORT.ItemLinks.Add(Me.FR_TOTAL_FEES)
        Me.RPG_BALANCE_REPORT.ItemLinks.Add(Me.BarButtonItem20)
        Me.RPG_BALANCE_REPORT.ItemLinks.Add(Me.BarButtonItem21)
        Me.RPG_BALANCE_REPORT.ItemLinks.Add(Me.BarButtonItem22)
        Me.RPG_BALANCE_REPORT.Name = "RPG_BALANCE_REPORT"
        Me.RPG_BALANCE_REPORT.Text = "Balance Report"
        Me.RPG_BALANCE_REPORT.Visible = False
        '
        'RPG_SUMMARY_REPORTS
        '
        Me.RPG_SUMMARY_REPORTS.ItemLinks.Add(Me.FR_OVERALL_FEES_SUMMARY)
        Me.RPG_SUMMARY_REPORTS.ItemLinks.Add(Me.FR_CLEAR_SUMMARY)
        Me.RPG_SUMMARY_REPORTS.ItemLinks.Add(Me.FR_FEESWISE_SUMMARY)
        Me.RPG_SUMMARY_REPORTS.ItemLinks.Add(Me.FR_YEARWISE_SUMMARY)
        Me.RPG_SUMMARY_REPORTS.Name = "RPG_SUMMARY_REPORTS"
        Me.RPG_SUMMARY_REPORTS.Text = "Summary Report"
        '
        'RPN_EXAM
        '
        Me.RPN_EXAM.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_EXAM_MASTER, Me.RPG_SUBJECT, Me.RPG_CLASS_MARKS_INFO, Me.EM_STUDENT_MARKS_INFO})
        Me.RPN_EXAM.Name = "RPN_EXAM"
        Me.RPN_EXAM.Text = "Exam"
        '
        'RPG_EXAM_MASTER
        '
        Me.RPG_EXAM_MASTER.ItemLinks.Add(Me.EM_EXAMS)
        Me.RPG_EXAM_MASTER.ItemLinks.Add(Me.EM_SUBJECT)
        Me.RPG_EXAM_MASTER.ItemLinks.Add(Me.EM_MARKS)
        Me.RPG_EXAM_MASTER.Name = "RPG_EXAM_MASTER"
        Me.RPG_EXAM_MASTER.Text = "Exam Master"
        '
        'RPG_SUBJECT
        '
        Me.RPG_SUBJECT.ItemLinks.Add(Me.EM_CLASS_SUBJECT)
        Me.RPG_SUBJECT.Name = "RPG_SUBJECT"
        Me.RPG_SUBJECT.Text = "Subject"
        '
        'RPG_CLASS_MARKS_INFO
        '
        Me.RPG_CLASS_MARKS_INFO.ItemLinks.Add(Me.EM_MARK_LIST)
        Me.RPG_CLASS_MARKS_INFO.ItemLinks.Add(Me.EM_GRADE_LIST)
        Me.RPG_CLASS_MARKS_INFO.ItemLinks.Add(Me.EM_MARKLIST_GRADE)
        Me.RPG_CLASS_MARKS_INFO.Name = "RPG_CLASS_MARKS_INFO"
        Me.RPG_CLASS_MARKS_INFO.Text = "Class Marks Info"
        '
        'EM_STUDENT_MARKS_INFO
        '
        Me.EM_STUDENT_MARKS_INFO.ItemLinks.Add(Me.EM_STUDENTS_MARK)
        Me.EM_STUDENT_MARKS_INFO.Name = "EM_STUDENT_MARKS_INFO"
        Me.EM_STUDENT_MARKS_INFO.Text = "Student Maks Info"
        '
        'RPN_T
        '
        Me.RPN_T.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup5})
        Me.RPN_T.Name = "RPN_T"
        Me.RPN_T.Text = "Time Table"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.TT_TABLE_CLASSIFY)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Time Table"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.TT_BY_CLASS_TABLE)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Time Table Report"
        '
        'RPG_TRANSPORT
        '
        Me.RPG_TRANSPORT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_VEHICLE_MASTER, Me.RPG_BUS_STUDENTS, Me.RPG_BUS_STUDENT_INFO})
        Me.RPG_TRANSPORT.Name = "RPG_TRANSPORT"
        Me.RPG_TRANSPORT.Text = "Transport"
        '
        'RPG_VEHICLE_MASTER
        '
        Me.RPG_VEHICLE_MASTER.ItemLinks.Add(Me.TP_BUS)
        Me.RPG_VEHICLE_MASTER.ItemLinks.Add(Me.TP_BUS_STOPS)
        Me.RPG_VEHICLE_MASTER.ItemLinks.Add(Me.TP_BUS_ROUTE)
        Me.RPG_VEHICLE_MASTER.Name = "RPG_VEHICLE_MASTER"
        Me.RPG_VEHICLE_MASTER.Text = "Vehicle Master"
        '
        'RPG_BUS_STUDENTS
        '
        Me.RPG_BUS_STUDENTS.ItemLinks.Add(Me.TP_ASSIGN_BUS_STUDENTS)
        Me.RPG_BUS_STUDENTS.Name = "RPG_BUS_STUDENTS"
        Me.RPG_BUS_STUDENTS.Text = "Bus Students"
        '
        'RPG_BUS_STUDENT_INFO
        '
        Me.RPG_BUS_STUDENT_INFO.ItemLinks.Add(Me.TP_BUS_INFO)
        Me.RPG_BUS_STUDENT_INFO.ItemLinks.Add(Me.TP_BUS_STUDENT_INFO)
        Me.RPG_BUS_STUDENT_INFO.Name = "RPG_BUS_STUDENT_INFO"
        Me.RPG_BUS_STUDENT_INFO.Text = "Bus Student Info"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'RepositoryItemSpreadsheetFontSizeEdit1
        '
        Me.RepositoryItemSpreadsheetFontSizeEdit1.AutoHeight = False
        Me.RepositoryItemSpreadsheetFontSizeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpreadsheetFontSizeEdit1.Control = Nothing
        Me.RepositoryItemSpreadsheetFontSizeEdit1.Name = "RepositoryItemSpreadsheetFontSizeEdit1"
        '
        'RepositoryItemPopupGalleryEdit1
        '
        Me.RepositoryItemPopupGalleryEdit1.AutoHeight = False
        Me.RepositoryItemPopupGalleryEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.AllowFilter = False
        CType(Me.RepositoryItemPopupGalleryEdit1.Gallery, DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery).AutoFitColumns = False
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ColumnCount = 1
        Me.RepositoryItemPopupGalleryEdit1.Gallery.FixedImageSize = False
        SpreadsheetCommandGalleryItem11.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem11.Caption = "General"
        SpreadsheetCommandGalleryItem11.CaptionAsValue = True
        SpreadsheetCommandGalleryItem11.CommandName = "FormatNumberGeneral"
        SpreadsheetCommandGalleryItem11.IsEmptyHint = True
        SpreadsheetCommandGalleryItem11.Value = "General"
        SpreadsheetCommandGalleryItem12.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem12.Caption = "Number"
        SpreadsheetCommandGalleryItem12.CaptionAsValue = True
        SpreadsheetCommandGalleryItem12.CommandName = "FormatNumberDecimal"
        SpreadsheetCommandGalleryItem12.IsEmptyHint = True
        SpreadsheetCommandGalleryItem12.Value = "Number"
        SpreadsheetCommandGalleryItem13.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem13.Caption = "Currency"
        SpreadsheetCommandGalleryItem13.CaptionAsValue = True
        SpreadsheetCommandGalleryItem13.CommandName = "FormatNumberAccountingCurrency"
        SpreadsheetCommandGalleryItem13.IsEmptyHint = True
        SpreadsheetCommandGalleryItem13.Value = "Currency"
        SpreadsheetCommandGalleryItem14.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem14.Caption = "Accounting"
        SpreadsheetCommandGalleryItem14.CaptionAsValue = True
        SpreadsheetCommandGalleryItem14.CommandName = "FormatNumberAccountingRegular"
        SpreadsheetCommandGalleryItem14.IsEmptyHint = True
        SpreadsheetCommandGalleryItem14.Value = "Accounting"
        SpreadsheetCommandGalleryItem15.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem15.Caption = "Short Date"
        SpreadsheetCommandGalleryItem15.CaptionAsValue = True
        SpreadsheetCommandGalleryItem15.CommandName = "FormatNumberShortDate"
        SpreadsheetCommandGalleryItem15.IsEmptyHint = True
        SpreadsheetCommandGalleryItem15.Value = "Short Date"
        SpreadsheetCommandGalleryItem16.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem16.Caption = "Long Date"
        SpreadsheetCommandGalleryItem16.CaptionAsValue = True
        SpreadsheetCommandGalleryItem16.CommandName = "FormatNumberLongDate"
        SpreadsheetCommandGalleryItem16.IsEmptyHint = True
        SpreadsheetCommandGalleryItem16.Value = "Long Date"
        SpreadsheetCommandGalleryItem17.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem17.Caption = "Time"
        SpreadsheetCommandGalleryItem17.CaptionAsValue = True
        SpreadsheetCommandGalleryItem17.CommandName = "FormatNumberTime"
        SpreadsheetCommandGalleryItem17.IsEmptyHint = True
        SpreadsheetCommandGalleryItem17.Value = "Time"
        SpreadsheetCommandGalleryItem18.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem18.Caption = "Percentage"
        SpreadsheetCommandGalleryItem18.CaptionAsValue = True
        SpreadsheetCommandGalleryItem18.CommandName = "FormatNumberPercentage"
        SpreadsheetCommandGalleryItem18.IsEmptyHint = True
        SpreadsheetCommandGalleryItem18.Value = "Percentage"
        SpreadsheetCommandGalleryItem19.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem19.Caption = "Fraction"
        SpreadsheetCommandGalleryItem19.CaptionAsValue = True
        SpreadsheetCommandGalleryItem19.CommandName = "FormatNumberFraction"
        SpreadsheetCommandGalleryItem19.IsEmptyHint = True
        SpreadsheetCommandGalleryItem19.Value = "Fraction"
        SpreadsheetCommandGalleryItem22.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem22.Caption = "Scientific"
        SpreadsheetCommandGalleryItem22.CaptionAsValue = True
        SpreadsheetCommandGalleryItem22.CommandName = "FormatNumberScientific"
        SpreadsheetCommandGalleryItem22.IsEmptyHint = True
        SpreadsheetCommandGalleryItem22.Value = "Scientific"
        SpreadsheetCommandGalleryItem23.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem23.Caption = "Text"
        SpreadsheetCommandGalleryItem23.CaptionAsValue = True
        SpreadsheetCommandGalleryItem23.CommandName = "FormatNumberText"
        SpreadsheetCommandGalleryItem23.IsEmptyHint = True
        SpreadsheetCommandGalleryItem23.Value = "Text"
        GalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem11, SpreadsheetCommandGalleryItem12, SpreadsheetCommandGalleryItem13, SpreadsheetCommandGalleryItem14, SpreadsheetCommandGalleryItem15, SpreadsheetCommandGalleryItem16, SpreadsheetCommandGalleryItem17, SpreadsheetCommandGalleryItem18, SpreadsheetCommandGalleryItem19, SpreadsheetCommandGalleryItem22, SpreadsheetCommandGalleryItem23})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup3})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        Me.RepositoryItemPopupGalleryEdit1.Gallery.RowCount = 11
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ShowGroupCaption = False
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ShowItemText = True
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.RepositoryItemPopupGalleryEdit1.Gallery.StretchItems = True
        Me.RepositoryItemPopupGalleryEdit1.Name = "RepositoryItemPopupGalleryEdit1"
        Me.RepositoryItemPopupGalleryEdit1.ShowButtons = False
        Me.RepositoryItemPopupGalleryEdit1.ShowPopupCloseButton = False
        Me.RepositoryItemPopupGalleryEdit1.ShowSizeGrip = False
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
        Me.ribbonStatusBar.Location = New System.Drawing.Point(0, 669)
        Me.ribbonStatusBar.Name = "ribbonStatusBar"
        Me.ribbonStatusBar.Ribbon = Me.ribbonControl
        Me.ribbonStatusBar.Size = New System.Drawing.Size(1100, 31)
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
        Me.CellsRibbonPageGroup2.ItemLinks.Add(Me.SI_SALES_INVOICE)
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
        Me.CellsRibbonPageGroup3.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.CellsRibbonPageGroup3.ItemLinks.Add(Me.SI_PUMB_CLOSING)
        Me.CellsRibbonPageGroup3.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.CellsRibbonPageGroup3.Name = "CellsRibbonPageGroup3"
        Me.CellsRibbonPageGroup3.Text = ""
        '
        'CellsRibbonPageGroup4
        '
        Me.CellsRibbonPageGroup4.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.CellsRibbonPageGroup4.ItemLinks.Add(Me.SI_PUMB_CLOSING)
        Me.CellsRibbonPageGroup4.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.CellsRibbonPageGroup4.Name = "CellsRibbonPageGroup4"
        Me.CellsRibbonPageGroup4.Text = ""
        '
        'MainPanel
        '
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 143)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1100, 526)
        Me.MainPanel.TabIndex = 2
        '
        'CellsRibbonPageGroup5
        '
        Me.CellsRibbonPageGroup5.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.CellsRibbonPageGroup5.ItemLinks.Add(Me.SI_PUMB_CLOSING)
        Me.CellsRibbonPageGroup5.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.CellsRibbonPageGroup5.Name = "CellsRibbonPageGroup5"
        Me.CellsRibbonPageGroup5.Text = ""
        '
        'CellsRibbonPageGroup6
        '
        Me.CellsRibbonPageGroup6.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.CellsRibbonPageGroup6.ItemLinks.Add(Me.SI_PUMB_CLOSING)
        Me.CellsRibbonPageGroup6.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.CellsRibbonPageGroup6.Name = "CellsRibbonPageGroup6"
        Me.CellsRibbonPageGroup6.Text = ""
        '
        'CellsRibbonPageGroup7
        '
        Me.CellsRibbonPageGroup7.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.CellsRibbonPageGroup7.ItemLinks.Add(Me.SI_PUMB_CLOSING)
        Me.CellsRibbonPageGroup7.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.CellsRibbonPageGroup7.Name = "CellsRibbonPageGroup7"
        Me.CellsRibbonPageGroup7.Text = ""
        '
        'CellsRibbonPageGroup8
        '
        Me.CellsRibbonPageGroup8.ItemLinks.Add(Me.SI_SALES_INVOICE)
        Me.CellsRibbonPageGroup8.ItemLinks.Add(Me.SI_PUMB_CLOSING)
        Me.CellsRibbonPageGroup8.ItemLinks.Add(Me.AC_ACCOUNTSENTRY)
        Me.CellsRibbonPageGroup8.Name = "CellsRibbonPageGroup8"
        Me.CellsRibbonPageGroup8.Text = ""
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Product Sales"
        Me.BarButtonItem12.Id = 12
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'RPG_TIME_TABLE
        '
        Me.RPG_TIME_TABLE.Name = "RPG_TIME_TABLE"
        Me.RPG_TIME_TABLE.Text = "Timetable"
        '
        'RPG_TIME_TABLE_REPORT
        '
        Me.RPG_TIME_TABLE_REPORT.Name = "RPG_TIME_TABLE_REPORT"
        Me.RPG_TIME_TABLE_REPORT.Text = "Time Table Report"
        '
        'RPN_TIME_TABLE
        '
        Me.RPN_TIME_TABLE.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_TIME_TABLE_REPORT, Me.RPG_TIME_TABLE})
        Me.RPN_TIME_TABLE.Name = "RPN_TIME_TABLE"
        Me.RPN_TIME_TABLE.Text = "Time Table"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "School Fees"
        '
        'RPG_SKIINS
        '
        Me.RPG_SKIINS.Name = "RPG_SKIINS"
        Me.RPG_SKIINS.ShowCaptionButton = False
        Me.RPG_SKIINS.Text = "Skins"
        '
        'RBN_SKIN
        '
        Me.RBN_SKIN.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SKIINS})
        Me.RBN_SKIN.Name = "RBN_SKIN"
        Me.RBN_SKIN.Text = "Skins"
        '
        'RPG_CONDUCT_CERTIFICATE
        '
        Me.RPG_CONDUCT_CERTIFICATE.Name = "RPG_CONDUCT_CERTIFICATE"
        Me.RPG_CONDUCT_CERTIFICATE.Text = "Conduct Certificate"
        '
        'RPG_ATTENDANCE_CERTIFICATE
        '
        Me.RPG_ATTENDANCE_CERTIFICATE.Name = "RPG_ATTENDANCE_CERTIFICATE"
        Me.RPG_ATTENDANCE_CERTIFICATE.Text = "Attendance Certificate"
        '
        'RPG_IDENTIFICATION_CERTIFICATE
        '
        Me.RPG_IDENTIFICATION_CERTIFICATE.Name = "RPG_IDENTIFICATION_CERTIFICATE"
        Me.RPG_IDENTIFICATION_CERTIFICATE.Text = "Identification Certificate"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SKIINS})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Skins"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SKIINS})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Skins"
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
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RBN_CERTIFICATES
        '
        Me.RBN_CERTIFICATES.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RBN_CERTIFICATES.Name = "RBN_CERTIFICATES"
        Me.RBN_CERTIFICATES.Text = "Certificates"
        '
        'RPG_SKINS
        '
        Me.RPG_SKINS.Name = "RPG_SKINS"
        Me.RPG_SKINS.Text = "Skins"
        '
        'RPG_TIMETABLE_REPORT
        '
        Me.RPG_TIMETABLE_REPORT.Name = "RPG_TIMETABLE_REPORT"
        Me.RPG_TIMETABLE_REPORT.Text = "Timetable Reprt"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Time Table"
        '
        'RBN_SKINS
        '
        Me.RBN_SKINS.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SKIN})
        Me.RBN_SKINS.Name = "RBN_SKINS"
        Me.RBN_SKINS.Text = "SKINS"
        '
        'RPG_SKIN
        '
        Me.RPG_SKIN.ItemLinks.Add(Me.SK_SKINS)
        Me.RPG_SKIN.Name = "RPG_SKIN"
        Me.RPG_SKIN.Text = "SKINS"
        '
        'SCHOOL_MAINFORM
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.Appearance.Image = Global.SelnoNix.My.Resources.Resources.TELVIRIXLogo
        Me.Appearance.Options.UseImage = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.ribbonStatusBar)
        Me.Controls.Add(Me.ribbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "SCHOOL_MAINFORM"
        Me.Ribbon = Me.ribbonControl
        Me.StatusBar = Me.ribbonStatusBar
        Me.Text = "TELVIRIX Tech Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPG_SCHOOL_CERTIFICATE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpreadsheetFontSizeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupGalleryEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
