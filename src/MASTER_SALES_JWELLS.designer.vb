Partial Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MASTER_SALES_JWELLS))
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNSaveTemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNFill = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterPanel = New System.Windows.Forms.Panel()
        Me.Gpanel = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PGrid = New SelnoNix.MyDataGridView()
        Me.CID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Product = New SelnoNix.NoEnterColumn()
        Me.BatchNO = New SelnoNix.NoEnterColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit = New SelnoNix.NoEnterColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRICELIST = New SelnoNix.NoEnterColumn()
        Me.PurchaseRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOCATION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BALANCEQTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRPRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WastagesRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wastages = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MakingCharge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weightscale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gross = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAX = New SelnoNix.NoEnterColumn()
        Me.TAXAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Taxable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Salesman = New SelnoNix.NoEnterColumn()
        Me.BColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BStyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPattern = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remarks1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HPanel = New System.Windows.Forms.Panel()
        Me.TBatchNo = New System.Windows.Forms.TextBox()
        Me.TLQty = New System.Windows.Forms.Label()
        Me.TQuantity = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.O_DGV = New SelnoNix.MyDGVSearch()
        Me.OProduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OWaste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OPurity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORound = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TopPanel = New DevExpress.XtraEditors.PanelControl()
        Me.ErrorLable = New DevExpress.XtraEditors.LabelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSearch = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Refresh = New DevExpress.XtraEditors.LabelControl()
        Me.BTNCancel = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNew = New DevExpress.XtraEditors.LabelControl()
        Me.RPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LCInvoicevalue = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LBalance = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LRefund = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TCashreceipt = New System.Windows.Forms.TextBox()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.LBronze = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.LPlatinum = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.LDiamond = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.LSilver = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.LGold = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TPricelist = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LCard = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LVoucher = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.LInvoicevalue = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.LInvoiceamount = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.LOldGold = New System.Windows.Forms.Label()
        Me.LOldgold_Netcharge = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ChitLBL = New System.Windows.Forms.Label()
        Me.LChit_Netcharges = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.LDiscount_II = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LNetamount = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.LTax = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.LTaxable = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.LQty = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Type = New System.Windows.Forms.Label()
        Me.Salestype = New System.Windows.Forms.Label()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Local_UserID = New System.Windows.Forms.Label()
        Me.BTN_Local_CompanyID = New System.Windows.Forms.Label()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.TInvoice = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TDate = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LAcccountinformation = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.TAccount = New System.Windows.Forms.Label()
        Me.LAccount = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.CenterPanel.SuspendLayout()
        Me.Gpanel.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HPanel.SuspendLayout()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        CType(Me.O_DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopPanel.SuspendLayout()
        CType(Me.RPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RPanel.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.P5.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.P2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNSaveTemplate, Me.BTNFill, Me.GridAdjustToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(131, 70)
        '
        'BTNSaveTemplate
        '
        Me.BTNSaveTemplate.Name = "BTNSaveTemplate"
        Me.BTNSaveTemplate.Size = New System.Drawing.Size(130, 22)
        Me.BTNSaveTemplate.Text = "Template"
        '
        'BTNFill
        '
        Me.BTNFill.Name = "BTNFill"
        Me.BTNFill.Size = New System.Drawing.Size(130, 22)
        Me.BTNFill.Text = "Fill"
        '
        'GridAdjustToolStripMenuItem
        '
        Me.GridAdjustToolStripMenuItem.Name = "GridAdjustToolStripMenuItem"
        Me.GridAdjustToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.GridAdjustToolStripMenuItem.Text = "GridAdjust"
        '
        'CenterPanel
        '
        Me.CenterPanel.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CenterPanel.AutoSize = True
        Me.CenterPanel.BackColor = System.Drawing.Color.Transparent
        Me.CenterPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CenterPanel.Controls.Add(Me.Gpanel)
        Me.CenterPanel.Controls.Add(Me.TopPanel)
        Me.CenterPanel.Controls.Add(Me.RPanel)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CenterPanel.Location = New System.Drawing.Point(0, 0)
        Me.CenterPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(1194, 691)
        Me.CenterPanel.TabIndex = 5
        '
        'Gpanel
        '
        Me.Gpanel.Controls.Add(Me.PanelControl1)
        Me.Gpanel.Controls.Add(Me.TabPane1)
        Me.Gpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gpanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gpanel.Location = New System.Drawing.Point(0, 0)
        Me.Gpanel.Name = "Gpanel"
        Me.Gpanel.Padding = New System.Windows.Forms.Padding(20)
        Me.Gpanel.Size = New System.Drawing.Size(959, 658)
        Me.Gpanel.TabIndex = 150
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelControl1.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.Appearance.Options.UseFont = True
        Me.PanelControl1.Appearance.Options.UseForeColor = True
        Me.PanelControl1.Controls.Add(Me.PGrid)
        Me.PanelControl1.Controls.Add(Me.HPanel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(20, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(919, 378)
        Me.PanelControl1.TabIndex = 136
        '
        'PGrid
        '
        Me.PGrid.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PGrid.AllowUserToAddRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.LightYellow
        Me.PGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.PGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PGrid.ColumnHeadersHeight = 33
        Me.PGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CID, Me.PID, Me.Company, Me.Barcode, Me.Product, Me.BatchNO, Me.Description, Me.Unit, Me.Quantity, Me.PRICELIST, Me.PurchaseRate, Me.ProductType, Me.LOCATION, Me.BALANCEQTY, Me.CODE, Me.SalesRate, Me.MRPRate, Me.DiscountRate, Me.DiscountAmount, Me.Weight, Me.WastagesRate, Me.Wastages, Me.MakingCharge, Me.Weightscale, Me.Gross, Me.TAX, Me.TAXAmount, Me.Taxable, Me.NetAmount, Me.BSize, Me.Salesman, Me.BColor, Me.BStyle, Me.BPattern, Me.Remarks1})
        Me.PGrid.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PGrid.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.PGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.PGrid.Location = New System.Drawing.Point(2, 35)
        Me.PGrid.Name = "PGrid"
        Me.PGrid.ReadOnly = True
        Me.PGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.PGrid.RowHeadersWidth = 50
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.PGrid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.PGrid.RowTemplate.Height = 40
        Me.PGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PGrid.Size = New System.Drawing.Size(915, 341)
        Me.PGrid.TabIndex = 134
        '
        'CID
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.CID.DefaultCellStyle = DataGridViewCellStyle5
        Me.CID.HeaderText = "CID"
        Me.CID.Name = "CID"
        Me.CID.ReadOnly = True
        Me.CID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CID.Visible = False
        '
        'PID
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.PID.DefaultCellStyle = DataGridViewCellStyle6
        Me.PID.HeaderText = "PID"
        Me.PID.Name = "PID"
        Me.PID.ReadOnly = True
        Me.PID.Visible = False
        '
        'Company
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.Company.DefaultCellStyle = DataGridViewCellStyle7
        Me.Company.HeaderText = "COMPANY"
        Me.Company.Name = "Company"
        Me.Company.ReadOnly = True
        Me.Company.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Barcode
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.Barcode.DefaultCellStyle = DataGridViewCellStyle8
        Me.Barcode.HeaderText = "BARCODE"
        Me.Barcode.Name = "Barcode"
        Me.Barcode.ReadOnly = True
        '
        'Product
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.Product.DefaultCellStyle = DataGridViewCellStyle9
        Me.Product.HeaderText = "PRODUCT"
        Me.Product.Name = "Product"
        Me.Product.ReadOnly = True
        '
        'BatchNO
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.BatchNO.DefaultCellStyle = DataGridViewCellStyle10
        Me.BatchNO.HeaderText = "BATCH"
        Me.BatchNO.Name = "BatchNO"
        Me.BatchNO.ReadOnly = True
        Me.BatchNO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'Unit
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle11
        Me.Unit.HeaderText = "UNIT"
        Me.Unit.Name = "Unit"
        Me.Unit.ReadOnly = True
        Me.Unit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "1"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle12
        Me.Quantity.HeaderText = "QTY"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.ReadOnly = True
        Me.Quantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRICELIST
        '
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.PRICELIST.DefaultCellStyle = DataGridViewCellStyle13
        Me.PRICELIST.HeaderText = "PRICELIST"
        Me.PRICELIST.Name = "PRICELIST"
        Me.PRICELIST.ReadOnly = True
        Me.PRICELIST.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRICELIST.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PurchaseRate
        '
        Me.PurchaseRate.DataPropertyName = "1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.PurchaseRate.DefaultCellStyle = DataGridViewCellStyle14
        Me.PurchaseRate.HeaderText = "PurchaseRate"
        Me.PurchaseRate.Name = "PurchaseRate"
        Me.PurchaseRate.ReadOnly = True
        Me.PurchaseRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PurchaseRate.Visible = False
        '
        'ProductType
        '
        Me.ProductType.HeaderText = "ProductType"
        Me.ProductType.Name = "ProductType"
        Me.ProductType.ReadOnly = True
        '
        'LOCATION
        '
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.LOCATION.DefaultCellStyle = DataGridViewCellStyle15
        Me.LOCATION.HeaderText = "LOCATION"
        Me.LOCATION.Name = "LOCATION"
        Me.LOCATION.ReadOnly = True
        '
        'BALANCEQTY
        '
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.BALANCEQTY.DefaultCellStyle = DataGridViewCellStyle16
        Me.BALANCEQTY.HeaderText = "BALANCE"
        Me.BALANCEQTY.Name = "BALANCEQTY"
        Me.BALANCEQTY.ReadOnly = True
        '
        'CODE
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.CODE.DefaultCellStyle = DataGridViewCellStyle17
        Me.CODE.HeaderText = "CODE"
        Me.CODE.Name = "CODE"
        Me.CODE.ReadOnly = True
        Me.CODE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SalesRate
        '
        Me.SalesRate.DataPropertyName = "1"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.SalesRate.DefaultCellStyle = DataGridViewCellStyle18
        Me.SalesRate.HeaderText = "RATE"
        Me.SalesRate.Name = "SalesRate"
        Me.SalesRate.ReadOnly = True
        Me.SalesRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MRPRate
        '
        Me.MRPRate.DataPropertyName = "1"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        Me.MRPRate.DefaultCellStyle = DataGridViewCellStyle19
        Me.MRPRate.HeaderText = "MRP"
        Me.MRPRate.Name = "MRPRate"
        Me.MRPRate.ReadOnly = True
        Me.MRPRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountRate
        '
        Me.DiscountRate.DataPropertyName = "0"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.DiscountRate.DefaultCellStyle = DataGridViewCellStyle20
        Me.DiscountRate.HeaderText = "DISC%"
        Me.DiscountRate.Name = "DiscountRate"
        Me.DiscountRate.ReadOnly = True
        Me.DiscountRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountAmount
        '
        Me.DiscountAmount.DataPropertyName = "0"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.DiscountAmount.DefaultCellStyle = DataGridViewCellStyle21
        Me.DiscountAmount.HeaderText = "DISC"
        Me.DiscountAmount.Name = "DiscountAmount"
        Me.DiscountAmount.ReadOnly = True
        Me.DiscountAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Weight
        '
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        Me.Weight.ReadOnly = True
        '
        'WastagesRate
        '
        Me.WastagesRate.HeaderText = "WastagesRate"
        Me.WastagesRate.Name = "WastagesRate"
        Me.WastagesRate.ReadOnly = True
        '
        'Wastages
        '
        Me.Wastages.HeaderText = "Wastages"
        Me.Wastages.Name = "Wastages"
        Me.Wastages.ReadOnly = True
        '
        'MakingCharge
        '
        Me.MakingCharge.HeaderText = "MakingCharge"
        Me.MakingCharge.Name = "MakingCharge"
        Me.MakingCharge.ReadOnly = True
        '
        'Weightscale
        '
        Me.Weightscale.HeaderText = "Weightscale"
        Me.Weightscale.Name = "Weightscale"
        Me.Weightscale.ReadOnly = True
        '
        'Gross
        '
        Me.Gross.HeaderText = "Gross"
        Me.Gross.Name = "Gross"
        Me.Gross.ReadOnly = True
        '
        'TAX
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        Me.TAX.DefaultCellStyle = DataGridViewCellStyle22
        Me.TAX.HeaderText = "TAX"
        Me.TAX.Name = "TAX"
        Me.TAX.ReadOnly = True
        Me.TAX.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'TAXAmount
        '
        Me.TAXAmount.DataPropertyName = "1"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        Me.TAXAmount.DefaultCellStyle = DataGridViewCellStyle23
        Me.TAXAmount.HeaderText = "TAXAmount"
        Me.TAXAmount.Name = "TAXAmount"
        Me.TAXAmount.ReadOnly = True
        '
        'Taxable
        '
        Me.Taxable.HeaderText = "Taxable"
        Me.Taxable.Name = "Taxable"
        Me.Taxable.ReadOnly = True
        '
        'NetAmount
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.NetAmount.DefaultCellStyle = DataGridViewCellStyle24
        Me.NetAmount.HeaderText = "NETAMOUNT"
        Me.NetAmount.Name = "NetAmount"
        Me.NetAmount.ReadOnly = True
        Me.NetAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BSize
        '
        Me.BSize.HeaderText = "Size"
        Me.BSize.Name = "BSize"
        Me.BSize.ReadOnly = True
        '
        'Salesman
        '
        Me.Salesman.HeaderText = "Salesman"
        Me.Salesman.Name = "Salesman"
        Me.Salesman.ReadOnly = True
        Me.Salesman.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Salesman.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'BColor
        '
        Me.BColor.HeaderText = "Color"
        Me.BColor.Name = "BColor"
        Me.BColor.ReadOnly = True
        '
        'BStyle
        '
        Me.BStyle.HeaderText = "Style"
        Me.BStyle.Name = "BStyle"
        Me.BStyle.ReadOnly = True
        '
        'BPattern
        '
        Me.BPattern.HeaderText = "Pattern"
        Me.BPattern.Name = "BPattern"
        Me.BPattern.ReadOnly = True
        '
        'Remarks1
        '
        Me.Remarks1.HeaderText = "Remarks1"
        Me.Remarks1.Name = "Remarks1"
        Me.Remarks1.ReadOnly = True
        '
        'HPanel
        '
        Me.HPanel.BackColor = System.Drawing.Color.Transparent
        Me.HPanel.Controls.Add(Me.TBatchNo)
        Me.HPanel.Controls.Add(Me.TLQty)
        Me.HPanel.Controls.Add(Me.TQuantity)
        Me.HPanel.Controls.Add(Me.Label2)
        Me.HPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HPanel.Location = New System.Drawing.Point(2, 2)
        Me.HPanel.Name = "HPanel"
        Me.HPanel.Size = New System.Drawing.Size(915, 33)
        Me.HPanel.TabIndex = 133
        '
        'TBatchNo
        '
        Me.TBatchNo.BackColor = System.Drawing.Color.Cornsilk
        Me.TBatchNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBatchNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBatchNo.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBatchNo.ForeColor = System.Drawing.Color.Black
        Me.TBatchNo.Location = New System.Drawing.Point(70, 0)
        Me.TBatchNo.Name = "TBatchNo"
        Me.TBatchNo.Size = New System.Drawing.Size(723, 33)
        Me.TBatchNo.TabIndex = 0
        '
        'TLQty
        '
        Me.TLQty.BackColor = System.Drawing.Color.YellowGreen
        Me.TLQty.Dock = System.Windows.Forms.DockStyle.Right
        Me.TLQty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TLQty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLQty.ForeColor = System.Drawing.Color.White
        Me.TLQty.Location = New System.Drawing.Point(793, 0)
        Me.TLQty.Name = "TLQty"
        Me.TLQty.Size = New System.Drawing.Size(39, 33)
        Me.TLQty.TabIndex = 120
        Me.TLQty.Text = "Qty"
        Me.TLQty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TQuantity
        '
        Me.TQuantity.BackColor = System.Drawing.Color.Cornsilk
        Me.TQuantity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TQuantity.Dock = System.Windows.Forms.DockStyle.Right
        Me.TQuantity.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TQuantity.ForeColor = System.Drawing.Color.Black
        Me.TQuantity.Location = New System.Drawing.Point(832, 0)
        Me.TQuantity.Name = "TQuantity"
        Me.TQuantity.Size = New System.Drawing.Size(83, 33)
        Me.TQuantity.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.YellowGreen
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 33)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Barcode"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPane1
        '
        Me.TabPane1.AppearanceButton.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabPane1.AppearanceButton.Normal.Options.UseFont = True
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabPane1.Location = New System.Drawing.Point(20, 398)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(919, 240)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.SelectedPageIndex = 0
        Me.TabPane1.Size = New System.Drawing.Size(919, 240)
        Me.TabPane1.TabIndex = 134
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabNavigationPage1.Appearance.Options.UseFont = True
        Me.TabNavigationPage1.Caption = "Old Ornaments"
        Me.TabNavigationPage1.Controls.Add(Me.O_DGV)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(901, 194)
        '
        'O_DGV
        '
        Me.O_DGV.AllowUserToAddRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.LightYellow
        Me.O_DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.O_DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.O_DGV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.O_DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.O_DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.O_DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.O_DGV.ColumnHeadersHeight = 30
        Me.O_DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.O_DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OProduct, Me.OType, Me.OWeight, Me.OWaste, Me.OPurity, Me.ORate, Me.ORound, Me.OAmount})
        Me.O_DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O_DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.O_DGV.Location = New System.Drawing.Point(0, 0)
        Me.O_DGV.Name = "O_DGV"
        Me.O_DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.O_DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.O_DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.O_DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        Me.O_DGV.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.O_DGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_DGV.RowTemplate.Height = 30
        Me.O_DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.O_DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.O_DGV.Size = New System.Drawing.Size(901, 194)
        Me.O_DGV.TabIndex = 53
        '
        'OProduct
        '
        Me.OProduct.DataPropertyName = "OProduct"
        Me.OProduct.HeaderText = "Particular"
        Me.OProduct.Name = "OProduct"
        Me.OProduct.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OProduct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OType
        '
        Me.OType.HeaderText = "Type"
        Me.OType.Name = "OType"
        '
        'OWeight
        '
        Me.OWeight.DataPropertyName = "OWeight"
        Me.OWeight.HeaderText = "Weight"
        Me.OWeight.Name = "OWeight"
        '
        'OWaste
        '
        Me.OWaste.DataPropertyName = "OWaste"
        Me.OWaste.HeaderText = "Waste"
        Me.OWaste.Name = "OWaste"
        '
        'OPurity
        '
        Me.OPurity.DataPropertyName = "OPurity"
        Me.OPurity.HeaderText = "Purity"
        Me.OPurity.Name = "OPurity"
        '
        'ORate
        '
        Me.ORate.DataPropertyName = "ORate"
        Me.ORate.HeaderText = "Rate"
        Me.ORate.Name = "ORate"
        '
        'ORound
        '
        Me.ORound.DataPropertyName = "ORound"
        Me.ORound.HeaderText = "Round"
        Me.ORound.Name = "ORound"
        '
        'OAmount
        '
        Me.OAmount.DataPropertyName = "OAmount"
        Me.OAmount.HeaderText = "Amount"
        Me.OAmount.Name = "OAmount"
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "Chit Receipt"
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(901, 194)
        '
        'TopPanel
        '
        Me.TopPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TopPanel.Appearance.Options.UseBackColor = True
        Me.TopPanel.Controls.Add(Me.ErrorLable)
        Me.TopPanel.Controls.Add(Me.LStatus)
        Me.TopPanel.Controls.Add(Me.BTNSearch)
        Me.TopPanel.Controls.Add(Me.BTN_Refresh)
        Me.TopPanel.Controls.Add(Me.BTNCancel)
        Me.TopPanel.Controls.Add(Me.BTNPrint)
        Me.TopPanel.Controls.Add(Me.BTNReprint)
        Me.TopPanel.Controls.Add(Me.BTNDELETE)
        Me.TopPanel.Controls.Add(Me.BTNSave)
        Me.TopPanel.Controls.Add(Me.BTNNew)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TopPanel.Location = New System.Drawing.Point(0, 658)
        Me.TopPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.TopPanel.Size = New System.Drawing.Size(959, 33)
        Me.TopPanel.TabIndex = 149
        '
        'ErrorLable
        '
        Me.ErrorLable.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ErrorLable.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLable.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.ErrorLable.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.ErrorLable.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.ErrorLable.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ErrorLable.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ErrorLable.Location = New System.Drawing.Point(509, -5)
        Me.ErrorLable.Name = "ErrorLable"
        Me.ErrorLable.Size = New System.Drawing.Size(375, 18)
        Me.ErrorLable.TabIndex = 168
        Me.ErrorLable.Text = "Refresh"
        '
        'LStatus
        '
        Me.LStatus.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LStatus.Location = New System.Drawing.Point(509, 13)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(375, 18)
        Me.LStatus.TabIndex = 167
        Me.LStatus.Text = "Refresh"
        '
        'BTNSearch
        '
        Me.BTNSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNSearch.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.BTNSearch.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.BTNSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSearch.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNSearch.Appearance.Image = CType(resources.GetObject("BTNSearch.Appearance.Image"), System.Drawing.Image)
        Me.BTNSearch.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSearch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSearch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSearch.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSearch.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.BTNSearch.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSearch.LineVisible = True
        Me.BTNSearch.Location = New System.Drawing.Point(884, 7)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(73, 24)
        Me.BTNSearch.TabIndex = 165
        Me.BTNSearch.Tag = "m10*"
        Me.BTNSearch.Text = "Searc(H)"
        '
        'BTN_Refresh
        '
        Me.BTN_Refresh.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Refresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Refresh.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTN_Refresh.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_Refresh.Appearance.Image = CType(resources.GetObject("BTN_Refresh.Appearance.Image"), System.Drawing.Image)
        Me.BTN_Refresh.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Refresh.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Refresh.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTN_Refresh.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Refresh.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Refresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Refresh.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTN_Refresh.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTN_Refresh.LineVisible = True
        Me.BTN_Refresh.Location = New System.Drawing.Point(437, 7)
        Me.BTN_Refresh.Name = "BTN_Refresh"
        Me.BTN_Refresh.Size = New System.Drawing.Size(72, 24)
        Me.BTN_Refresh.TabIndex = 164
        Me.BTN_Refresh.Text = "Refresh"
        '
        'BTNCancel
        '
        Me.BTNCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCancel.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNCancel.Appearance.Image = CType(resources.GetObject("BTNCancel.Appearance.Image"), System.Drawing.Image)
        Me.BTNCancel.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNCancel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNCancel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNCancel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNCancel.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNCancel.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNCancel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNCancel.LineVisible = True
        Me.BTNCancel.Location = New System.Drawing.Point(360, 7)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(77, 24)
        Me.BTNCancel.TabIndex = 163
        Me.BTNCancel.Tag = "m3*"
        Me.BTNCancel.Text = "Cance(L)"
        '
        'BTNPrint
        '
        Me.BTNPrint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPrint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNPrint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNPrint.Appearance.Image = CType(resources.GetObject("BTNPrint.Appearance.Image"), System.Drawing.Image)
        Me.BTNPrint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNPrint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNPrint.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNPrint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNPrint.LineVisible = True
        Me.BTNPrint.Location = New System.Drawing.Point(292, 7)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(68, 24)
        Me.BTNPrint.TabIndex = 162
        Me.BTNPrint.Tag = "m3*"
        Me.BTNPrint.Text = "  (P)rint  "
        '
        'BTNReprint
        '
        Me.BTNReprint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNReprint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNReprint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNReprint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNReprint.Appearance.Image = CType(resources.GetObject("BTNReprint.Appearance.Image"), System.Drawing.Image)
        Me.BTNReprint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNReprint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNReprint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNReprint.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNReprint.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNReprint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNReprint.LineVisible = True
        Me.BTNReprint.Location = New System.Drawing.Point(216, 7)
        Me.BTNReprint.Name = "BTNReprint"
        Me.BTNReprint.Size = New System.Drawing.Size(76, 24)
        Me.BTNReprint.TabIndex = 161
        Me.BTNReprint.Tag = "m3*"
        Me.BTNReprint.Text = "(R)ePrint"
        Me.BTNReprint.Visible = False
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNDELETE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDELETE.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNDELETE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNDELETE.Appearance.Image = CType(resources.GetObject("BTNDELETE.Appearance.Image"), System.Drawing.Image)
        Me.BTNDELETE.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDELETE.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNDELETE.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNDELETE.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNDELETE.LineVisible = True
        Me.BTNDELETE.Location = New System.Drawing.Point(143, 7)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(73, 24)
        Me.BTNDELETE.TabIndex = 160
        Me.BTNDELETE.Tag = "m2*"
        Me.BTNDELETE.Text = "(D)elete"
        Me.BTNDELETE.Visible = False
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNSave.Appearance.Image = CType(resources.GetObject("BTNSave.Appearance.Image"), System.Drawing.Image)
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSave.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNSave.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSave.LineVisible = True
        Me.BTNSave.Location = New System.Drawing.Point(71, 7)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(72, 24)
        Me.BTNSave.TabIndex = 159
        Me.BTNSave.Tag = "m1*"
        Me.BTNSave.Text = "(S)ave    "
        '
        'BTNNew
        '
        Me.BTNNew.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNNew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNew.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNNew.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNNew.Appearance.Image = CType(resources.GetObject("BTNNew.Appearance.Image"), System.Drawing.Image)
        Me.BTNNew.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNNew.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNNew.AutoEllipsis = True
        Me.BTNNew.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNew.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNNew.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNNew.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNNew.LineVisible = True
        Me.BTNNew.Location = New System.Drawing.Point(7, 7)
        Me.BTNNew.Name = "BTNNew"
        Me.BTNNew.Size = New System.Drawing.Size(64, 24)
        Me.BTNNew.TabIndex = 158
        Me.BTNNew.Text = "(N)ew  "
        '
        'RPanel
        '
        Me.RPanel.Controls.Add(Me.PanelControl2)
        Me.RPanel.Controls.Add(Me.PanelControl9)
        Me.RPanel.Controls.Add(Me.PanelControl10)
        Me.RPanel.Controls.Add(Me.PanelControl5)
        Me.RPanel.Controls.Add(Me.PanelControl4)
        Me.RPanel.Controls.Add(Me.PanelControl3)
        Me.RPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RPanel.Location = New System.Drawing.Point(959, 0)
        Me.RPanel.Name = "RPanel"
        Me.RPanel.Size = New System.Drawing.Size(235, 691)
        Me.RPanel.TabIndex = 147
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LCInvoicevalue)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.P5)
        Me.PanelControl2.Controls.Add(Me.P2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(2, 181)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(231, 474)
        Me.PanelControl2.TabIndex = 17
        '
        'LCInvoicevalue
        '
        Me.LCInvoicevalue.BackColor = System.Drawing.Color.Transparent
        Me.LCInvoicevalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCInvoicevalue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LCInvoicevalue.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCInvoicevalue.ForeColor = System.Drawing.Color.Brown
        Me.LCInvoicevalue.Location = New System.Drawing.Point(2, 169)
        Me.LCInvoicevalue.Name = "LCInvoicevalue"
        Me.LCInvoicevalue.Size = New System.Drawing.Size(227, 124)
        Me.LCInvoicevalue.TabIndex = 154
        Me.LCInvoicevalue.Text = "0.00"
        Me.LCInvoicevalue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.Panel3)
        Me.GroupControl1.Controls.Add(Me.TCashreceipt)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(2, 293)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(227, 78)
        Me.GroupControl1.TabIndex = 153
        Me.GroupControl1.Text = "Cashreceipt"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.LBalance)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.LRefund)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(2, 56)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(223, 20)
        Me.Panel3.TabIndex = 135
        '
        'LBalance
        '
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LBalance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.ForeColor = System.Drawing.Color.Black
        Me.LBalance.Location = New System.Drawing.Point(159, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(64, 20)
        Me.LBalance.TabIndex = 74
        Me.LBalance.Text = "0.00"
        Me.LBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(123, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 20)
        Me.Label41.TabIndex = 73
        Me.Label41.Text = "Bal:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LRefund
        '
        Me.LRefund.Dock = System.Windows.Forms.DockStyle.Left
        Me.LRefund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LRefund.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRefund.ForeColor = System.Drawing.Color.Black
        Me.LRefund.Location = New System.Drawing.Point(58, 0)
        Me.LRefund.Name = "LRefund"
        Me.LRefund.Size = New System.Drawing.Size(65, 20)
        Me.LRefund.TabIndex = 72
        Me.LRefund.Text = "0.00"
        Me.LRefund.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(0, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(58, 20)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = "Refund:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 15)
        Me.Label12.TabIndex = 56
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TCashreceipt
        '
        Me.TCashreceipt.BackColor = System.Drawing.Color.Azure
        Me.TCashreceipt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCashreceipt.Dock = System.Windows.Forms.DockStyle.Top
        Me.TCashreceipt.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCashreceipt.ForeColor = System.Drawing.Color.Black
        Me.TCashreceipt.Location = New System.Drawing.Point(2, 21)
        Me.TCashreceipt.Name = "TCashreceipt"
        Me.TCashreceipt.Size = New System.Drawing.Size(223, 33)
        Me.TCashreceipt.TabIndex = 71
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.Transparent
        Me.P5.Controls.Add(Me.Panel43)
        Me.P5.Controls.Add(Me.Panel35)
        Me.P5.Controls.Add(Me.Panel34)
        Me.P5.Controls.Add(Me.Panel33)
        Me.P5.Controls.Add(Me.Panel32)
        Me.P5.Controls.Add(Me.Panel31)
        Me.P5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.P5.Location = New System.Drawing.Point(2, 371)
        Me.P5.Name = "P5"
        Me.P5.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.P5.Size = New System.Drawing.Size(227, 101)
        Me.P5.TabIndex = 132
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Transparent
        Me.Panel43.Controls.Add(Me.LBronze)
        Me.Panel43.Controls.Add(Me.Label13)
        Me.Panel43.Controls.Add(Me.Label15)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel43.Location = New System.Drawing.Point(0, 81)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(227, 15)
        Me.Panel43.TabIndex = 121
        '
        'LBronze
        '
        Me.LBronze.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBronze.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LBronze.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBronze.ForeColor = System.Drawing.Color.Black
        Me.LBronze.Location = New System.Drawing.Point(121, 0)
        Me.LBronze.Name = "LBronze"
        Me.LBronze.Size = New System.Drawing.Size(106, 15)
        Me.LBronze.TabIndex = 70
        Me.LBronze.Text = "0.00"
        Me.LBronze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 15)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Bronze (Gram)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 15)
        Me.Label15.TabIndex = 56
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.Controls.Add(Me.LPlatinum)
        Me.Panel35.Controls.Add(Me.Label74)
        Me.Panel35.Controls.Add(Me.Label75)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel35.Location = New System.Drawing.Point(0, 65)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(227, 16)
        Me.Panel35.TabIndex = 120
        '
        'LPlatinum
        '
        Me.LPlatinum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LPlatinum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LPlatinum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPlatinum.ForeColor = System.Drawing.Color.Black
        Me.LPlatinum.Location = New System.Drawing.Point(121, 0)
        Me.LPlatinum.Name = "LPlatinum"
        Me.LPlatinum.Size = New System.Drawing.Size(106, 16)
        Me.LPlatinum.TabIndex = 70
        Me.LPlatinum.Text = "0.00"
        Me.LPlatinum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(0, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(121, 16)
        Me.Label74.TabIndex = 69
        Me.Label74.Text = "Platinum (Gram)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(0, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(0, 15)
        Me.Label75.TabIndex = 56
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.Controls.Add(Me.LDiamond)
        Me.Panel34.Controls.Add(Me.Label71)
        Me.Panel34.Controls.Add(Me.Label72)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(0, 50)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(227, 15)
        Me.Panel34.TabIndex = 119
        '
        'LDiamond
        '
        Me.LDiamond.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDiamond.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LDiamond.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDiamond.ForeColor = System.Drawing.Color.Black
        Me.LDiamond.Location = New System.Drawing.Point(121, 0)
        Me.LDiamond.Name = "LDiamond"
        Me.LDiamond.Size = New System.Drawing.Size(106, 15)
        Me.LDiamond.TabIndex = 70
        Me.LDiamond.Text = "0.00"
        Me.LDiamond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(0, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(121, 15)
        Me.Label71.TabIndex = 69
        Me.Label71.Text = "Diamond (Gram)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(0, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(0, 15)
        Me.Label72.TabIndex = 56
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.Controls.Add(Me.LSilver)
        Me.Panel33.Controls.Add(Me.Label68)
        Me.Panel33.Controls.Add(Me.Label69)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(0, 36)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(227, 14)
        Me.Panel33.TabIndex = 118
        '
        'LSilver
        '
        Me.LSilver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LSilver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LSilver.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSilver.ForeColor = System.Drawing.Color.Black
        Me.LSilver.Location = New System.Drawing.Point(121, 0)
        Me.LSilver.Name = "LSilver"
        Me.LSilver.Size = New System.Drawing.Size(106, 14)
        Me.LSilver.TabIndex = 70
        Me.LSilver.Text = "0.00"
        Me.LSilver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(0, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(121, 14)
        Me.Label68.TabIndex = 69
        Me.Label68.Text = "Silver (Gram)"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(0, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(0, 15)
        Me.Label69.TabIndex = 56
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.Controls.Add(Me.LGold)
        Me.Panel32.Controls.Add(Me.Label65)
        Me.Panel32.Controls.Add(Me.Label66)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel32.Location = New System.Drawing.Point(0, 20)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(227, 16)
        Me.Panel32.TabIndex = 117
        '
        'LGold
        '
        Me.LGold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LGold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LGold.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGold.ForeColor = System.Drawing.Color.Black
        Me.LGold.Location = New System.Drawing.Point(121, 0)
        Me.LGold.Name = "LGold"
        Me.LGold.Size = New System.Drawing.Size(106, 16)
        Me.LGold.TabIndex = 70
        Me.LGold.Text = "0.00"
        Me.LGold.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(121, 16)
        Me.Label65.TabIndex = 69
        Me.Label65.Text = "Gold (Gram)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(0, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(0, 15)
        Me.Label66.TabIndex = 56
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Label3)
        Me.Panel31.Controls.Add(Me.Label5)
        Me.Panel31.Controls.Add(Me.TPricelist)
        Me.Panel31.Controls.Add(Me.Label1)
        Me.Panel31.Controls.Add(Me.Label61)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel31.Location = New System.Drawing.Point(0, 0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(227, 20)
        Me.Panel31.TabIndex = 109
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(161, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "HOLD"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(120, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 20)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "(F1)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TPricelist
        '
        Me.TPricelist.Dock = System.Windows.Forms.DockStyle.Left
        Me.TPricelist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TPricelist.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPricelist.ForeColor = System.Drawing.Color.Maroon
        Me.TPricelist.Location = New System.Drawing.Point(41, 0)
        Me.TPricelist.Name = "TPricelist"
        Me.TPricelist.Size = New System.Drawing.Size(79, 20)
        Me.TPricelist.TabIndex = 73
        Me.TPricelist.Text = "STANDARD"
        Me.TPricelist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 20)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "(F6)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(0, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(0, 15)
        Me.Label61.TabIndex = 56
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.Transparent
        Me.P2.Controls.Add(Me.Panel1)
        Me.P2.Controls.Add(Me.Panel2)
        Me.P2.Controls.Add(Me.Panel44)
        Me.P2.Controls.Add(Me.Panel46)
        Me.P2.Controls.Add(Me.Panel23)
        Me.P2.Controls.Add(Me.Panel14)
        Me.P2.Controls.Add(Me.Panel17)
        Me.P2.Controls.Add(Me.Panel15)
        Me.P2.Controls.Add(Me.Panel13)
        Me.P2.Controls.Add(Me.Panel16)
        Me.P2.Controls.Add(Me.Panel12)
        Me.P2.Dock = System.Windows.Forms.DockStyle.Top
        Me.P2.Location = New System.Drawing.Point(2, 2)
        Me.P2.Name = "P2"
        Me.P2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.P2.Size = New System.Drawing.Size(227, 167)
        Me.P2.TabIndex = 127
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LCard)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 148)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(227, 16)
        Me.Panel1.TabIndex = 87
        '
        'LCard
        '
        Me.LCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LCard.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCard.ForeColor = System.Drawing.Color.Black
        Me.LCard.Location = New System.Drawing.Point(104, 0)
        Me.LCard.Name = "LCard"
        Me.LCard.Size = New System.Drawing.Size(123, 16)
        Me.LCard.TabIndex = 139
        Me.LCard.Text = "0.00"
        Me.LCard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 16)
        Me.Label48.TabIndex = 138
        Me.Label48.Text = "F3.Card:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 15)
        Me.Label9.TabIndex = 56
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.LVoucher)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 133)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(227, 15)
        Me.Panel2.TabIndex = 86
        '
        'LVoucher
        '
        Me.LVoucher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LVoucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LVoucher.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVoucher.ForeColor = System.Drawing.Color.Black
        Me.LVoucher.Location = New System.Drawing.Point(104, 0)
        Me.LVoucher.Name = "LVoucher"
        Me.LVoucher.Size = New System.Drawing.Size(123, 15)
        Me.LVoucher.TabIndex = 79
        Me.LVoucher.Text = "0.00"
        Me.LVoucher.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 15)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "(^E)Voucher:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 15)
        Me.Label27.TabIndex = 56
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.LInvoicevalue)
        Me.Panel44.Controls.Add(Me.Label8)
        Me.Panel44.Controls.Add(Me.Label18)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel44.ForeColor = System.Drawing.Color.White
        Me.Panel44.Location = New System.Drawing.Point(0, 117)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(227, 16)
        Me.Panel44.TabIndex = 85
        '
        'LInvoicevalue
        '
        Me.LInvoicevalue.BackColor = System.Drawing.Color.Transparent
        Me.LInvoicevalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInvoicevalue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LInvoicevalue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInvoicevalue.ForeColor = System.Drawing.Color.Green
        Me.LInvoicevalue.Location = New System.Drawing.Point(104, 0)
        Me.LInvoicevalue.Name = "LInvoicevalue"
        Me.LInvoicevalue.Size = New System.Drawing.Size(123, 16)
        Me.LInvoicevalue.TabIndex = 86
        Me.LInvoicevalue.Text = "0.00"
        Me.LInvoicevalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Brown
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Net Value:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 15)
        Me.Label18.TabIndex = 56
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.Controls.Add(Me.LInvoiceamount)
        Me.Panel46.Controls.Add(Me.Label40)
        Me.Panel46.Controls.Add(Me.Label21)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel46.Location = New System.Drawing.Point(0, 102)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(227, 15)
        Me.Panel46.TabIndex = 84
        '
        'LInvoiceamount
        '
        Me.LInvoiceamount.BackColor = System.Drawing.Color.Transparent
        Me.LInvoiceamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInvoiceamount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LInvoiceamount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInvoiceamount.ForeColor = System.Drawing.Color.Blue
        Me.LInvoiceamount.Location = New System.Drawing.Point(104, 0)
        Me.LInvoiceamount.Name = "LInvoiceamount"
        Me.LInvoiceamount.Size = New System.Drawing.Size(123, 15)
        Me.LInvoiceamount.TabIndex = 85
        Me.LInvoiceamount.Text = "0.00"
        Me.LInvoiceamount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 15)
        Me.Label40.TabIndex = 84
        Me.Label40.Text = "Netamount:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 15)
        Me.Label21.TabIndex = 56
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Controls.Add(Me.LOldGold)
        Me.Panel23.Controls.Add(Me.LOldgold_Netcharge)
        Me.Panel23.Controls.Add(Me.Label30)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 87)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(227, 15)
        Me.Panel23.TabIndex = 83
        '
        'LOldGold
        '
        Me.LOldGold.BackColor = System.Drawing.Color.Transparent
        Me.LOldGold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOldGold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LOldGold.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOldGold.ForeColor = System.Drawing.Color.Black
        Me.LOldGold.Location = New System.Drawing.Point(104, 0)
        Me.LOldGold.Name = "LOldGold"
        Me.LOldGold.Size = New System.Drawing.Size(123, 15)
        Me.LOldGold.TabIndex = 79
        Me.LOldGold.Text = "0.00"
        Me.LOldGold.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LOldgold_Netcharge
        '
        Me.LOldgold_Netcharge.BackColor = System.Drawing.Color.Transparent
        Me.LOldgold_Netcharge.Dock = System.Windows.Forms.DockStyle.Left
        Me.LOldgold_Netcharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LOldgold_Netcharge.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOldgold_Netcharge.ForeColor = System.Drawing.Color.Black
        Me.LOldgold_Netcharge.Location = New System.Drawing.Point(0, 0)
        Me.LOldgold_Netcharge.Name = "LOldgold_Netcharge"
        Me.LOldgold_Netcharge.Size = New System.Drawing.Size(104, 15)
        Me.LOldgold_Netcharge.TabIndex = 78
        Me.LOldgold_Netcharge.Text = "F4: Old Items:"
        Me.LOldgold_Netcharge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 15)
        Me.Label30.TabIndex = 56
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.ChitLBL)
        Me.Panel14.Controls.Add(Me.LChit_Netcharges)
        Me.Panel14.Controls.Add(Me.Label23)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 73)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(227, 14)
        Me.Panel14.TabIndex = 77
        '
        'ChitLBL
        '
        Me.ChitLBL.BackColor = System.Drawing.Color.Transparent
        Me.ChitLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChitLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChitLBL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChitLBL.ForeColor = System.Drawing.Color.Black
        Me.ChitLBL.Location = New System.Drawing.Point(104, 0)
        Me.ChitLBL.Name = "ChitLBL"
        Me.ChitLBL.Size = New System.Drawing.Size(123, 14)
        Me.ChitLBL.TabIndex = 77
        Me.ChitLBL.Text = "0.00"
        Me.ChitLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LChit_Netcharges
        '
        Me.LChit_Netcharges.BackColor = System.Drawing.Color.Transparent
        Me.LChit_Netcharges.Dock = System.Windows.Forms.DockStyle.Left
        Me.LChit_Netcharges.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LChit_Netcharges.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LChit_Netcharges.ForeColor = System.Drawing.Color.Black
        Me.LChit_Netcharges.Location = New System.Drawing.Point(0, 0)
        Me.LChit_Netcharges.Name = "LChit_Netcharges"
        Me.LChit_Netcharges.Size = New System.Drawing.Size(104, 14)
        Me.LChit_Netcharges.TabIndex = 76
        Me.LChit_Netcharges.Text = "(^G) Chit Cash:"
        Me.LChit_Netcharges.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 15)
        Me.Label23.TabIndex = 56
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.Controls.Add(Me.LDiscount_II)
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Controls.Add(Me.Label32)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 59)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(227, 14)
        Me.Panel17.TabIndex = 75
        '
        'LDiscount_II
        '
        Me.LDiscount_II.BackColor = System.Drawing.Color.Transparent
        Me.LDiscount_II.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDiscount_II.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LDiscount_II.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDiscount_II.ForeColor = System.Drawing.Color.Black
        Me.LDiscount_II.Location = New System.Drawing.Point(104, 0)
        Me.LDiscount_II.Name = "LDiscount_II"
        Me.LDiscount_II.Size = New System.Drawing.Size(123, 14)
        Me.LDiscount_II.TabIndex = 74
        Me.LDiscount_II.Text = "0.00"
        Me.LDiscount_II.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 14)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "(F9) Cash Disc:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(0, 15)
        Me.Label32.TabIndex = 56
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.LNetamount)
        Me.Panel15.Controls.Add(Me.Label46)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.ForeColor = System.Drawing.Color.White
        Me.Panel15.Location = New System.Drawing.Point(0, 44)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(227, 15)
        Me.Panel15.TabIndex = 74
        '
        'LNetamount
        '
        Me.LNetamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LNetamount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LNetamount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNetamount.ForeColor = System.Drawing.Color.Green
        Me.LNetamount.Location = New System.Drawing.Point(104, 0)
        Me.LNetamount.Name = "LNetamount"
        Me.LNetamount.Size = New System.Drawing.Size(123, 15)
        Me.LNetamount.TabIndex = 72
        Me.LNetamount.Text = "0.00"
        Me.LNetamount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Brown
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 15)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "Net Rate:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 15)
        Me.Label26.TabIndex = 56
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.LTax)
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.Label20)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 28)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(227, 16)
        Me.Panel13.TabIndex = 73
        '
        'LTax
        '
        Me.LTax.BackColor = System.Drawing.Color.Transparent
        Me.LTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LTax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTax.ForeColor = System.Drawing.Color.Black
        Me.LTax.Location = New System.Drawing.Point(104, 0)
        Me.LTax.Name = "LTax"
        Me.LTax.Size = New System.Drawing.Size(123, 16)
        Me.LTax.TabIndex = 72
        Me.LTax.Text = "0.00"
        Me.LTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 16)
        Me.Label25.TabIndex = 71
        Me.Label25.Text = "Tax:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 15)
        Me.Label20.TabIndex = 56
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.LTaxable)
        Me.Panel16.Controls.Add(Me.Label22)
        Me.Panel16.Controls.Add(Me.Label29)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(0, 14)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(227, 14)
        Me.Panel16.TabIndex = 72
        '
        'LTaxable
        '
        Me.LTaxable.BackColor = System.Drawing.Color.Transparent
        Me.LTaxable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTaxable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LTaxable.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTaxable.ForeColor = System.Drawing.Color.Black
        Me.LTaxable.Location = New System.Drawing.Point(104, 0)
        Me.LTaxable.Name = "LTaxable"
        Me.LTaxable.Size = New System.Drawing.Size(123, 14)
        Me.LTaxable.TabIndex = 73
        Me.LTaxable.Text = "0.00"
        Me.LTaxable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 14)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Taxable:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 15)
        Me.Label29.TabIndex = 56
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.LQty)
        Me.Panel12.Controls.Add(Me.Label28)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(227, 14)
        Me.Panel12.TabIndex = 71
        '
        'LQty
        '
        Me.LQty.BackColor = System.Drawing.Color.Transparent
        Me.LQty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LQty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LQty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LQty.ForeColor = System.Drawing.Color.Black
        Me.LQty.Location = New System.Drawing.Point(104, 0)
        Me.LQty.Name = "LQty"
        Me.LQty.Size = New System.Drawing.Size(123, 14)
        Me.LQty.TabIndex = 72
        Me.LQty.Text = "0.00"
        Me.LQty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 14)
        Me.Label28.TabIndex = 71
        Me.Label28.Text = "Qty:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 15)
        Me.Label17.TabIndex = 56
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.BTN_Type)
        Me.PanelControl9.Controls.Add(Me.Salestype)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl9.Location = New System.Drawing.Point(2, 655)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(231, 16)
        Me.PanelControl9.TabIndex = 15
        '
        'BTN_Type
        '
        Me.BTN_Type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_Type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Type.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.BTN_Type.ForeColor = System.Drawing.Color.Black
        Me.BTN_Type.Location = New System.Drawing.Point(120, 2)
        Me.BTN_Type.Name = "BTN_Type"
        Me.BTN_Type.Size = New System.Drawing.Size(109, 12)
        Me.BTN_Type.TabIndex = 74
        Me.BTN_Type.Text = "type"
        Me.BTN_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Salestype
        '
        Me.Salestype.Dock = System.Windows.Forms.DockStyle.Left
        Me.Salestype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Salestype.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Salestype.ForeColor = System.Drawing.Color.Black
        Me.Salestype.Location = New System.Drawing.Point(2, 2)
        Me.Salestype.Name = "Salestype"
        Me.Salestype.Size = New System.Drawing.Size(118, 12)
        Me.Salestype.TabIndex = 71
        Me.Salestype.Text = "SUPERMART"
        Me.Salestype.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.BTN_Local_UserID)
        Me.PanelControl10.Controls.Add(Me.BTN_Local_CompanyID)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl10.Location = New System.Drawing.Point(2, 671)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(231, 18)
        Me.PanelControl10.TabIndex = 14
        '
        'BTN_Local_UserID
        '
        Me.BTN_Local_UserID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_Local_UserID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Local_UserID.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Local_UserID.ForeColor = System.Drawing.Color.Black
        Me.BTN_Local_UserID.Location = New System.Drawing.Point(123, 2)
        Me.BTN_Local_UserID.Name = "BTN_Local_UserID"
        Me.BTN_Local_UserID.Size = New System.Drawing.Size(106, 14)
        Me.BTN_Local_UserID.TabIndex = 72
        Me.BTN_Local_UserID.Text = "Username"
        Me.BTN_Local_UserID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Local_CompanyID
        '
        Me.BTN_Local_CompanyID.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Local_CompanyID.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Local_CompanyID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Local_CompanyID.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Local_CompanyID.ForeColor = System.Drawing.Color.Black
        Me.BTN_Local_CompanyID.Location = New System.Drawing.Point(2, 2)
        Me.BTN_Local_CompanyID.Name = "BTN_Local_CompanyID"
        Me.BTN_Local_CompanyID.Size = New System.Drawing.Size(121, 14)
        Me.BTN_Local_CompanyID.TabIndex = 71
        Me.BTN_Local_CompanyID.Text = "Company name"
        Me.BTN_Local_CompanyID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TInvoice)
        Me.PanelControl5.Controls.Add(Me.Panel9)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 128)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(231, 53)
        Me.PanelControl5.TabIndex = 2
        '
        'TInvoice
        '
        Me.TInvoice.BackColor = System.Drawing.Color.Transparent
        Me.TInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TInvoice.Font = New System.Drawing.Font("Arial Rounded MT Bold", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TInvoice.ForeColor = System.Drawing.Color.Brown
        Me.TInvoice.Location = New System.Drawing.Point(2, 2)
        Me.TInvoice.Name = "TInvoice"
        Me.TInvoice.Size = New System.Drawing.Size(227, 29)
        Me.TInvoice.TabIndex = 225
        Me.TInvoice.Text = "vno"
        Me.TInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.TDate)
        Me.Panel9.Controls.Add(Me.Label58)
        Me.Panel9.Controls.Add(Me.Label59)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(2, 31)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(227, 20)
        Me.Panel9.TabIndex = 224
        '
        'TDate
        '
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TDate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.TDate.ForeColor = System.Drawing.Color.Green
        Me.TDate.Location = New System.Drawing.Point(42, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(185, 20)
        Me.TDate.TabIndex = 72
        Me.TDate.Text = "Sunday , 17 , May , 2015"
        Me.TDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label58.ForeColor = System.Drawing.Color.Green
        Me.Label58.Location = New System.Drawing.Point(0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(42, 20)
        Me.Label58.TabIndex = 71
        Me.Label58.Text = "(F9)  "
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(0, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 15)
        Me.Label59.TabIndex = 56
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.LAcccountinformation)
        Me.PanelControl4.Controls.Add(Me.Panel10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 29)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(231, 99)
        Me.PanelControl4.TabIndex = 1
        '
        'LAcccountinformation
        '
        Me.LAcccountinformation.BackColor = System.Drawing.Color.Transparent
        Me.LAcccountinformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAcccountinformation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LAcccountinformation.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LAcccountinformation.ForeColor = System.Drawing.Color.Black
        Me.LAcccountinformation.Location = New System.Drawing.Point(2, 2)
        Me.LAcccountinformation.Name = "LAcccountinformation"
        Me.LAcccountinformation.Size = New System.Drawing.Size(227, 75)
        Me.LAcccountinformation.TabIndex = 227
        Me.LAcccountinformation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.Label62)
        Me.Panel10.Controls.Add(Me.Label64)
        Me.Panel10.Controls.Add(Me.Label67)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(2, 77)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(227, 20)
        Me.Panel10.TabIndex = 226
        '
        'Label62
        '
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(121, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(106, 20)
        Me.Label62.TabIndex = 70
        Me.Label62.Text = "0.00"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label64.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(0, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(121, 20)
        Me.Label64.TabIndex = 69
        Me.Label64.Text = "Balance:"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(0, 15)
        Me.Label67.TabIndex = 56
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TAccount)
        Me.PanelControl3.Controls.Add(Me.LAccount)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(231, 27)
        Me.PanelControl3.TabIndex = 0
        '
        'TAccount
        '
        Me.TAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAccount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TAccount.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.TAccount.ForeColor = System.Drawing.Color.Black
        Me.TAccount.Location = New System.Drawing.Point(110, 2)
        Me.TAccount.Name = "TAccount"
        Me.TAccount.Size = New System.Drawing.Size(119, 23)
        Me.TAccount.TabIndex = 72
        Me.TAccount.Text = "Customer"
        Me.TAccount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LAccount
        '
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAccount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LAccount.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LAccount.ForeColor = System.Drawing.Color.Black
        Me.LAccount.Location = New System.Drawing.Point(2, 2)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Size = New System.Drawing.Size(108, 23)
        Me.LAccount.TabIndex = 71
        Me.LAccount.Text = "(F7):Customer:"
        Me.LAccount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn2.HeaderText = "CID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 113
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn3.HeaderText = "PID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 112
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn4.HeaderText = "TowardVNO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 250
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn6.HeaderText = "Pending Amount"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn7.HeaderText = "Received Amount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 113
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "ChequeNo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 112
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "BankName"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 113
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "CollectionDate"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.Width = 112
        '
        'MASTER_SALES_JWELLS
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1194, 691)
        Me.Controls.Add(Me.CenterPanel)
        Me.Font = New System.Drawing.Font("Californian FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MASTER_SALES_JWELLS"
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.CenterPanel.ResumeLayout(False)
        Me.Gpanel.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HPanel.ResumeLayout(False)
        Me.HPanel.PerformLayout()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        CType(Me.O_DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopPanel.ResumeLayout(False)
        CType(Me.RPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RPanel.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.P5.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.P2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
