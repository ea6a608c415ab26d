Partial Class SUPER_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'AC_SUPPLIER
        '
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
        'Menu_Login
        '
        Me.Menu_Login.Caption = "Login"
        Me.Menu_Login.Id = 2
        Me.Menu_Login.ImageIndex = 2
        Me.Menu_Login.ImageUri.Uri = "EditDataSource"
        Me.Menu_Login.Name = "Menu_Login"
        '
        'Menu_Dashboard
        '
        Me.Menu_Dashboard.Caption = "Dashboard"
        Me.Menu_Dashboard.Id = 3
        Me.Menu_Dashboard.ImageUri.Uri = "CustomizeGrid"
        Me.Menu_Dashboard.Name = "Menu_Dashboard"
        Me.Menu_Dashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'Menu_Connection
        '
        Me.Menu_Connection.Caption = "Connection"
        Me.Menu_Connection.Id = 315
        Me.Menu_Connection.ImageUri.Uri = "Customization"
        Me.Menu_Connection.Name = "Menu_Connection"
        '
        'Menu_Logout
        '
        Me.Menu_Logout.Caption = "Logout"
        Me.Menu_Logout.Id = 1
        Me.Menu_Logout.ImageUri.Uri = "DeleteDataSource"
        Me.Menu_Logout.Name = "Menu_Logout"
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
        'Menu_Usersettings
        '
        Me.Menu_Usersettings.Caption = "User Settings"
        Me.Menu_Usersettings.Id = 2
        Me.Menu_Usersettings.Name = "Menu_Usersettings"
        '
        'Menu_Settings
        '
        Me.Menu_Settings.Caption = "Settings"
        Me.Menu_Settings.Id = 1
        Me.Menu_Settings.ImageUri.Uri = "Customization"
        Me.Menu_Settings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Usersettings)})
        Me.Menu_Settings.Name = "Menu_Settings"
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
    End Sub

End Class
