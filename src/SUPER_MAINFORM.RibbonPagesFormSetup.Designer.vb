Partial Class SUPER_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem2 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem3 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem4 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem5 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem6 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem7 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem8 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem9 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem10 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SUPER_MAINFORM))
        '
        'RPG_LEDGER
        '
        Me.RPG_LEDGER.ItemLinks.Add(Me.AC_OUTSTANDING_LEDGER)
        Me.RPG_LEDGER.Name = "RPG_LEDGER"
        Me.RPG_LEDGER.Text = "Ledger"
        '
        'RPG_AGE_BALANCE
        '
        Me.RPG_AGE_BALANCE.ItemLinks.Add(Me.AC_CREDITORS_AGE_BALANCE)
        Me.RPG_AGE_BALANCE.ItemLinks.Add(Me.AC_DEBITORS_AGE_BALANCE)
        Me.RPG_AGE_BALANCE.Name = "RPG_AGE_BALANCE"
        Me.RPG_AGE_BALANCE.Text = "Age Balance"
        '
        'RPG_BOOKS
        '
        Me.RPG_BOOKS.ItemLinks.Add(Me.BarButtonItem28)
        Me.RPG_BOOKS.ItemLinks.Add(Me.BarButtonItem29)
        Me.RPG_BOOKS.ItemLinks.Add(Me.AC_CASH_BOOK)
        Me.RPG_BOOKS.ItemLinks.Add(Me.BarButtonItem30)
        Me.RPG_BOOKS.Name = "RPG_BOOKS"
        Me.RPG_BOOKS.Text = "Books"
        '
        'RPG_BALANCE_SUMMARY
        '
        Me.RPG_BALANCE_SUMMARY.ItemLinks.Add(Me.AC_CREDITORS_SUMMARY)
        Me.RPG_BALANCE_SUMMARY.ItemLinks.Add(Me.AC_DEBITORS_SUMMARY)
        Me.RPG_BALANCE_SUMMARY.ItemLinks.Add(Me.AC_INCOME_EXPENSES_SUMMARY)
        Me.RPG_BALANCE_SUMMARY.Name = "RPG_BALANCE_SUMMARY"
        Me.RPG_BALANCE_SUMMARY.Text = "Balance Summary"
        '
        'RPG_FINANCE
        '
        Me.RPG_FINANCE.ItemLinks.Add(Me.AC_FINANCE_TRANSACTION)
        Me.RPG_FINANCE.Name = "RPG_FINANCE"
        Me.RPG_FINANCE.Text = "Finance"
        '
        'PRODUCT
        '
        Me.PRODUCT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SALES_STOCKVALUE, Me.RibbonPageGroup6, Me.RPG_OPENING_STOCK, Me.RPG_PRODUCTION})
        Me.PRODUCT.Name = "PRODUCT"
        Me.PRODUCT.Text = "Product"
        '
        'RPG_SALES_STOCKVALUE
        '
        Me.RPG_SALES_STOCKVALUE.ItemLinks.Add(Me.PR_PRODUCT_SALESSTOCKVALUE)
        Me.RPG_SALES_STOCKVALUE.ItemLinks.Add(Me.PR_BATCH_SALES_STOCK_VALUE)
        Me.RPG_SALES_STOCKVALUE.Name = "RPG_SALES_STOCKVALUE"
        Me.RPG_SALES_STOCKVALUE.Text = "Sales Stockvalue"
        '
        'RPG_PURCHAS_STOCKVALUE
        '
        Me.RPG_PURCHAS_STOCKVALUE.ItemLinks.Add(Me.PR_PRODUCT_)
        Me.RPG_PURCHAS_STOCKVALUE.ItemLinks.Add(Me.PR_PRODUCT_PURCHASEVALUE)
        Me.RPG_PURCHAS_STOCKVALUE.ItemLinks.Add(Me.PR_BATCH_PURCHASEVALUE)
        Me.RPG_PURCHAS_STOCKVALUE.Name = "RPG_PURCHAS_STOCKVALUE"
        Me.RPG_PURCHAS_STOCKVALUE.Text = "Purchase Stoclvalue"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PRODUCT_LEDGER)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PRODUCT_GROUPSUMMARY)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PRODUCT_AGEING)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PRODUCT_STOCK_SUMARY)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_BATCH_STOCK_SUMMARY)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PRODUCT_ANALYSIS)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PRODUCT_INFORMATION)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PRICELIST_INFORMATION)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.PR_PHYSICAL_STOCK)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Ledger"
        '
        'RPG_OPENING_STOCK
        '
        Me.RPG_OPENING_STOCK.ItemLinks.Add(Me.PR_OPENING_STOCK_SUMMARY)
        Me.RPG_OPENING_STOCK.ItemLinks.Add(Me.BarButtonItem32)
        Me.RPG_OPENING_STOCK.Name = "RPG_OPENING_STOCK"
        Me.RPG_OPENING_STOCK.Text = "Opening Stock"
        '
        'RPG_PRODUCTION
        '
        Me.RPG_PRODUCTION.ItemLinks.Add(Me.PR_PRIDUCTION_STOCK)
        Me.RPG_PRODUCTION.Name = "RPG_PRODUCTION"
        Me.RPG_PRODUCTION.Text = "Production "
        '
        'PURCHASE
        '
        Me.PURCHASE.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_SUMMARY, Me.RPG_DETAILED, Me.RPG_ANALYSIS, Me.RPG_PURCHAS_STOCKVALUE})
        Me.PURCHASE.Name = "PURCHASE"
        Me.PURCHASE.Text = "Purchase"
        '
        'RPG_SUMMARY
        '
        Me.RPG_SUMMARY.ItemLinks.Add(Me.PU_BILL_SUMMARY)
        Me.RPG_SUMMARY.ItemLinks.Add(Me.PU_SUPPLER_SUMMARY)
        Me.RPG_SUMMARY.ItemLinks.Add(Me.PU_USER_SUMMARY)
        Me.RPG_SUMMARY.ItemLinks.Add(Me.PU_RETURN_SUMMARY)
        Me.RPG_SUMMARY.ItemLinks.Add(Me.PU_ORDER_SUMMARY)
        Me.RPG_SUMMARY.Name = "RPG_SUMMARY"
        Me.RPG_SUMMARY.Text = "Summary"
        '
        'RPG_DETAILED
        '
        Me.RPG_DETAILED.ItemLinks.Add(Me.PU_BILL_DETAILED)
        Me.RPG_DETAILED.ItemLinks.Add(Me.PU_PRIDUCT_DETAILED)
        Me.RPG_DETAILED.ItemLinks.Add(Me.PU_RETURN_DETAILED)
        Me.RPG_DETAILED.ItemLinks.Add(Me.PU_ORDER_DETAILED)
        Me.RPG_DETAILED.ItemLinks.Add(Me.PU_PRODUCT_CHART)
        Me.RPG_DETAILED.ItemLinks.Add(Me.PU_GROUP_SUMMARY)
        Me.RPG_DETAILED.Name = "RPG_DETAILED"
        Me.RPG_DETAILED.Text = "Detailed"
        '
        'RPG_ANALYSIS
        '
        Me.RPG_ANALYSIS.ItemLinks.Add(Me.PU_DAY_ANALYSIS)
        Me.RPG_ANALYSIS.ItemLinks.Add(Me.PU_MONTH_ANALYSIS)
        Me.RPG_ANALYSIS.Name = "RPG_ANALYSIS"
        Me.RPG_ANALYSIS.Text = "Analysis"
        '
        'SALES
        '
        Me.SALES.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RPG_SALES_CHART, Me.RibbonPageGroup9, Me.RPG_SALES_AGE})
        Me.SALES.Name = "SALES"
        Me.SALES.Text = "Sales"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.SA_BILL_SUMMARY)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.SA_CUSTOMER_SUMMARY)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.SA_POINTS_SUMMARY)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.SA_USER_SUMMARY)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.SA_RETURN_SUMMARY)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.SA_ORDER_SUMMARY)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.SA_AREA_BILL_SUMMARY)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Summary"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.SA_BILL_DETAILED)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.SA_PRODUCT_DETAILED)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.SA_RETURN_DETAILED)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.SA_ORDER_DETAILED, True)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Detailed"
        '
        'RPG_SALES_CHART
        '
        Me.RPG_SALES_CHART.ItemLinks.Add(Me.SA_LOAD_CHART)
        Me.RPG_SALES_CHART.ItemLinks.Add(Me.SA_ROUTE_SUMMARY)
        Me.RPG_SALES_CHART.Name = "RPG_SALES_CHART"
        Me.RPG_SALES_CHART.Text = "Sales Chart"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.SA_DAY_ANALYSIS)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.SA_MONTH_ANALYSIS)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Analysis"
        '
        'RPG_SALES_AGE
        '
        Me.RPG_SALES_AGE.ItemLinks.Add(Me.SA_PRODUCT_AGEING)
        Me.RPG_SALES_AGE.Name = "RPG_SALES_AGE"
        Me.RPG_SALES_AGE.Text = "Sales Age"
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
        Me.RepositoryItemPopupGalleryEdit1.Gallery.AutoFitColumns = False
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ColumnCount = 1
        Me.RepositoryItemPopupGalleryEdit1.Gallery.FixedImageSize = False
        SpreadsheetCommandGalleryItem1.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem1.Caption = "General"
        SpreadsheetCommandGalleryItem1.CaptionAsValue = True
        SpreadsheetCommandGalleryItem1.CommandName = "FormatNumberGeneral"
        SpreadsheetCommandGalleryItem1.IsEmptyHint = True
        SpreadsheetCommandGalleryItem1.Value = "General"
        SpreadsheetCommandGalleryItem2.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem2.Caption = "Number"
        SpreadsheetCommandGalleryItem2.CaptionAsValue = True
        SpreadsheetCommandGalleryItem2.CommandName = "FormatNumberDecimal"
        SpreadsheetCommandGalleryItem2.IsEmptyHint = True
        SpreadsheetCommandGalleryItem2.Value = "Number"
        SpreadsheetCommandGalleryItem3.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem3.Caption = "Currency"
        SpreadsheetCommandGalleryItem3.CaptionAsValue = True
        SpreadsheetCommandGalleryItem3.CommandName = "FormatNumberAccountingCurrency"
        SpreadsheetCommandGalleryItem3.IsEmptyHint = True
        SpreadsheetCommandGalleryItem3.Value = "Currency"
        SpreadsheetCommandGalleryItem4.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem4.Caption = "Accounting"
        SpreadsheetCommandGalleryItem4.CaptionAsValue = True
        SpreadsheetCommandGalleryItem4.CommandName = "FormatNumberAccountingRegular"
        SpreadsheetCommandGalleryItem4.IsEmptyHint = True
        SpreadsheetCommandGalleryItem4.Value = "Accounting"
        SpreadsheetCommandGalleryItem5.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem5.Caption = "Short Date"
        SpreadsheetCommandGalleryItem5.CaptionAsValue = True
        SpreadsheetCommandGalleryItem5.CommandName = "FormatNumberShortDate"
        SpreadsheetCommandGalleryItem5.IsEmptyHint = True
        SpreadsheetCommandGalleryItem5.Value = "Short Date"
        SpreadsheetCommandGalleryItem6.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem6.Caption = "Long Date"
        SpreadsheetCommandGalleryItem6.CaptionAsValue = True
        SpreadsheetCommandGalleryItem6.CommandName = "FormatNumberLongDate"
        SpreadsheetCommandGalleryItem6.IsEmptyHint = True
        SpreadsheetCommandGalleryItem6.Value = "Long Date"
        SpreadsheetCommandGalleryItem7.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem7.Caption = "Time"
        SpreadsheetCommandGalleryItem7.CaptionAsValue = True
        SpreadsheetCommandGalleryItem7.CommandName = "FormatNumberTime"
        SpreadsheetCommandGalleryItem7.IsEmptyHint = True
        SpreadsheetCommandGalleryItem7.Value = "Time"
        SpreadsheetCommandGalleryItem8.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem8.Caption = "Percentage"
        SpreadsheetCommandGalleryItem8.CaptionAsValue = True
        SpreadsheetCommandGalleryItem8.CommandName = "FormatNumberPercentage"
        SpreadsheetCommandGalleryItem8.IsEmptyHint = True
        SpreadsheetCommandGalleryItem8.Value = "Percentage"
        SpreadsheetCommandGalleryItem9.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem9.Caption = "Fraction"
        SpreadsheetCommandGalleryItem9.CaptionAsValue = True
        SpreadsheetCommandGalleryItem9.CommandName = "FormatNumberFraction"
        SpreadsheetCommandGalleryItem9.IsEmptyHint = True
        SpreadsheetCommandGalleryItem9.Value = "Fraction"
        SpreadsheetCommandGalleryItem10.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem10.Caption = "Scientific"
        SpreadsheetCommandGalleryItem10.CaptionAsValue = True
        SpreadsheetCommandGalleryItem10.CommandName = "FormatNumberScientific"
        SpreadsheetCommandGalleryItem10.IsEmptyHint = True
        SpreadsheetCommandGalleryItem10.Value = "Scientific"
        SpreadsheetCommandGalleryItem11.AlwaysUpdateDescription = True
        SpreadsheetCommandGalleryItem11.Caption = "Text"
        SpreadsheetCommandGalleryItem11.CaptionAsValue = True
        SpreadsheetCommandGalleryItem11.CommandName = "FormatNumberText"
        SpreadsheetCommandGalleryItem11.IsEmptyHint = True
        SpreadsheetCommandGalleryItem11.Value = "Text"
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem1, SpreadsheetCommandGalleryItem2, SpreadsheetCommandGalleryItem3, SpreadsheetCommandGalleryItem4, SpreadsheetCommandGalleryItem5, SpreadsheetCommandGalleryItem6, SpreadsheetCommandGalleryItem7, SpreadsheetCommandGalleryItem8, SpreadsheetCommandGalleryItem9, SpreadsheetCommandGalleryItem10, SpreadsheetCommandGalleryItem11})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.RepositoryItemPopupGalleryEdit1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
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
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Time Table Report"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Time Table"
        '
        'RPN_T
        '
        Me.RPN_T.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup5})
        Me.RPN_T.Name = "RPN_T"
        Me.RPN_T.Text = "Time Table"
        '
        'EM_STUDENT_MARKS_INFO
        '
        Me.EM_STUDENT_MARKS_INFO.Name = "EM_STUDENT_MARKS_INFO"
        Me.EM_STUDENT_MARKS_INFO.Text = "Student Maks Info"
        '
        'RPG_CLASS_MARKS_INFO
        '
        Me.RPG_CLASS_MARKS_INFO.Name = "RPG_CLASS_MARKS_INFO"
        Me.RPG_CLASS_MARKS_INFO.Text = "Class Marks Info"
        '
        'RPG_SUBJECT
        '
        Me.RPG_SUBJECT.Name = "RPG_SUBJECT"
        Me.RPG_SUBJECT.Text = "Subject"
        '
        'RPG_EXAM_MASTER
        '
        Me.RPG_EXAM_MASTER.Name = "RPG_EXAM_MASTER"
        Me.RPG_EXAM_MASTER.Text = "Exam Master"
        '
        'RPN_EXAM
        '
        Me.RPN_EXAM.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_EXAM_MASTER, Me.RPG_SUBJECT, Me.RPG_CLASS_MARKS_INFO, Me.EM_STUDENT_MARKS_INFO})
        Me.RPN_EXAM.Name = "RPN_EXAM"
        Me.RPN_EXAM.Text = "Exam"
        '
        'RPG_SUMMARY_REPORTS
        '
        Me.RPG_SUMMARY_REPORTS.Name = "RPG_SUMMARY_REPORTS"
        Me.RPG_SUMMARY_REPORTS.Text = "Summary Report"
        '
        'RPG_BALANCE_REPORT
        '
        Me.RPG_BALANCE_REPORT.Name = "RPG_BALANCE_REPORT"
        Me.RPG_BALANCE_REPORT.Text = "Balance Report"
        Me.RPG_BALANCE_REPORT.Visible = False
        '
        'RPG_COLLECTION_REPORT
        '
        Me.RPG_COLLECTION_REPORT.Name = "RPG_COLLECTION_REPORT"
        Me.RPG_COLLECTION_REPORT.Text = "Collection Report"
        '
        'RPN_FEES_REPORT
        '
        Me.RPN_FEES_REPORT.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_COLLECTION_REPORT, Me.RPG_BALANCE_REPORT, Me.RPG_SUMMARY_REPORTS})
        Me.RPN_FEES_REPORT.Name = "RPN_FEES_REPORT"
        Me.RPN_FEES_REPORT.Text = "Fees Report"
        '
        'RPG_CULTURAL_CERTIFICATE
        '
        Me.RPG_CULTURAL_CERTIFICATE.Name = "RPG_CULTURAL_CERTIFICATE"
        Me.RPG_CULTURAL_CERTIFICATE.Text = "Cultural Certificate"
        '
        'RPG_EVENT_CERTIFICATE
        '
        Me.RPG_EVENT_CERTIFICATE.Name = "RPG_EVENT_CERTIFICATE"
        Me.RPG_EVENT_CERTIFICATE.Text = "Event Certificate"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "School Certificate"
        '
        'RPN_CERTIFICATE
        '
        Me.RPN_CERTIFICATE.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RPG_EVENT_CERTIFICATE, Me.RPG_CULTURAL_CERTIFICATE})
        Me.RPN_CERTIFICATE.Name = "RPN_CERTIFICATE"
        Me.RPN_CERTIFICATE.Text = "Certificate"
        '
        'RPG_RECEIPT_INFO
        '
        Me.RPG_RECEIPT_INFO.Name = "RPG_RECEIPT_INFO"
        Me.RPG_RECEIPT_INFO.Text = "Receipt Info"
        '
        'RPG_FEES_RETURN
        '
        Me.RPG_FEES_RETURN.Name = "RPG_FEES_RETURN"
        Me.RPG_FEES_RETURN.Text = "Fees Return"
        '
        'RBN_SCHOOL_FEES
        '
        Me.RBN_SCHOOL_FEES.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_FEES_RETURN, Me.RPG_RECEIPT_INFO})
        Me.RBN_SCHOOL_FEES.Name = "RBN_SCHOOL_FEES"
        Me.RBN_SCHOOL_FEES.Text = "School Fees"
        '
        'RPG_BOOKS_REPORT
        '
        Me.RPG_BOOKS_REPORT.Name = "RPG_BOOKS_REPORT"
        Me.RPG_BOOKS_REPORT.Text = "Books Report"
        '
        'RPG_ISSUE_PROCESS
        '
        Me.RPG_ISSUE_PROCESS.Name = "RPG_ISSUE_PROCESS"
        Me.RPG_ISSUE_PROCESS.Text = "Books Process"
        '
        'RPG_BOOK_MASTER
        '
        Me.RPG_BOOK_MASTER.Name = "RPG_BOOK_MASTER"
        Me.RPG_BOOK_MASTER.Text = "Book master"
        '
        'RBN_LIBRARY
        '
        Me.RBN_LIBRARY.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RPG_BOOK_MASTER, Me.RPG_ISSUE_PROCESS, Me.RPG_BOOKS_REPORT})
        Me.RBN_LIBRARY.Name = "RBN_LIBRARY"
        Me.RBN_LIBRARY.Text = "Library"
        '
        'RPG_BACKUP
        '
        Me.RPG_BACKUP.Name = "RPG_BACKUP"
        Me.RPG_BACKUP.Text = "Backup"
        '
        'SUPER_MAINFORM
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
        Me.Name = "SUPER_MAINFORM"
        Me.Ribbon = Me.ribbonControl
        Me.StatusBar = Me.ribbonStatusBar
        Me.Text = "TELVIRIX Tech Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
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
