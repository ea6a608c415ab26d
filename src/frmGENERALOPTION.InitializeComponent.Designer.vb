Partial Class frmGENERALOPTION
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New DevExpress.XtraEditors.LabelControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS = New DevExpress.XtraEditors.SimpleButton()
        Me.LEBEL = New DevExpress.XtraEditors.LabelControl()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Pawn_Member_ID_Prefix = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Pawn_Startfrom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Pawn_To = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Pawn_Member_ID_Prefix = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Chit_Member_ID_Prefix = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Chit_Startfrom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Chit_To = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Chit_Member_ID_Prefix = New DevExpress.XtraEditors.SimpleButton()
        Me.l1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.BTN_Chit_Receipt_Single_For_A_Month = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_Chit_Receipt_Single_For_A_Month = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.BTN_DAY_USER_BILL_VNO = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_DAY_USER_BILL_VNO = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.BTN_Auto_Print_Barcode_Dialog = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_Auto_Print_Barcode_Dialog = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_purepay_purity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_RETAIL_PURITY = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_WHOLE_SALES_PURITY = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_FIXED_PURITY_SALES = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_FIXED_PURITY_SALES = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CMB_Default_Sales = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_Default_Sales = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.CMB_BUSINESSTYPE = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_BUSINESSTYPE = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TXT_EMPLOYEEIDSALES = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_EMPLOYEEIDSALES = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_EMPLOYEEIDSALES = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Prefix = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_Startfrom = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_ENDWITH = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Barcode_Number_System = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_Barcode_Number_System = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTN_Hallmark_Charges = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_Hallmark_Charges = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.BTN_Companywise = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_Companywise = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.BTN_SMS = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_SMS = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TXT_GRID_ROW_HEIGHT = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_GRID_ROW_HEIGHT = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.G_PNL2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TXT_TOPSEARCH = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_TOPSEARCH = New DevExpress.XtraEditors.SimpleButton()
        Me.PNL2 = New DevExpress.XtraEditors.LabelControl()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.CMB_EDIT_SALES_INVOICE_2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMB_EDIT_SALES_INVOICE = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_EDIT_SALES_INVOICE = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_EDIT_SALES_INVOICE = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Substring_Limit = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_VEGITABLEREAD = New DevExpress.XtraEditors.SimpleButton()
        Me.CHK_VEGITABLEREAD = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.CMB_STOCK_ANALYSIS_REPORT = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTN_STOCK_ANALYSIS_REPORT = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        CType(Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        CType(Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.TXT_Pawn_Member_ID_Prefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_Pawn_Startfrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_Pawn_To.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.TXT_Chit_Member_ID_Prefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_Chit_Startfrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_Chit_To.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.CHK_Chit_Receipt_Single_For_A_Month.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.CHK_DAY_USER_BILL_VNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.CHK_Auto_Print_Barcode_Dialog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.txt_purepay_purity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_RETAIL_PURITY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_WHOLE_SALES_PURITY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHK_FIXED_PURITY_SALES.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.CMB_Default_Sales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.CMB_BUSINESSTYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.TXT_EMPLOYEEIDSALES.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHK_EMPLOYEEIDSALES.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.TXT_Prefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_Startfrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_ENDWITH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHK_Barcode_Number_System.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CHK_Hallmark_Charges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel49.SuspendLayout()
        CType(Me.CHK_Companywise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        CType(Me.CHK_SMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.TXT_GRID_ROW_HEIGHT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G_PNL2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.TXT_TOPSEARCH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.CMB_EDIT_SALES_INVOICE_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMB_EDIT_SALES_INVOICE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHK_EDIT_SALES_INVOICE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.Txt_Substring_Limit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHK_VEGITABLEREAD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        CType(Me.CMB_STOCK_ANALYSIS_REPORT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.Appearance.Options.UseForeColor = True
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Location = New System.Drawing.Point(355, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 22)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "OK"
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TextBox1.Location = New System.Drawing.Point(180, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextBox1.Properties.Appearance.Options.UseFont = True
        Me.TextBox1.Size = New System.Drawing.Size(175, 26)
        Me.TextBox1.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(177, 19)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "SEPARATE_UNIT_NAME"
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(0, 0)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(710, 749)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.SelectedPageIndex = 1
        Me.TabPane1.Size = New System.Drawing.Size(710, 749)
        Me.TabPane1.TabIndex = 0
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "GENERAL OPTION"
        Me.TabNavigationPage1.Controls.Add(Me.Panel33)
        Me.TabNavigationPage1.Controls.Add(Me.Panel29)
        Me.TabNavigationPage1.Controls.Add(Me.Panel27)
        Me.TabNavigationPage1.Controls.Add(Me.Panel26)
        Me.TabNavigationPage1.Controls.Add(Me.Panel25)
        Me.TabNavigationPage1.Controls.Add(Me.Panel24)
        Me.TabNavigationPage1.Controls.Add(Me.Panel23)
        Me.TabNavigationPage1.Controls.Add(Me.Panel22)
        Me.TabNavigationPage1.Controls.Add(Me.Panel20)
        Me.TabNavigationPage1.Controls.Add(Me.Panel19)
        Me.TabNavigationPage1.Controls.Add(Me.Panel17)
        Me.TabNavigationPage1.Controls.Add(Me.Panel16)
        Me.TabNavigationPage1.Controls.Add(Me.Panel15)
        Me.TabNavigationPage1.Controls.Add(Me.Panel14)
        Me.TabNavigationPage1.Controls.Add(Me.Panel13)
        Me.TabNavigationPage1.Controls.Add(Me.Panel12)
        Me.TabNavigationPage1.Controls.Add(Me.Panel11)
        Me.TabNavigationPage1.Controls.Add(Me.Panel10)
        Me.TabNavigationPage1.Controls.Add(Me.Panel9)
        Me.TabNavigationPage1.Controls.Add(Me.Panel8)
        Me.TabNavigationPage1.Controls.Add(Me.Panel6)
        Me.TabNavigationPage1.Controls.Add(Me.Panel4)
        Me.TabNavigationPage1.Controls.Add(Me.Panel3)
        Me.TabNavigationPage1.Controls.Add(Me.Panel1)
        Me.TabNavigationPage1.Controls.Add(Me.Panel49)
        Me.TabNavigationPage1.Controls.Add(Me.Panel31)
        Me.TabNavigationPage1.Controls.Add(Me.Panel2)
        Me.TabNavigationPage1.Controls.Add(Me.G_PNL2)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(692, 704)
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES)
        Me.Panel33.Controls.Add(Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel33.Location = New System.Drawing.Point(0, 665)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(692, 24)
        Me.Panel33.TabIndex = 101
        '
        'BTN_NEGATIVE_WASTAGES_ALLOW_SALES
        '
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Appearance.Options.UseFont = True
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Appearance.Options.UseForeColor = True
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Location = New System.Drawing.Point(633, 0)
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Name = "BTN_NEGATIVE_WASTAGES_ALLOW_SALES"
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Size = New System.Drawing.Size(57, 22)
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.TabIndex = 11
        Me.BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Text = "Ok"
        '
        'CHK_NEGATIVE_WASTAGES_ALLOW_SALES
        '
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Location = New System.Drawing.Point(0, 0)
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Name = "CHK_NEGATIVE_WASTAGES_ALLOW_SALES"
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Properties.Appearance.Options.UseFont = True
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Properties.Caption = "NEGATIVE_WASTAGES_ALLOW_SALES"
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Size = New System.Drawing.Size(355, 22)
        Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.TabIndex = 9
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Panel30)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel29.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel29.Location = New System.Drawing.Point(0, 641)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(692, 24)
        Me.Panel29.TabIndex = 100
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY)
        Me.Panel30.Controls.Add(Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY)
        Me.Panel30.Controls.Add(Me.LabelControl17)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel30.Location = New System.Drawing.Point(0, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(690, 24)
        Me.Panel30.TabIndex = 99
        '
        'CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY
        '
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.EditValue = "NONE"
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Location = New System.Drawing.Point(293, 0)
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Name = "CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY"
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Properties.Items.AddRange(New Object() {"NONE", "ACCOUNTS ENTRY"})
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Size = New System.Drawing.Size(338, 20)
        Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.TabIndex = 11
        '
        'BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY
        '
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Appearance.Options.UseFont = True
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Appearance.Options.UseForeColor = True
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Location = New System.Drawing.Point(631, 0)
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Name = "BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY"
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Size = New System.Drawing.Size(57, 22)
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.TabIndex = 10
        Me.BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Text = "Ok"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl17.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(243, 18)
        Me.LabelControl17.TabIndex = 6
        Me.LabelControl17.Text = "ACCOUNTS ENTRY TAX VISIBILITY"
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel27.Location = New System.Drawing.Point(0, 617)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(692, 24)
        Me.Panel27.TabIndex = 99
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM)
        Me.Panel28.Controls.Add(Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM)
        Me.Panel28.Controls.Add(Me.LabelControl16)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel28.Location = New System.Drawing.Point(0, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(690, 24)
        Me.Panel28.TabIndex = 99
        '
        'CMB_PURCHASE_DEFAULT_PRODUCT_FORM
        '
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.EditValue = ""
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Location = New System.Drawing.Point(293, 0)
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Name = "CMB_PURCHASE_DEFAULT_PRODUCT_FORM"
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Properties.Items.AddRange(New Object() {"ONLY PURCHASE ESTIMATE"})
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Size = New System.Drawing.Size(338, 20)
        Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.TabIndex = 11
        '
        'BTN_PURCHASE_DEFAULT_PRODUCT_FORM
        '
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Appearance.Options.UseFont = True
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Appearance.Options.UseForeColor = True
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Location = New System.Drawing.Point(631, 0)
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Name = "BTN_PURCHASE_DEFAULT_PRODUCT_FORM"
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Size = New System.Drawing.Size(57, 22)
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.TabIndex = 10
        Me.BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Text = "Ok"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl16.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(255, 18)
        Me.LabelControl16.TabIndex = 6
        Me.LabelControl16.Text = "PURCHASE DEFAULT PRODUCT FORM"
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS)
        Me.Panel26.Controls.Add(Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS)
        Me.Panel26.Controls.Add(Me.LEBEL)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel26.Location = New System.Drawing.Point(0, 593)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(692, 24)
        Me.Panel26.TabIndex = 98
        '
        'CMB_JEWELLERY_DIALOG_DATAS_SHOWS
        '
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.EditValue = ""
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Location = New System.Drawing.Point(248, 0)
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Name = "CMB_JEWELLERY_DIALOG_DATAS_SHOWS"
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Properties.Items.AddRange(New Object() {"ONLY SALES+ONLY SALES ESTIMATE+ONLY SALES APROVAL+ONLY SALES RETURN"})
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Size = New System.Drawing.Size(385, 20)
        Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.TabIndex = 11
        '
        'BTN_JEWELLERY_DIALOG_DATAS_SHOWS
        '
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Appearance.Options.UseFont = True
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Appearance.Options.UseForeColor = True
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Location = New System.Drawing.Point(633, 0)
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Name = "BTN_JEWELLERY_DIALOG_DATAS_SHOWS"
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Size = New System.Drawing.Size(57, 22)
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.TabIndex = 10
        Me.BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Text = "Ok"
        '
        'LEBEL
        '
        Me.LEBEL.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEBEL.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LEBEL.Dock = System.Windows.Forms.DockStyle.Left
        Me.LEBEL.Location = New System.Drawing.Point(0, 0)
        Me.LEBEL.Name = "LEBEL"
        Me.LEBEL.Size = New System.Drawing.Size(242, 18)
        Me.LEBEL.TabIndex = 6
        Me.LEBEL.Text = "JEWELLERY DIALOG DATAS SHOWS"
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT)
        Me.Panel25.Controls.Add(Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel25.Location = New System.Drawing.Point(0, 569)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(692, 24)
        Me.Panel25.TabIndex = 97
        '
        'BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT
        '
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Appearance.Options.UseFont = True
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Appearance.Options.UseForeColor = True
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Location = New System.Drawing.Point(633, 0)
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Name = "BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT"
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Size = New System.Drawing.Size(57, 22)
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.TabIndex = 11
        Me.BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Text = "Ok"
        '
        'CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT
        '
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Location = New System.Drawing.Point(0, 0)
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Name = "CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT"
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Properties.Appearance.Options.UseFont = True
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Properties.Caption = "LEDGER_ACCOUNT_SHOW_ALL_PRODUCT"
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Size = New System.Drawing.Size(355, 22)
        Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.TabIndex = 9
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure)
        Me.Panel24.Controls.Add(Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel24.Location = New System.Drawing.Point(0, 545)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(692, 24)
        Me.Panel24.TabIndex = 96
        '
        'BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure
        '
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Appearance.Options.UseFont = True
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Appearance.Options.UseForeColor = True
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Name = "BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure"
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.TabIndex = 11
        Me.BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Text = "Ok"
        '
        'CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure
        '
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Name = "CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure"
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Properties.Appearance.Options.UseFont = True
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Properties.Caption = "Enable_Gold_Silver_Prefix_Sales_And_Pure"
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Size = New System.Drawing.Size(355, 22)
        Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.TabIndex = 9
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.CMB_CHIT_GIFT_ISSUE_FORMAT)
        Me.Panel23.Controls.Add(Me.BTN_CHIT_GIFT_ISSUE_FORMAT)
        Me.Panel23.Controls.Add(Me.LabelControl15)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 521)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(692, 24)
        Me.Panel23.TabIndex = 95
        '
        'CMB_CHIT_GIFT_ISSUE_FORMAT
        '
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.EditValue = "BY STOCK"
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Location = New System.Drawing.Point(419, 0)
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Name = "CMB_CHIT_GIFT_ISSUE_FORMAT"
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Properties.Items.AddRange(New Object() {"BY STOCK", "BY MANUAL"})
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Size = New System.Drawing.Size(214, 20)
        Me.CMB_CHIT_GIFT_ISSUE_FORMAT.TabIndex = 11
        '
        'BTN_CHIT_GIFT_ISSUE_FORMAT
        '
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Appearance.Options.UseFont = True
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Appearance.Options.UseForeColor = True
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Location = New System.Drawing.Point(633, 0)
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Name = "BTN_CHIT_GIFT_ISSUE_FORMAT"
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Size = New System.Drawing.Size(57, 22)
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.TabIndex = 10
        Me.BTN_CHIT_GIFT_ISSUE_FORMAT.Text = "Ok"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(192, 18)
        Me.LabelControl15.TabIndex = 6
        Me.LabelControl15.Text = "CHIT_GIFT_ISSUE_FORMAT"
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS)
        Me.Panel22.Controls.Add(Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel22.Location = New System.Drawing.Point(0, 497)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(692, 24)
        Me.Panel22.TabIndex = 94
        '
        'BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS
        '
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Appearance.Options.UseFont = True
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Appearance.Options.UseForeColor = True
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Location = New System.Drawing.Point(633, 0)
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Name = "BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS"
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Size = New System.Drawing.Size(57, 22)
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.TabIndex = 11
        Me.BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Text = "Ok"
        '
        'CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS
        '
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Location = New System.Drawing.Point(0, 0)
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Name = "CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS"
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Properties.Appearance.Options.UseFont = True
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Properties.Caption = "NO_NEED_SALES_DISPLAY_STOCK_DETAILS"
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Size = New System.Drawing.Size(355, 22)
        Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.TabIndex = 9
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Panel21)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel20.Location = New System.Drawing.Point(0, 469)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(692, 28)
        Me.Panel20.TabIndex = 93
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.LabelControl11)
        Me.Panel21.Controls.Add(Me.TXT_Pawn_Member_ID_Prefix)
        Me.Panel21.Controls.Add(Me.LabelControl12)
        Me.Panel21.Controls.Add(Me.TXT_Pawn_Startfrom)
        Me.Panel21.Controls.Add(Me.LabelControl13)
        Me.Panel21.Controls.Add(Me.TXT_Pawn_To)
        Me.Panel21.Controls.Add(Me.BTN_Pawn_Member_ID_Prefix)
        Me.Panel21.Controls.Add(Me.LabelControl14)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(692, 24)
        Me.Panel21.TabIndex = 6
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl11.Location = New System.Drawing.Point(221, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(46, 19)
        Me.LabelControl11.TabIndex = 32
        Me.LabelControl11.Text = "Prefix:"
        '
        'TXT_Pawn_Member_ID_Prefix
        '
        Me.TXT_Pawn_Member_ID_Prefix.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Pawn_Member_ID_Prefix.Location = New System.Drawing.Point(267, 0)
        Me.TXT_Pawn_Member_ID_Prefix.Name = "TXT_Pawn_Member_ID_Prefix"
        Me.TXT_Pawn_Member_ID_Prefix.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Pawn_Member_ID_Prefix.Properties.Appearance.Options.UseFont = True
        Me.TXT_Pawn_Member_ID_Prefix.Size = New System.Drawing.Size(79, 26)
        Me.TXT_Pawn_Member_ID_Prefix.TabIndex = 31
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl12.Location = New System.Drawing.Point(346, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(73, 19)
        Me.LabelControl12.TabIndex = 30
        Me.LabelControl12.Text = "Startfrom:"
        '
        'TXT_Pawn_Startfrom
        '
        Me.TXT_Pawn_Startfrom.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Pawn_Startfrom.Location = New System.Drawing.Point(419, 0)
        Me.TXT_Pawn_Startfrom.Name = "TXT_Pawn_Startfrom"
        Me.TXT_Pawn_Startfrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Pawn_Startfrom.Properties.Appearance.Options.UseFont = True
        Me.TXT_Pawn_Startfrom.Size = New System.Drawing.Size(102, 26)
        Me.TXT_Pawn_Startfrom.TabIndex = 29
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl13.Location = New System.Drawing.Point(521, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(19, 19)
        Me.LabelControl13.TabIndex = 28
        Me.LabelControl13.Text = "To"
        '
        'TXT_Pawn_To
        '
        Me.TXT_Pawn_To.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Pawn_To.Location = New System.Drawing.Point(540, 0)
        Me.TXT_Pawn_To.Name = "TXT_Pawn_To"
        Me.TXT_Pawn_To.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Pawn_To.Properties.Appearance.Options.UseFont = True
        Me.TXT_Pawn_To.Size = New System.Drawing.Size(93, 26)
        Me.TXT_Pawn_To.TabIndex = 27
        '
        'BTN_Pawn_Member_ID_Prefix
        '
        Me.BTN_Pawn_Member_ID_Prefix.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Pawn_Member_ID_Prefix.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Pawn_Member_ID_Prefix.Appearance.Options.UseFont = True
        Me.BTN_Pawn_Member_ID_Prefix.Appearance.Options.UseForeColor = True
        Me.BTN_Pawn_Member_ID_Prefix.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Pawn_Member_ID_Prefix.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Pawn_Member_ID_Prefix.Name = "BTN_Pawn_Member_ID_Prefix"
        Me.BTN_Pawn_Member_ID_Prefix.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Pawn_Member_ID_Prefix.TabIndex = 10
        Me.BTN_Pawn_Member_ID_Prefix.Text = "Ok"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl14.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(164, 18)
        Me.LabelControl14.TabIndex = 6
        Me.LabelControl14.Text = "Pawn_Member_ID_Prefix"
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits)
        Me.Panel19.Controls.Add(Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel19.Location = New System.Drawing.Point(0, 445)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(692, 24)
        Me.Panel19.TabIndex = 92
        '
        'BTN_Sales_Chits_Allow_Add_Other_Account_Chits
        '
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Appearance.Options.UseFont = True
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Appearance.Options.UseForeColor = True
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Name = "BTN_Sales_Chits_Allow_Add_Other_Account_Chits"
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.TabIndex = 11
        Me.BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Text = "Ok"
        '
        'CHK_Sales_Chits_Allow_Add_Other_Account_Chits
        '
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Name = "CHK_Sales_Chits_Allow_Add_Other_Account_Chits"
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Properties.Appearance.Options.UseFont = True
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Properties.Caption = "Sales_Chits_Allow_Add_Other_Account_Chits"
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Size = New System.Drawing.Size(355, 22)
        Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.TabIndex = 9
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel17.Location = New System.Drawing.Point(0, 417)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(692, 28)
        Me.Panel17.TabIndex = 91
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.LabelControl8)
        Me.Panel18.Controls.Add(Me.TXT_Chit_Member_ID_Prefix)
        Me.Panel18.Controls.Add(Me.LabelControl9)
        Me.Panel18.Controls.Add(Me.TXT_Chit_Startfrom)
        Me.Panel18.Controls.Add(Me.LabelControl10)
        Me.Panel18.Controls.Add(Me.TXT_Chit_To)
        Me.Panel18.Controls.Add(Me.BTN_Chit_Member_ID_Prefix)
        Me.Panel18.Controls.Add(Me.l1)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(692, 24)
        Me.Panel18.TabIndex = 6
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl8.Location = New System.Drawing.Point(221, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(46, 19)
        Me.LabelControl8.TabIndex = 32
        Me.LabelControl8.Text = "Prefix:"
        '
        'TXT_Chit_Member_ID_Prefix
        '
        Me.TXT_Chit_Member_ID_Prefix.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Chit_Member_ID_Prefix.Location = New System.Drawing.Point(267, 0)
        Me.TXT_Chit_Member_ID_Prefix.Name = "TXT_Chit_Member_ID_Prefix"
        Me.TXT_Chit_Member_ID_Prefix.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Chit_Member_ID_Prefix.Properties.Appearance.Options.UseFont = True
        Me.TXT_Chit_Member_ID_Prefix.Size = New System.Drawing.Size(79, 26)
        Me.TXT_Chit_Member_ID_Prefix.TabIndex = 31
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl9.Location = New System.Drawing.Point(346, 0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(73, 19)
        Me.LabelControl9.TabIndex = 30
        Me.LabelControl9.Text = "Startfrom:"
        '
        'TXT_Chit_Startfrom
        '
        Me.TXT_Chit_Startfrom.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Chit_Startfrom.Location = New System.Drawing.Point(419, 0)
        Me.TXT_Chit_Startfrom.Name = "TXT_Chit_Startfrom"
        Me.TXT_Chit_Startfrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Chit_Startfrom.Properties.Appearance.Options.UseFont = True
        Me.TXT_Chit_Startfrom.Size = New System.Drawing.Size(102, 26)
        Me.TXT_Chit_Startfrom.TabIndex = 29
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl10.Location = New System.Drawing.Point(521, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(19, 19)
        Me.LabelControl10.TabIndex = 28
        Me.LabelControl10.Text = "To"
        '
        'TXT_Chit_To
        '
        Me.TXT_Chit_To.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Chit_To.Location = New System.Drawing.Point(540, 0)
        Me.TXT_Chit_To.Name = "TXT_Chit_To"
        Me.TXT_Chit_To.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Chit_To.Properties.Appearance.Options.UseFont = True
        Me.TXT_Chit_To.Size = New System.Drawing.Size(93, 26)
        Me.TXT_Chit_To.TabIndex = 27
        '
        'BTN_Chit_Member_ID_Prefix
        '
        Me.BTN_Chit_Member_ID_Prefix.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Chit_Member_ID_Prefix.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Chit_Member_ID_Prefix.Appearance.Options.UseFont = True
        Me.BTN_Chit_Member_ID_Prefix.Appearance.Options.UseForeColor = True
        Me.BTN_Chit_Member_ID_Prefix.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Chit_Member_ID_Prefix.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Chit_Member_ID_Prefix.Name = "BTN_Chit_Member_ID_Prefix"
        Me.BTN_Chit_Member_ID_Prefix.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Chit_Member_ID_Prefix.TabIndex = 10
        Me.BTN_Chit_Member_ID_Prefix.Text = "Ok"
        '
        'l1
        '
        Me.l1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.l1.Dock = System.Windows.Forms.DockStyle.Left
        Me.l1.Location = New System.Drawing.Point(0, 0)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(154, 18)
        Me.l1.TabIndex = 6
        Me.l1.Text = "Chit_Member_ID_Prefix"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.BTN_Chit_Receipt_Single_For_A_Month)
        Me.Panel16.Controls.Add(Me.CHK_Chit_Receipt_Single_For_A_Month)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel16.Location = New System.Drawing.Point(0, 393)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(692, 24)
        Me.Panel16.TabIndex = 90
        '
        'BTN_Chit_Receipt_Single_For_A_Month
        '
        Me.BTN_Chit_Receipt_Single_For_A_Month.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Chit_Receipt_Single_For_A_Month.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Chit_Receipt_Single_For_A_Month.Appearance.Options.UseFont = True
        Me.BTN_Chit_Receipt_Single_For_A_Month.Appearance.Options.UseForeColor = True
        Me.BTN_Chit_Receipt_Single_For_A_Month.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Chit_Receipt_Single_For_A_Month.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Chit_Receipt_Single_For_A_Month.Name = "BTN_Chit_Receipt_Single_For_A_Month"
        Me.BTN_Chit_Receipt_Single_For_A_Month.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Chit_Receipt_Single_For_A_Month.TabIndex = 11
        Me.BTN_Chit_Receipt_Single_For_A_Month.Text = "Ok"
        '
        'CHK_Chit_Receipt_Single_For_A_Month
        '
        Me.CHK_Chit_Receipt_Single_For_A_Month.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Chit_Receipt_Single_For_A_Month.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Chit_Receipt_Single_For_A_Month.Name = "CHK_Chit_Receipt_Single_For_A_Month"
        Me.CHK_Chit_Receipt_Single_For_A_Month.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Chit_Receipt_Single_For_A_Month.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_Chit_Receipt_Single_For_A_Month.Properties.Appearance.Options.UseFont = True
        Me.CHK_Chit_Receipt_Single_For_A_Month.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Chit_Receipt_Single_For_A_Month.Properties.Caption = "Chit_Receipt_Single_For_A_Month"
        Me.CHK_Chit_Receipt_Single_For_A_Month.Size = New System.Drawing.Size(355, 22)
        Me.CHK_Chit_Receipt_Single_For_A_Month.TabIndex = 9
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH)
        Me.Panel15.Controls.Add(Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel15.Location = New System.Drawing.Point(0, 369)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(692, 24)
        Me.Panel15.TabIndex = 89
        '
        'BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH
        '
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Appearance.Options.UseFont = True
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Appearance.Options.UseForeColor = True
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Location = New System.Drawing.Point(633, 0)
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Name = "BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH"
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Size = New System.Drawing.Size(57, 22)
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.TabIndex = 11
        Me.BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Text = "Ok"
        '
        'CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH
        '
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Location = New System.Drawing.Point(0, 0)
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Name = "CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH"
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Properties.Appearance.Options.UseFont = True
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Properties.Caption = "JWELLCHIT_RECEIPT_SHOW_ALL_MONTH"
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Size = New System.Drawing.Size(355, 22)
        Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.TabIndex = 9
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.BTN_DAY_USER_BILL_VNO)
        Me.Panel14.Controls.Add(Me.CHK_DAY_USER_BILL_VNO)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel14.Location = New System.Drawing.Point(0, 345)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(692, 24)
        Me.Panel14.TabIndex = 88
        '
        'BTN_DAY_USER_BILL_VNO
        '
        Me.BTN_DAY_USER_BILL_VNO.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_DAY_USER_BILL_VNO.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_DAY_USER_BILL_VNO.Appearance.Options.UseFont = True
        Me.BTN_DAY_USER_BILL_VNO.Appearance.Options.UseForeColor = True
        Me.BTN_DAY_USER_BILL_VNO.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_DAY_USER_BILL_VNO.Location = New System.Drawing.Point(633, 0)
        Me.BTN_DAY_USER_BILL_VNO.Name = "BTN_DAY_USER_BILL_VNO"
        Me.BTN_DAY_USER_BILL_VNO.Size = New System.Drawing.Size(57, 22)
        Me.BTN_DAY_USER_BILL_VNO.TabIndex = 11
        Me.BTN_DAY_USER_BILL_VNO.Text = "Ok"
        '
        'CHK_DAY_USER_BILL_VNO
        '
        Me.CHK_DAY_USER_BILL_VNO.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_DAY_USER_BILL_VNO.Location = New System.Drawing.Point(0, 0)
        Me.CHK_DAY_USER_BILL_VNO.Name = "CHK_DAY_USER_BILL_VNO"
        Me.CHK_DAY_USER_BILL_VNO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_DAY_USER_BILL_VNO.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_DAY_USER_BILL_VNO.Properties.Appearance.Options.UseFont = True
        Me.CHK_DAY_USER_BILL_VNO.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_DAY_USER_BILL_VNO.Properties.Caption = "DAY_USER_BILL_VNO"
        Me.CHK_DAY_USER_BILL_VNO.Size = New System.Drawing.Size(355, 22)
        Me.CHK_DAY_USER_BILL_VNO.TabIndex = 9
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.BTN_Auto_Print_Barcode_Dialog)
        Me.Panel13.Controls.Add(Me.CHK_Auto_Print_Barcode_Dialog)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel13.Location = New System.Drawing.Point(0, 321)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(692, 24)
        Me.Panel13.TabIndex = 87
        '
        'BTN_Auto_Print_Barcode_Dialog
        '
        Me.BTN_Auto_Print_Barcode_Dialog.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Auto_Print_Barcode_Dialog.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Auto_Print_Barcode_Dialog.Appearance.Options.UseFont = True
        Me.BTN_Auto_Print_Barcode_Dialog.Appearance.Options.UseForeColor = True
        Me.BTN_Auto_Print_Barcode_Dialog.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Auto_Print_Barcode_Dialog.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Auto_Print_Barcode_Dialog.Name = "BTN_Auto_Print_Barcode_Dialog"
        Me.BTN_Auto_Print_Barcode_Dialog.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Auto_Print_Barcode_Dialog.TabIndex = 11
        Me.BTN_Auto_Print_Barcode_Dialog.Text = "Ok"
        '
        'CHK_Auto_Print_Barcode_Dialog
        '
        Me.CHK_Auto_Print_Barcode_Dialog.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Auto_Print_Barcode_Dialog.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Auto_Print_Barcode_Dialog.Name = "CHK_Auto_Print_Barcode_Dialog"
        Me.CHK_Auto_Print_Barcode_Dialog.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Auto_Print_Barcode_Dialog.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_Auto_Print_Barcode_Dialog.Properties.Appearance.Options.UseFont = True
        Me.CHK_Auto_Print_Barcode_Dialog.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Auto_Print_Barcode_Dialog.Properties.Caption = "Auto Print Barcode Dialog"
        Me.CHK_Auto_Print_Barcode_Dialog.Size = New System.Drawing.Size(355, 22)
        Me.CHK_Auto_Print_Barcode_Dialog.TabIndex = 9
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER)
        Me.Panel12.Controls.Add(Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel12.Location = New System.Drawing.Point(0, 297)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(692, 24)
        Me.Panel12.TabIndex = 86
        '
        'BTN_LEDGER_ACCOUNT_DATE_VOUCHER
        '
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Appearance.Options.UseFont = True
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Appearance.Options.UseForeColor = True
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Location = New System.Drawing.Point(633, 0)
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Name = "BTN_LEDGER_ACCOUNT_DATE_VOUCHER"
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Size = New System.Drawing.Size(57, 22)
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.TabIndex = 11
        Me.BTN_LEDGER_ACCOUNT_DATE_VOUCHER.Text = "Ok"
        '
        'CHK_LEDGER_ACCOUNT_DATE_VOUCHER
        '
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Location = New System.Drawing.Point(0, 0)
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Name = "CHK_LEDGER_ACCOUNT_DATE_VOUCHER"
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Properties.Appearance.Options.UseFont = True
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Properties.Caption = "LEDGER_ACCOUNT_DATE_VOUCHER"
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Size = New System.Drawing.Size(355, 22)
        Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.TabIndex = 9
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX)
        Me.Panel11.Controls.Add(Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel11.Location = New System.Drawing.Point(0, 273)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(692, 24)
        Me.Panel11.TabIndex = 85
        '
        'BTN_SUB_ITEM_BASIS_TAG_PREFIX
        '
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Appearance.Options.UseFont = True
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Appearance.Options.UseForeColor = True
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Location = New System.Drawing.Point(633, 0)
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Name = "BTN_SUB_ITEM_BASIS_TAG_PREFIX"
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Size = New System.Drawing.Size(57, 22)
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.TabIndex = 11
        Me.BTN_SUB_ITEM_BASIS_TAG_PREFIX.Text = "Ok"
        '
        'CHK_SUB_ITEM_BASIS_TAG_PREFIX
        '
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Location = New System.Drawing.Point(0, 0)
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Name = "CHK_SUB_ITEM_BASIS_TAG_PREFIX"
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Properties.Appearance.Options.UseFont = True
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Properties.Caption = "SUB_ITEM_BASIS_TAG_PREFIX"
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Size = New System.Drawing.Size(355, 22)
        Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.TabIndex = 9
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.LabelControl19)
        Me.Panel10.Controls.Add(Me.txt_purepay_purity)
        Me.Panel10.Controls.Add(Me.LabelControl6)
        Me.Panel10.Controls.Add(Me.TXT_RETAIL_PURITY)
        Me.Panel10.Controls.Add(Me.LabelControl7)
        Me.Panel10.Controls.Add(Me.TXT_WHOLE_SALES_PURITY)
        Me.Panel10.Controls.Add(Me.BTN_FIXED_PURITY_SALES)
        Me.Panel10.Controls.Add(Me.CHK_FIXED_PURITY_SALES)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel10.Location = New System.Drawing.Point(0, 249)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(692, 24)
        Me.Panel10.TabIndex = 84
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl19.Location = New System.Drawing.Point(135, 0)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(94, 18)
        Me.LabelControl19.TabIndex = 21
        Me.LabelControl19.Text = "Purepay Purity"
        '
        'txt_purepay_purity
        '
        Me.txt_purepay_purity.Dock = System.Windows.Forms.DockStyle.Right
        Me.txt_purepay_purity.EditValue = "BY DEFAULT"
        Me.txt_purepay_purity.Location = New System.Drawing.Point(229, 0)
        Me.txt_purepay_purity.Name = "txt_purepay_purity"
        Me.txt_purepay_purity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txt_purepay_purity.Properties.Items.AddRange(New Object() {"BY DEFAULT", "BY ACCOUNT LAST TOUCH OF PURITY"})
        Me.txt_purepay_purity.Size = New System.Drawing.Size(158, 20)
        Me.txt_purepay_purity.TabIndex = 20
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl6.Location = New System.Drawing.Point(387, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(44, 18)
        Me.LabelControl6.TabIndex = 19
        Me.LabelControl6.Text = "Retail :"
        '
        'TXT_RETAIL_PURITY
        '
        Me.TXT_RETAIL_PURITY.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_RETAIL_PURITY.Location = New System.Drawing.Point(431, 0)
        Me.TXT_RETAIL_PURITY.Name = "TXT_RETAIL_PURITY"
        Me.TXT_RETAIL_PURITY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_RETAIL_PURITY.Properties.Appearance.Options.UseFont = True
        Me.TXT_RETAIL_PURITY.Size = New System.Drawing.Size(54, 26)
        Me.TXT_RETAIL_PURITY.TabIndex = 18
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl7.Location = New System.Drawing.Point(485, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl7.TabIndex = 16
        Me.LabelControl7.Text = "Whole Sale:"
        '
        'TXT_WHOLE_SALES_PURITY
        '
        Me.TXT_WHOLE_SALES_PURITY.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_WHOLE_SALES_PURITY.Location = New System.Drawing.Point(561, 0)
        Me.TXT_WHOLE_SALES_PURITY.Name = "TXT_WHOLE_SALES_PURITY"
        Me.TXT_WHOLE_SALES_PURITY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_WHOLE_SALES_PURITY.Properties.Appearance.Options.UseFont = True
        Me.TXT_WHOLE_SALES_PURITY.Size = New System.Drawing.Size(72, 26)
        Me.TXT_WHOLE_SALES_PURITY.TabIndex = 15
        '
        'BTN_FIXED_PURITY_SALES
        '
        Me.BTN_FIXED_PURITY_SALES.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_FIXED_PURITY_SALES.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_FIXED_PURITY_SALES.Appearance.Options.UseFont = True
        Me.BTN_FIXED_PURITY_SALES.Appearance.Options.UseForeColor = True
        Me.BTN_FIXED_PURITY_SALES.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_FIXED_PURITY_SALES.Location = New System.Drawing.Point(633, 0)
        Me.BTN_FIXED_PURITY_SALES.Name = "BTN_FIXED_PURITY_SALES"
        Me.BTN_FIXED_PURITY_SALES.Size = New System.Drawing.Size(57, 22)
        Me.BTN_FIXED_PURITY_SALES.TabIndex = 11
        Me.BTN_FIXED_PURITY_SALES.Text = "Ok"
        '
        'CHK_FIXED_PURITY_SALES
        '
        Me.CHK_FIXED_PURITY_SALES.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_FIXED_PURITY_SALES.Location = New System.Drawing.Point(0, 0)
        Me.CHK_FIXED_PURITY_SALES.Name = "CHK_FIXED_PURITY_SALES"
        Me.CHK_FIXED_PURITY_SALES.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_FIXED_PURITY_SALES.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_FIXED_PURITY_SALES.Properties.Appearance.Options.UseFont = True
        Me.CHK_FIXED_PURITY_SALES.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_FIXED_PURITY_SALES.Properties.Caption = "Fixed Purity"
        Me.CHK_FIXED_PURITY_SALES.Size = New System.Drawing.Size(223, 22)
        Me.CHK_FIXED_PURITY_SALES.TabIndex = 9
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.CMB_Default_Sales)
        Me.Panel9.Controls.Add(Me.BTN_Default_Sales)
        Me.Panel9.Controls.Add(Me.LabelControl5)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 225)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(692, 24)
        Me.Panel9.TabIndex = 83
        '
        'CMB_Default_Sales
        '
        Me.CMB_Default_Sales.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_Default_Sales.EditValue = "SALES"
        Me.CMB_Default_Sales.Location = New System.Drawing.Point(419, 0)
        Me.CMB_Default_Sales.Name = "CMB_Default_Sales"
        Me.CMB_Default_Sales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_Default_Sales.Properties.Items.AddRange(New Object() {"SALES", "WHOLESALES", "ESTIMATE IN SALES"})
        Me.CMB_Default_Sales.Size = New System.Drawing.Size(214, 20)
        Me.CMB_Default_Sales.TabIndex = 11
        '
        'BTN_Default_Sales
        '
        Me.BTN_Default_Sales.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Default_Sales.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Default_Sales.Appearance.Options.UseFont = True
        Me.BTN_Default_Sales.Appearance.Options.UseForeColor = True
        Me.BTN_Default_Sales.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Default_Sales.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Default_Sales.Name = "BTN_Default_Sales"
        Me.BTN_Default_Sales.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Default_Sales.TabIndex = 10
        Me.BTN_Default_Sales.Text = "Ok"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "Default Sales"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.BTN_No_Need_Tag_Scan_In_Ledger_Account)
        Me.Panel8.Controls.Add(Me.CHK_No_Need_Tag_Scan_In_Ledger_Account)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel8.Location = New System.Drawing.Point(0, 201)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(692, 24)
        Me.Panel8.TabIndex = 82
        '
        'BTN_No_Need_Tag_Scan_In_Ledger_Account
        '
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Appearance.Options.UseFont = True
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Appearance.Options.UseForeColor = True
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Location = New System.Drawing.Point(633, 0)
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Name = "BTN_No_Need_Tag_Scan_In_Ledger_Account"
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Size = New System.Drawing.Size(57, 22)
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.TabIndex = 11
        Me.BTN_No_Need_Tag_Scan_In_Ledger_Account.Text = "Ok"
        '
        'CHK_No_Need_Tag_Scan_In_Ledger_Account
        '
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Location = New System.Drawing.Point(0, 0)
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Name = "CHK_No_Need_Tag_Scan_In_Ledger_Account"
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Properties.Appearance.Options.UseFont = True
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Properties.Caption = "No_Need_Tag_Scan_In_Ledger_Account"
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Size = New System.Drawing.Size(355, 22)
        Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.TabIndex = 9
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.CMB_BUSINESSTYPE)
        Me.Panel6.Controls.Add(Me.BTN_BUSINESSTYPE)
        Me.Panel6.Controls.Add(Me.LabelControl4)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 177)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(692, 24)
        Me.Panel6.TabIndex = 81
        '
        'CMB_BUSINESSTYPE
        '
        Me.CMB_BUSINESSTYPE.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_BUSINESSTYPE.EditValue = "RETAIL"
        Me.CMB_BUSINESSTYPE.Location = New System.Drawing.Point(419, 0)
        Me.CMB_BUSINESSTYPE.Name = "CMB_BUSINESSTYPE"
        Me.CMB_BUSINESSTYPE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_BUSINESSTYPE.Properties.Items.AddRange(New Object() {"RETAIL", "WHOLESALE"})
        Me.CMB_BUSINESSTYPE.Size = New System.Drawing.Size(214, 20)
        Me.CMB_BUSINESSTYPE.TabIndex = 11
        '
        'BTN_BUSINESSTYPE
        '
        Me.BTN_BUSINESSTYPE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_BUSINESSTYPE.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_BUSINESSTYPE.Appearance.Options.UseFont = True
        Me.BTN_BUSINESSTYPE.Appearance.Options.UseForeColor = True
        Me.BTN_BUSINESSTYPE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_BUSINESSTYPE.Location = New System.Drawing.Point(633, 0)
        Me.BTN_BUSINESSTYPE.Name = "BTN_BUSINESSTYPE"
        Me.BTN_BUSINESSTYPE.Size = New System.Drawing.Size(57, 22)
        Me.BTN_BUSINESSTYPE.TabIndex = 10
        Me.BTN_BUSINESSTYPE.Text = "Ok"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Business Type"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TXT_EMPLOYEEIDSALES)
        Me.Panel4.Controls.Add(Me.BTN_EMPLOYEEIDSALES)
        Me.Panel4.Controls.Add(Me.CHK_EMPLOYEEIDSALES)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 153)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(692, 24)
        Me.Panel4.TabIndex = 80
        '
        'TXT_EMPLOYEEIDSALES
        '
        Me.TXT_EMPLOYEEIDSALES.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_EMPLOYEEIDSALES.EditValue = "ALL"
        Me.TXT_EMPLOYEEIDSALES.Location = New System.Drawing.Point(419, 0)
        Me.TXT_EMPLOYEEIDSALES.Name = "TXT_EMPLOYEEIDSALES"
        Me.TXT_EMPLOYEEIDSALES.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_EMPLOYEEIDSALES.Properties.Items.AddRange(New Object() {"FIRST LINE ONLY", "ALL"})
        Me.TXT_EMPLOYEEIDSALES.Size = New System.Drawing.Size(214, 20)
        Me.TXT_EMPLOYEEIDSALES.TabIndex = 12
        '
        'BTN_EMPLOYEEIDSALES
        '
        Me.BTN_EMPLOYEEIDSALES.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_EMPLOYEEIDSALES.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_EMPLOYEEIDSALES.Appearance.Options.UseFont = True
        Me.BTN_EMPLOYEEIDSALES.Appearance.Options.UseForeColor = True
        Me.BTN_EMPLOYEEIDSALES.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_EMPLOYEEIDSALES.Location = New System.Drawing.Point(633, 0)
        Me.BTN_EMPLOYEEIDSALES.Name = "BTN_EMPLOYEEIDSALES"
        Me.BTN_EMPLOYEEIDSALES.Size = New System.Drawing.Size(57, 22)
        Me.BTN_EMPLOYEEIDSALES.TabIndex = 11
        Me.BTN_EMPLOYEEIDSALES.Text = "Ok"
        '
        'CHK_EMPLOYEEIDSALES
        '
        Me.CHK_EMPLOYEEIDSALES.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CHK_EMPLOYEEIDSALES.Location = New System.Drawing.Point(0, 0)
        Me.CHK_EMPLOYEEIDSALES.Name = "CHK_EMPLOYEEIDSALES"
        Me.CHK_EMPLOYEEIDSALES.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_EMPLOYEEIDSALES.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_EMPLOYEEIDSALES.Properties.Appearance.Options.UseFont = True
        Me.CHK_EMPLOYEEIDSALES.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_EMPLOYEEIDSALES.Properties.Caption = "Employee ID Wise Sales"
        Me.CHK_EMPLOYEEIDSALES.Size = New System.Drawing.Size(690, 22)
        Me.CHK_EMPLOYEEIDSALES.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LabelControl1)
        Me.Panel3.Controls.Add(Me.TXT_Prefix)
        Me.Panel3.Controls.Add(Me.LabelControl2)
        Me.Panel3.Controls.Add(Me.TXT_Startfrom)
        Me.Panel3.Controls.Add(Me.LabelControl3)
        Me.Panel3.Controls.Add(Me.TXT_ENDWITH)
        Me.Panel3.Controls.Add(Me.BTN_Barcode_Number_System)
        Me.Panel3.Controls.Add(Me.CHK_Barcode_Number_System)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel3.Location = New System.Drawing.Point(0, 131)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(692, 22)
        Me.Panel3.TabIndex = 79
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl1.Location = New System.Drawing.Point(221, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 19)
        Me.LabelControl1.TabIndex = 26
        Me.LabelControl1.Text = "Prefix:"
        '
        'TXT_Prefix
        '
        Me.TXT_Prefix.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Prefix.Location = New System.Drawing.Point(267, 0)
        Me.TXT_Prefix.Name = "TXT_Prefix"
        Me.TXT_Prefix.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Prefix.Properties.Appearance.Options.UseFont = True
        Me.TXT_Prefix.Size = New System.Drawing.Size(79, 26)
        Me.TXT_Prefix.TabIndex = 25
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl2.Location = New System.Drawing.Point(346, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 19)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Startfrom:"
        '
        'TXT_Startfrom
        '
        Me.TXT_Startfrom.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_Startfrom.Location = New System.Drawing.Point(419, 0)
        Me.TXT_Startfrom.Name = "TXT_Startfrom"
        Me.TXT_Startfrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_Startfrom.Properties.Appearance.Options.UseFont = True
        Me.TXT_Startfrom.Size = New System.Drawing.Size(102, 26)
        Me.TXT_Startfrom.TabIndex = 23
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl3.Location = New System.Drawing.Point(521, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(19, 19)
        Me.LabelControl3.TabIndex = 22
        Me.LabelControl3.Text = "To"
        '
        'TXT_ENDWITH
        '
        Me.TXT_ENDWITH.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_ENDWITH.Location = New System.Drawing.Point(540, 0)
        Me.TXT_ENDWITH.Name = "TXT_ENDWITH"
        Me.TXT_ENDWITH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_ENDWITH.Properties.Appearance.Options.UseFont = True
        Me.TXT_ENDWITH.Size = New System.Drawing.Size(93, 26)
        Me.TXT_ENDWITH.TabIndex = 21
        '
        'BTN_Barcode_Number_System
        '
        Me.BTN_Barcode_Number_System.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Barcode_Number_System.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Barcode_Number_System.Appearance.Options.UseFont = True
        Me.BTN_Barcode_Number_System.Appearance.Options.UseForeColor = True
        Me.BTN_Barcode_Number_System.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Barcode_Number_System.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Barcode_Number_System.Name = "BTN_Barcode_Number_System"
        Me.BTN_Barcode_Number_System.Size = New System.Drawing.Size(57, 20)
        Me.BTN_Barcode_Number_System.TabIndex = 11
        Me.BTN_Barcode_Number_System.Text = "Ok"
        '
        'CHK_Barcode_Number_System
        '
        Me.CHK_Barcode_Number_System.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Barcode_Number_System.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Barcode_Number_System.Name = "CHK_Barcode_Number_System"
        Me.CHK_Barcode_Number_System.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Barcode_Number_System.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_Barcode_Number_System.Properties.Appearance.Options.UseFont = True
        Me.CHK_Barcode_Number_System.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Barcode_Number_System.Properties.Caption = "Barcode_Number_System"
        Me.CHK_Barcode_Number_System.Size = New System.Drawing.Size(190, 20)
        Me.CHK_Barcode_Number_System.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BTN_Hallmark_Charges)
        Me.Panel1.Controls.Add(Me.CHK_Hallmark_Charges)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 107)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(692, 24)
        Me.Panel1.TabIndex = 78
        '
        'BTN_Hallmark_Charges
        '
        Me.BTN_Hallmark_Charges.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Hallmark_Charges.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Hallmark_Charges.Appearance.Options.UseFont = True
        Me.BTN_Hallmark_Charges.Appearance.Options.UseForeColor = True
        Me.BTN_Hallmark_Charges.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Hallmark_Charges.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Hallmark_Charges.Name = "BTN_Hallmark_Charges"
        Me.BTN_Hallmark_Charges.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Hallmark_Charges.TabIndex = 11
        Me.BTN_Hallmark_Charges.Text = "Ok"
        '
        'CHK_Hallmark_Charges
        '
        Me.CHK_Hallmark_Charges.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Hallmark_Charges.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Hallmark_Charges.Name = "CHK_Hallmark_Charges"
        Me.CHK_Hallmark_Charges.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Hallmark_Charges.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_Hallmark_Charges.Properties.Appearance.Options.UseFont = True
        Me.CHK_Hallmark_Charges.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Hallmark_Charges.Properties.Caption = "Hallmark_Charges"
        Me.CHK_Hallmark_Charges.Size = New System.Drawing.Size(355, 22)
        Me.CHK_Hallmark_Charges.TabIndex = 9
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.BTN_Companywise)
        Me.Panel49.Controls.Add(Me.CHK_Companywise)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel49.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel49.Location = New System.Drawing.Point(0, 83)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(692, 24)
        Me.Panel49.TabIndex = 77
        '
        'BTN_Companywise
        '
        Me.BTN_Companywise.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_Companywise.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_Companywise.Appearance.Options.UseFont = True
        Me.BTN_Companywise.Appearance.Options.UseForeColor = True
        Me.BTN_Companywise.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Companywise.Location = New System.Drawing.Point(633, 0)
        Me.BTN_Companywise.Name = "BTN_Companywise"
        Me.BTN_Companywise.Size = New System.Drawing.Size(57, 22)
        Me.BTN_Companywise.TabIndex = 11
        Me.BTN_Companywise.Text = "Ok"
        '
        'CHK_Companywise
        '
        Me.CHK_Companywise.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Companywise.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Companywise.Name = "CHK_Companywise"
        Me.CHK_Companywise.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Companywise.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_Companywise.Properties.Appearance.Options.UseFont = True
        Me.CHK_Companywise.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_Companywise.Properties.Caption = "Companywise"
        Me.CHK_Companywise.Size = New System.Drawing.Size(355, 22)
        Me.CHK_Companywise.TabIndex = 9
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel31.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel31.Location = New System.Drawing.Point(0, 56)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(692, 27)
        Me.Panel31.TabIndex = 76
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.BTN_SMS)
        Me.Panel32.Controls.Add(Me.CHK_SMS)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(692, 24)
        Me.Panel32.TabIndex = 6
        '
        'BTN_SMS
        '
        Me.BTN_SMS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_SMS.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_SMS.Appearance.Options.UseFont = True
        Me.BTN_SMS.Appearance.Options.UseForeColor = True
        Me.BTN_SMS.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_SMS.Location = New System.Drawing.Point(633, 0)
        Me.BTN_SMS.Name = "BTN_SMS"
        Me.BTN_SMS.Size = New System.Drawing.Size(57, 22)
        Me.BTN_SMS.TabIndex = 11
        Me.BTN_SMS.Text = "Ok"
        '
        'CHK_SMS
        '
        Me.CHK_SMS.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_SMS.Location = New System.Drawing.Point(0, 0)
        Me.CHK_SMS.Name = "CHK_SMS"
        Me.CHK_SMS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_SMS.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_SMS.Properties.Appearance.Options.UseFont = True
        Me.CHK_SMS.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_SMS.Properties.Caption = "SMS"
        Me.CHK_SMS.Size = New System.Drawing.Size(355, 22)
        Me.CHK_SMS.TabIndex = 9
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel2.Location = New System.Drawing.Point(0, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(692, 28)
        Me.Panel2.TabIndex = 75
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.TXT_GRID_ROW_HEIGHT)
        Me.Panel7.Controls.Add(Me.BTN_GRID_ROW_HEIGHT)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(692, 24)
        Me.Panel7.TabIndex = 6
        '
        'TXT_GRID_ROW_HEIGHT
        '
        Me.TXT_GRID_ROW_HEIGHT.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_GRID_ROW_HEIGHT.Location = New System.Drawing.Point(458, 0)
        Me.TXT_GRID_ROW_HEIGHT.Name = "TXT_GRID_ROW_HEIGHT"
        Me.TXT_GRID_ROW_HEIGHT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_GRID_ROW_HEIGHT.Properties.Appearance.Options.UseFont = True
        Me.TXT_GRID_ROW_HEIGHT.Size = New System.Drawing.Size(175, 26)
        Me.TXT_GRID_ROW_HEIGHT.TabIndex = 11
        '
        'BTN_GRID_ROW_HEIGHT
        '
        Me.BTN_GRID_ROW_HEIGHT.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_GRID_ROW_HEIGHT.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_GRID_ROW_HEIGHT.Appearance.Options.UseFont = True
        Me.BTN_GRID_ROW_HEIGHT.Appearance.Options.UseForeColor = True
        Me.BTN_GRID_ROW_HEIGHT.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_GRID_ROW_HEIGHT.Location = New System.Drawing.Point(633, 0)
        Me.BTN_GRID_ROW_HEIGHT.Name = "BTN_GRID_ROW_HEIGHT"
        Me.BTN_GRID_ROW_HEIGHT.Size = New System.Drawing.Size(57, 22)
        Me.BTN_GRID_ROW_HEIGHT.TabIndex = 10
        Me.BTN_GRID_ROW_HEIGHT.Text = "Ok"
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Grid_Row_Height"
        '
        'G_PNL2
        '
        Me.G_PNL2.Controls.Add(Me.Panel5)
        Me.G_PNL2.Dock = System.Windows.Forms.DockStyle.Top
        Me.G_PNL2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.G_PNL2.Location = New System.Drawing.Point(0, 0)
        Me.G_PNL2.Name = "G_PNL2"
        Me.G_PNL2.Size = New System.Drawing.Size(692, 28)
        Me.G_PNL2.TabIndex = 74
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.TXT_TOPSEARCH)
        Me.Panel5.Controls.Add(Me.BTN_TOPSEARCH)
        Me.Panel5.Controls.Add(Me.PNL2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(692, 24)
        Me.Panel5.TabIndex = 6
        '
        'TXT_TOPSEARCH
        '
        Me.TXT_TOPSEARCH.Dock = System.Windows.Forms.DockStyle.Right
        Me.TXT_TOPSEARCH.Location = New System.Drawing.Point(458, 0)
        Me.TXT_TOPSEARCH.Name = "TXT_TOPSEARCH"
        Me.TXT_TOPSEARCH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TXT_TOPSEARCH.Properties.Appearance.Options.UseFont = True
        Me.TXT_TOPSEARCH.Size = New System.Drawing.Size(175, 26)
        Me.TXT_TOPSEARCH.TabIndex = 11
        '
        'BTN_TOPSEARCH
        '
        Me.BTN_TOPSEARCH.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_TOPSEARCH.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_TOPSEARCH.Appearance.Options.UseFont = True
        Me.BTN_TOPSEARCH.Appearance.Options.UseForeColor = True
        Me.BTN_TOPSEARCH.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_TOPSEARCH.Location = New System.Drawing.Point(633, 0)
        Me.BTN_TOPSEARCH.Name = "BTN_TOPSEARCH"
        Me.BTN_TOPSEARCH.Size = New System.Drawing.Size(57, 22)
        Me.BTN_TOPSEARCH.TabIndex = 10
        Me.BTN_TOPSEARCH.Text = "Ok"
        '
        'PNL2
        '
        Me.PNL2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PNL2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PNL2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PNL2.Location = New System.Drawing.Point(0, 0)
        Me.PNL2.Name = "PNL2"
        Me.PNL2.Size = New System.Drawing.Size(75, 18)
        Me.PNL2.TabIndex = 6
        Me.PNL2.Text = "Top Search"
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "OPTION 2"
        Me.TabNavigationPage2.Controls.Add(Me.Panel36)
        Me.TabNavigationPage2.Controls.Add(Me.Panel35)
        Me.TabNavigationPage2.Controls.Add(Me.Panel34)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(692, 704)
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.CMB_EDIT_SALES_INVOICE_2)
        Me.Panel36.Controls.Add(Me.CMB_EDIT_SALES_INVOICE)
        Me.Panel36.Controls.Add(Me.BTN_EDIT_SALES_INVOICE)
        Me.Panel36.Controls.Add(Me.CHK_EDIT_SALES_INVOICE)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel36.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel36.Location = New System.Drawing.Point(0, 48)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(692, 24)
        Me.Panel36.TabIndex = 86
        '
        'CMB_EDIT_SALES_INVOICE_2
        '
        Me.CMB_EDIT_SALES_INVOICE_2.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_EDIT_SALES_INVOICE_2.EditValue = "SALES+ACCOUNTSENTRY+CHIT+CHITRECEIPT+CHITPAYMENT+PAWNBROKER+SALESORDER"
        Me.CMB_EDIT_SALES_INVOICE_2.Location = New System.Drawing.Point(177, 0)
        Me.CMB_EDIT_SALES_INVOICE_2.Name = "CMB_EDIT_SALES_INVOICE_2"
        Me.CMB_EDIT_SALES_INVOICE_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_EDIT_SALES_INVOICE_2.Properties.Items.AddRange(New Object() {"SALES+ACCOUNTSENTRY+CHIT+CHITRECEIPT+CHITPAYMENT+PAWNBROKER+SALESORDER"})
        Me.CMB_EDIT_SALES_INVOICE_2.Size = New System.Drawing.Size(242, 20)
        Me.CMB_EDIT_SALES_INVOICE_2.TabIndex = 14
        '
        'CMB_EDIT_SALES_INVOICE
        '
        Me.CMB_EDIT_SALES_INVOICE.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_EDIT_SALES_INVOICE.EditValue = "EDIT WITH ADMIN PASSWORD"
        Me.CMB_EDIT_SALES_INVOICE.Location = New System.Drawing.Point(419, 0)
        Me.CMB_EDIT_SALES_INVOICE.Name = "CMB_EDIT_SALES_INVOICE"
        Me.CMB_EDIT_SALES_INVOICE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_EDIT_SALES_INVOICE.Properties.Items.AddRange(New Object() {"EDIT WITH ADMIN PASSWORD", "EDIT WITH OTP PASSWORD", "EDIT WITH NO PASSWORD"})
        Me.CMB_EDIT_SALES_INVOICE.Size = New System.Drawing.Size(214, 20)
        Me.CMB_EDIT_SALES_INVOICE.TabIndex = 13
        '
        'BTN_EDIT_SALES_INVOICE
        '
        Me.BTN_EDIT_SALES_INVOICE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_EDIT_SALES_INVOICE.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_EDIT_SALES_INVOICE.Appearance.Options.UseFont = True
        Me.BTN_EDIT_SALES_INVOICE.Appearance.Options.UseForeColor = True
        Me.BTN_EDIT_SALES_INVOICE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_EDIT_SALES_INVOICE.Location = New System.Drawing.Point(633, 0)
        Me.BTN_EDIT_SALES_INVOICE.Name = "BTN_EDIT_SALES_INVOICE"
        Me.BTN_EDIT_SALES_INVOICE.Size = New System.Drawing.Size(57, 22)
        Me.BTN_EDIT_SALES_INVOICE.TabIndex = 11
        Me.BTN_EDIT_SALES_INVOICE.Text = "Ok"
        '
        'CHK_EDIT_SALES_INVOICE
        '
        Me.CHK_EDIT_SALES_INVOICE.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_EDIT_SALES_INVOICE.Location = New System.Drawing.Point(0, 0)
        Me.CHK_EDIT_SALES_INVOICE.Name = "CHK_EDIT_SALES_INVOICE"
        Me.CHK_EDIT_SALES_INVOICE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_EDIT_SALES_INVOICE.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_EDIT_SALES_INVOICE.Properties.Appearance.Options.UseFont = True
        Me.CHK_EDIT_SALES_INVOICE.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_EDIT_SALES_INVOICE.Properties.Caption = "EDIT_SALES_INVOICE"
        Me.CHK_EDIT_SALES_INVOICE.Size = New System.Drawing.Size(223, 22)
        Me.CHK_EDIT_SALES_INVOICE.TabIndex = 9
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.LabelControl21)
        Me.Panel35.Controls.Add(Me.Txt_Substring_Limit)
        Me.Panel35.Controls.Add(Me.BTN_VEGITABLEREAD)
        Me.Panel35.Controls.Add(Me.CHK_VEGITABLEREAD)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel35.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Panel35.Location = New System.Drawing.Point(0, 24)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(692, 24)
        Me.Panel35.TabIndex = 85
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl21.Location = New System.Drawing.Point(463, 0)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl21.TabIndex = 21
        Me.LabelControl21.Text = "Substr Limit"
        '
        'Txt_Substring_Limit
        '
        Me.Txt_Substring_Limit.Dock = System.Windows.Forms.DockStyle.Right
        Me.Txt_Substring_Limit.Location = New System.Drawing.Point(538, 0)
        Me.Txt_Substring_Limit.Name = "Txt_Substring_Limit"
        Me.Txt_Substring_Limit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Txt_Substring_Limit.Properties.Appearance.Options.UseFont = True
        Me.Txt_Substring_Limit.Size = New System.Drawing.Size(95, 26)
        Me.Txt_Substring_Limit.TabIndex = 20
        '
        'BTN_VEGITABLEREAD
        '
        Me.BTN_VEGITABLEREAD.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_VEGITABLEREAD.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_VEGITABLEREAD.Appearance.Options.UseFont = True
        Me.BTN_VEGITABLEREAD.Appearance.Options.UseForeColor = True
        Me.BTN_VEGITABLEREAD.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_VEGITABLEREAD.Location = New System.Drawing.Point(633, 0)
        Me.BTN_VEGITABLEREAD.Name = "BTN_VEGITABLEREAD"
        Me.BTN_VEGITABLEREAD.Size = New System.Drawing.Size(57, 22)
        Me.BTN_VEGITABLEREAD.TabIndex = 11
        Me.BTN_VEGITABLEREAD.Text = "Ok"
        '
        'CHK_VEGITABLEREAD
        '
        Me.CHK_VEGITABLEREAD.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_VEGITABLEREAD.Location = New System.Drawing.Point(0, 0)
        Me.CHK_VEGITABLEREAD.Name = "CHK_VEGITABLEREAD"
        Me.CHK_VEGITABLEREAD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_VEGITABLEREAD.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CHK_VEGITABLEREAD.Properties.Appearance.Options.UseFont = True
        Me.CHK_VEGITABLEREAD.Properties.Appearance.Options.UseForeColor = True
        Me.CHK_VEGITABLEREAD.Properties.Caption = "VEGITABLEREAD"
        Me.CHK_VEGITABLEREAD.Size = New System.Drawing.Size(223, 22)
        Me.CHK_VEGITABLEREAD.TabIndex = 9
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.LabelControl18)
        Me.Panel34.Controls.Add(Me.CMB_STOCK_ANALYSIS_REPORT)
        Me.Panel34.Controls.Add(Me.BTN_STOCK_ANALYSIS_REPORT)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(692, 24)
        Me.Panel34.TabIndex = 81
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(119, 18)
        Me.LabelControl18.TabIndex = 13
        Me.LabelControl18.Text = "STOCK ANALYSIS"
        '
        'CMB_STOCK_ANALYSIS_REPORT
        '
        Me.CMB_STOCK_ANALYSIS_REPORT.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMB_STOCK_ANALYSIS_REPORT.EditValue = "frmStockAnalysis_III"
        Me.CMB_STOCK_ANALYSIS_REPORT.Location = New System.Drawing.Point(419, 0)
        Me.CMB_STOCK_ANALYSIS_REPORT.Name = "CMB_STOCK_ANALYSIS_REPORT"
        Me.CMB_STOCK_ANALYSIS_REPORT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_STOCK_ANALYSIS_REPORT.Properties.Items.AddRange(New Object() {"frmStockAnalysis_III", "frmStockAnalysis_V"})
        Me.CMB_STOCK_ANALYSIS_REPORT.Size = New System.Drawing.Size(214, 20)
        Me.CMB_STOCK_ANALYSIS_REPORT.TabIndex = 12
        '
        'BTN_STOCK_ANALYSIS_REPORT
        '
        Me.BTN_STOCK_ANALYSIS_REPORT.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_STOCK_ANALYSIS_REPORT.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.BTN_STOCK_ANALYSIS_REPORT.Appearance.Options.UseFont = True
        Me.BTN_STOCK_ANALYSIS_REPORT.Appearance.Options.UseForeColor = True
        Me.BTN_STOCK_ANALYSIS_REPORT.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_STOCK_ANALYSIS_REPORT.Location = New System.Drawing.Point(633, 0)
        Me.BTN_STOCK_ANALYSIS_REPORT.Name = "BTN_STOCK_ANALYSIS_REPORT"
        Me.BTN_STOCK_ANALYSIS_REPORT.Size = New System.Drawing.Size(57, 22)
        Me.BTN_STOCK_ANALYSIS_REPORT.TabIndex = 11
        Me.BTN_STOCK_ANALYSIS_REPORT.Text = "Ok"
        '
        'frmGENERALOPTION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 749)
        Me.Controls.Add(Me.TabPane1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGENERALOPTION"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.TextBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        CType(Me.CHK_NEGATIVE_WASTAGES_ALLOW_SALES.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        CType(Me.CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        CType(Me.CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        CType(Me.CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.CMB_CHIT_GIFT_ISSUE_FORMAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        CType(Me.CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.TXT_Pawn_Member_ID_Prefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_Pawn_Startfrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_Pawn_To.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        CType(Me.CHK_Sales_Chits_Allow_Add_Other_Account_Chits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.TXT_Chit_Member_ID_Prefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_Chit_Startfrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_Chit_To.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        CType(Me.CHK_Chit_Receipt_Single_For_A_Month.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        CType(Me.CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.CHK_DAY_USER_BILL_VNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        CType(Me.CHK_Auto_Print_Barcode_Dialog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        CType(Me.CHK_LEDGER_ACCOUNT_DATE_VOUCHER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.CHK_SUB_ITEM_BASIS_TAG_PREFIX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.txt_purepay_purity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_RETAIL_PURITY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_WHOLE_SALES_PURITY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHK_FIXED_PURITY_SALES.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.CMB_Default_Sales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.CHK_No_Need_Tag_Scan_In_Ledger_Account.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.CMB_BUSINESSTYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.TXT_EMPLOYEEIDSALES.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHK_EMPLOYEEIDSALES.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TXT_Prefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_Startfrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_ENDWITH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHK_Barcode_Number_System.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.CHK_Hallmark_Charges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel49.ResumeLayout(False)
        CType(Me.CHK_Companywise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        CType(Me.CHK_SMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.TXT_GRID_ROW_HEIGHT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G_PNL2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.TXT_TOPSEARCH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        CType(Me.CMB_EDIT_SALES_INVOICE_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMB_EDIT_SALES_INVOICE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHK_EDIT_SALES_INVOICE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        CType(Me.Txt_Substring_Limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHK_VEGITABLEREAD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.CMB_STOCK_ANALYSIS_REPORT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
