Partial Class frmPurchaseinfo
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ColumnDefinition1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition4 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition5 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition1 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TDate = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNEw = New DevExpress.XtraEditors.LabelControl()
        Me.TAccount = New DevExpress.XtraEditors.LabelControl()
        Me.TInvoice = New DevExpress.XtraEditors.LabelControl()
        Me.TLG = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNBarcodePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_SinglelineBarcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMSDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditBatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditProduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNSaveTemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNFill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GridAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePrefixForNewPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Newinvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountLB = New DevExpress.XtraEditors.LabelControl()
        Me.EstNetamountLBL = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LQty = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LNETWeight = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.LInvoicevalue = New DevExpress.XtraEditors.LabelControl()
        Me.Label11 = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDelete = New DevExpress.XtraEditors.LabelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TCostcenter = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.TMessage = New System.Windows.Forms.Label()
        Me.F6_Message = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LPhone = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LCity = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LAddress = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LFullName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Location = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LTerm = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.BillPcs = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.BillWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Taxtype = New System.Windows.Forms.Label()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Purchasetype = New System.Windows.Forms.Label()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.EstLInvoiceamount = New System.Windows.Forms.Label()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.RefDate = New System.Windows.Forms.Label()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.RefVNO = New System.Windows.Forms.Label()
        Me.F4_Invoicedetails = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LNetvalue = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.LTCS = New DevExpress.XtraEditors.LabelControl()
        Me.Label40 = New DevExpress.XtraEditors.LabelControl()
        Me.Label21 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LNetamount = New DevExpress.XtraEditors.LabelControl()
        Me.Label46 = New DevExpress.XtraEditors.LabelControl()
        Me.Label26 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.LHMTax = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.LHMCharge = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LTax = New DevExpress.XtraEditors.LabelControl()
        Me.Label6 = New DevExpress.XtraEditors.LabelControl()
        Me.Label7 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LTaxable = New DevExpress.XtraEditors.LabelControl()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.PGrid = New SelnoNix.MyDataGridView()
        Me.Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Product = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pricetype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrsWt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LessWt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetWt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wastages = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WastagesRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Touch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PureWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stoneamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Additional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Taxable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Taxamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HMRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HMGross = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HMTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HMTaxamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HMAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Netamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCSAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Netvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EditButton = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TLG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LayoutControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1075, 52)
        Me.PanelControl1.TabIndex = 0
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.TDate)
        Me.LayoutControl1.Controls.Add(Me.BTNNEw)
        Me.LayoutControl1.Controls.Add(Me.TAccount)
        Me.LayoutControl1.Controls.Add(Me.TInvoice)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(54, 175, 250, 350)
        Me.LayoutControl1.Root = Me.TLG
        Me.LayoutControl1.Size = New System.Drawing.Size(1075, 52)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Purple
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.BorderColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Yellow
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(752, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(318, 42)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 177
        Me.LabelControl2.Text = "PURCHASE"
        '
        'TDate
        '
        Me.TDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TDate.Location = New System.Drawing.Point(634, 5)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(114, 42)
        Me.TDate.StyleController = Me.LayoutControl1
        Me.TDate.TabIndex = 136
        Me.TDate.Text = "16/04/1989"
        '
        'BTNNEw
        '
        Me.BTNNEw.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNNEw.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNEw.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNNEw.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNNEw.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNNEw.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNNEw.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNNEw.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNEw.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNNEw.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNNEw.LineVisible = True
        Me.BTNNEw.Location = New System.Drawing.Point(5, 5)
        Me.BTNNEw.Name = "BTNNEw"
        Me.BTNNEw.Size = New System.Drawing.Size(156, 42)
        Me.BTNNEw.StyleController = Me.LayoutControl1
        Me.BTNNEw.TabIndex = 180
        Me.BTNNEw.Tag = "m3*"
        Me.BTNNEw.Text = "Add New Item"
        '
        'TAccount
        '
        Me.TAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAccount.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.TAccount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TAccount.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TAccount.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TAccount.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.TAccount.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.TAccount.LineVisible = True
        Me.TAccount.Location = New System.Drawing.Point(207, 5)
        Me.TAccount.Name = "TAccount"
        Me.TAccount.Size = New System.Drawing.Size(221, 42)
        Me.TAccount.StyleController = Me.LayoutControl1
        Me.TAccount.TabIndex = 174
        Me.TAccount.Tag = "m3*"
        Me.TAccount.Text = "Supplier"
        '
        'TInvoice
        '
        Me.TInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TInvoice.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.TInvoice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TInvoice.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TInvoice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TInvoice.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TInvoice.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TInvoice.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.TInvoice.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.TInvoice.LineVisible = True
        Me.TInvoice.Location = New System.Drawing.Point(474, 5)
        Me.TInvoice.Name = "TInvoice"
        Me.TInvoice.Size = New System.Drawing.Size(114, 42)
        Me.TInvoice.StyleController = Me.LayoutControl1
        Me.TInvoice.TabIndex = 173
        Me.TInvoice.Tag = "m3*"
        Me.TInvoice.Text = "Bill No:"
        '
        'TLG
        '
        Me.TLG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.TLG.GroupBordersVisible = False
        Me.TLG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem5})
        Me.TLG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.TLG.Location = New System.Drawing.Point(0, 0)
        Me.TLG.Name = "Root"
        ColumnDefinition1.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition1.Width = 15.0R
        ColumnDefinition2.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition2.Width = 25.0R
        ColumnDefinition3.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition3.Width = 15.0R
        ColumnDefinition4.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition4.Width = 15.0R
        ColumnDefinition5.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition5.Width = 30.0R
        Me.TLG.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition1, ColumnDefinition2, ColumnDefinition3, ColumnDefinition4, ColumnDefinition5})
        RowDefinition1.Height = 40.0R
        RowDefinition1.SizeType = System.Windows.Forms.SizeType.Absolute
        Me.TLG.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition1})
        Me.TLG.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.TLG.Size = New System.Drawing.Size(1075, 52)
        Me.TLG.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.TAccount
        Me.LayoutControlItem3.Location = New System.Drawing.Point(160, 0)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(24, 23)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem3.Size = New System.Drawing.Size(267, 46)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "Supplier"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(39, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.TInvoice
        Me.LayoutControlItem4.Location = New System.Drawing.Point(427, 0)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(24, 23)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem4.Size = New System.Drawing.Size(160, 46)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "Bill No"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(39, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.BTNNEw
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(19, 17)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(160, 46)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TDate
        Me.LayoutControlItem1.Location = New System.Drawing.Point(587, 0)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(20, 23)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem1.Size = New System.Drawing.Size(160, 46)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "F2.Date"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(39, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl2
        Me.LayoutControlItem5.Location = New System.Drawing.Point(747, 0)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(25, 28)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.OptionsTableLayoutItem.ColumnIndex = 4
        Me.LayoutControlItem5.Size = New System.Drawing.Size(322, 46)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNBarcodePrint, Me.BTN_SinglelineBarcode, Me.GridAdjustmentToolStripMenuItem, Me.InsertLineToolStripMenuItem, Me.ToolStripSeparator3, Me.CMSDelete, Me.ToolStripSeparator2, Me.EditBatch, Me.EditProduct, Me.ToolStripSeparator4, Me.BTNSaveTemplate, Me.BTNFill, Me.ToolStripSeparator1, Me.GridAdjustToolStripMenuItem, Me.ChangePrefixForNewPurchaseToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(270, 270)
        '
        'BTNBarcodePrint
        '
        Me.BTNBarcodePrint.Name = "BTNBarcodePrint"
        Me.BTNBarcodePrint.Size = New System.Drawing.Size(269, 22)
        Me.BTNBarcodePrint.Text = "Barcode Print"
        '
        'BTN_SinglelineBarcode
        '
        Me.BTN_SinglelineBarcode.Name = "BTN_SinglelineBarcode"
        Me.BTN_SinglelineBarcode.Size = New System.Drawing.Size(269, 22)
        Me.BTN_SinglelineBarcode.Text = "Single Line Barcode Print"
        '
        'GridAdjustmentToolStripMenuItem
        '
        Me.GridAdjustmentToolStripMenuItem.Name = "GridAdjustmentToolStripMenuItem"
        Me.GridAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.GridAdjustmentToolStripMenuItem.Text = "Grid Adjustment"
        '
        'InsertLineToolStripMenuItem
        '
        Me.InsertLineToolStripMenuItem.Name = "InsertLineToolStripMenuItem"
        Me.InsertLineToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.InsertLineToolStripMenuItem.Text = "Insert Line"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(266, 6)
        '
        'CMSDelete
        '
        Me.CMSDelete.Name = "CMSDelete"
        Me.CMSDelete.Size = New System.Drawing.Size(269, 22)
        Me.CMSDelete.Text = "DELETE"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(266, 6)
        '
        'EditBatch
        '
        Me.EditBatch.Name = "EditBatch"
        Me.EditBatch.Size = New System.Drawing.Size(269, 22)
        Me.EditBatch.Text = "Edit Batch"
        '
        'EditProduct
        '
        Me.EditProduct.Name = "EditProduct"
        Me.EditProduct.Size = New System.Drawing.Size(269, 22)
        Me.EditProduct.Text = "Edit Product"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(266, 6)
        '
        'BTNSaveTemplate
        '
        Me.BTNSaveTemplate.Name = "BTNSaveTemplate"
        Me.BTNSaveTemplate.Size = New System.Drawing.Size(269, 22)
        Me.BTNSaveTemplate.Text = "Template"
        '
        'BTNFill
        '
        Me.BTNFill.Name = "BTNFill"
        Me.BTNFill.Size = New System.Drawing.Size(269, 22)
        Me.BTNFill.Text = "Fill"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(266, 6)
        '
        'GridAdjustToolStripMenuItem
        '
        Me.GridAdjustToolStripMenuItem.Name = "GridAdjustToolStripMenuItem"
        Me.GridAdjustToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.GridAdjustToolStripMenuItem.Text = "GridAdjust"
        '
        'ChangePrefixForNewPurchaseToolStripMenuItem
        '
        Me.ChangePrefixForNewPurchaseToolStripMenuItem.Name = "ChangePrefixForNewPurchaseToolStripMenuItem"
        Me.ChangePrefixForNewPurchaseToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.ChangePrefixForNewPurchaseToolStripMenuItem.Text = "Change VNo Prefix for New Purchase"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Newinvoice})
        Me.ContextMenuStrip2.Name = "CMS"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(137, 26)
        '
        'BTN_Newinvoice
        '
        Me.BTN_Newinvoice.Name = "BTN_Newinvoice"
        Me.BTN_Newinvoice.Size = New System.Drawing.Size(136, 22)
        Me.BTN_Newinvoice.Text = "Newinvoice"
        '
        'DiscountLB
        '
        Me.DiscountLB.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DiscountLB.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountLB.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DiscountLB.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DiscountLB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.DiscountLB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiscountLB.Location = New System.Drawing.Point(93, 0)
        Me.DiscountLB.Name = "DiscountLB"
        Me.DiscountLB.Size = New System.Drawing.Size(95, 19)
        Me.DiscountLB.TabIndex = 74
        Me.DiscountLB.Text = "0.00"
        '
        'EstNetamountLBL
        '
        Me.EstNetamountLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EstNetamountLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EstNetamountLBL.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstNetamountLBL.ForeColor = System.Drawing.Color.Black
        Me.EstNetamountLBL.Location = New System.Drawing.Point(39, 0)
        Me.EstNetamountLBL.Name = "EstNetamountLBL"
        Me.EstNetamountLBL.Size = New System.Drawing.Size(149, 20)
        Me.EstNetamountLBL.TabIndex = 77
        Me.EstNetamountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl41)
        Me.PanelControl2.Controls.Add(Me.LQty)
        Me.PanelControl2.Controls.Add(Me.LabelControl40)
        Me.PanelControl2.Controls.Add(Me.LWeight)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.LNETWeight)
        Me.PanelControl2.Controls.Add(Me.PanelControl21)
        Me.PanelControl2.Controls.Add(Me.BTNDelete)
        Me.PanelControl2.Controls.Add(Me.BTNReprint)
        Me.PanelControl2.Controls.Add(Me.BTNPrint)
        Me.PanelControl2.Controls.Add(Me.BTNSave)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 499)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1075, 33)
        Me.PanelControl2.TabIndex = 179
        '
        'LabelControl41
        '
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl41.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl41.Location = New System.Drawing.Point(434, 2)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(23, 29)
        Me.LabelControl41.TabIndex = 195
        Me.LabelControl41.Text = "Pcs:"
        '
        'LQty
        '
        Me.LQty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LQty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LQty.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LQty.Dock = System.Windows.Forms.DockStyle.Right
        Me.LQty.Location = New System.Drawing.Point(457, 2)
        Me.LQty.Name = "LQty"
        Me.LQty.Size = New System.Drawing.Size(73, 29)
        Me.LQty.TabIndex = 194
        Me.LQty.Text = "0.00"
        '
        'LabelControl40
        '
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl40.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl40.Location = New System.Drawing.Point(530, 2)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(37, 29)
        Me.LabelControl40.TabIndex = 193
        Me.LabelControl40.Text = "Grs wt:"
        '
        'LWeight
        '
        Me.LWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Right
        Me.LWeight.Location = New System.Drawing.Point(567, 2)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Size = New System.Drawing.Size(104, 29)
        Me.LWeight.TabIndex = 192
        Me.LWeight.Text = "0.00"
        '
        'LabelControl18
        '
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl18.Location = New System.Drawing.Point(671, 2)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(40, 29)
        Me.LabelControl18.TabIndex = 191
        Me.LabelControl18.Text = "Net Wt:"
        '
        'LNETWeight
        '
        Me.LNETWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LNETWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LNETWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LNETWeight.Dock = System.Windows.Forms.DockStyle.Right
        Me.LNETWeight.Location = New System.Drawing.Point(711, 2)
        Me.LNETWeight.Name = "LNETWeight"
        Me.LNETWeight.Size = New System.Drawing.Size(100, 29)
        Me.LNETWeight.TabIndex = 190
        Me.LNETWeight.Text = "0.00"
        '
        'PanelControl21
        '
        Me.PanelControl21.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl21.Appearance.Options.UseBackColor = True
        Me.PanelControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl21.Controls.Add(Me.LInvoicevalue)
        Me.PanelControl21.Controls.Add(Me.Label11)
        Me.PanelControl21.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl21.Location = New System.Drawing.Point(811, 2)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.PanelControl21.Size = New System.Drawing.Size(262, 29)
        Me.PanelControl21.TabIndex = 189
        '
        'LInvoicevalue
        '
        Me.LInvoicevalue.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LInvoicevalue.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInvoicevalue.Appearance.ForeColor = System.Drawing.Color.White
        Me.LInvoicevalue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LInvoicevalue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LInvoicevalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInvoicevalue.Location = New System.Drawing.Point(74, 0)
        Me.LInvoicevalue.Name = "LInvoicevalue"
        Me.LInvoicevalue.Size = New System.Drawing.Size(188, 28)
        Me.LInvoicevalue.TabIndex = 89
        Me.LInvoicevalue.Text = "0.00"
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 28)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "NETVALUE:"
        '
        'BTNDelete
        '
        Me.BTNDelete.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDelete.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNDelete.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNDelete.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNDelete.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNDelete.AutoEllipsis = True
        Me.BTNDelete.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDelete.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNDelete.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNDelete.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNDelete.LineVisible = True
        Me.BTNDelete.Location = New System.Drawing.Point(210, 2)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(66, 29)
        Me.BTNDelete.TabIndex = 172
        Me.BTNDelete.Text = "(D)elete"
        '
        'BTNReprint
        '
        Me.BTNReprint.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNReprint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNReprint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNReprint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNReprint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNReprint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNReprint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNReprint.AutoEllipsis = True
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNReprint.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNReprint.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNReprint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNReprint.LineVisible = True
        Me.BTNReprint.Location = New System.Drawing.Point(135, 2)
        Me.BTNReprint.Name = "BTNReprint"
        Me.BTNReprint.Size = New System.Drawing.Size(75, 29)
        Me.BTNReprint.TabIndex = 171
        Me.BTNReprint.Text = "(R)e Print"
        '
        'BTNPrint
        '
        Me.BTNPrint.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPrint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNPrint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNPrint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNPrint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNPrint.AutoEllipsis = True
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNPrint.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNPrint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNPrint.LineVisible = True
        Me.BTNPrint.Location = New System.Drawing.Point(68, 2)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(67, 29)
        Me.BTNPrint.TabIndex = 170
        Me.BTNPrint.Text = "(P)rint"
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSave.AutoEllipsis = True
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSave.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNSave.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSave.LineVisible = True
        Me.BTNSave.Location = New System.Drawing.Point(2, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(66, 29)
        Me.BTNSave.TabIndex = 169
        Me.BTNSave.Text = "(S)ave"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl3)
        Me.PanelControl4.Controls.Add(Me.GroupControl2)
        Me.PanelControl4.Controls.Add(Me.GroupControl1)
        Me.PanelControl4.Controls.Add(Me.GroupControl4)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 343)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1075, 156)
        Me.PanelControl4.TabIndex = 180
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Panel6)
        Me.GroupControl3.Controls.Add(Me.Panel27)
        Me.GroupControl3.Controls.Add(Me.Panel3)
        Me.GroupControl3.Controls.Add(Me.Panel2)
        Me.GroupControl3.Controls.Add(Me.Panel1)
        Me.GroupControl3.Controls.Add(Me.Panel11)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(299, 152)
        Me.GroupControl3.TabIndex = 197
        Me.GroupControl3.Text = "Personal Details"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.TCostcenter)
        Me.Panel6.Controls.Add(Me.LabelControl3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(2, 130)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(295, 20)
        Me.Panel6.TabIndex = 292
        '
        'TCostcenter
        '
        Me.TCostcenter.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCostcenter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TCostcenter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TCostcenter.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TCostcenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCostcenter.Location = New System.Drawing.Point(101, 0)
        Me.TCostcenter.Name = "TCostcenter"
        Me.TCostcenter.Size = New System.Drawing.Size(194, 20)
        Me.TCostcenter.TabIndex = 73
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(101, 20)
        Me.LabelControl3.TabIndex = 72
        Me.LabelControl3.Text = "Cost Center:"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.Controls.Add(Me.TMessage)
        Me.Panel27.Controls.Add(Me.F6_Message)
        Me.Panel27.Controls.Add(Me.LabelControl19)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Location = New System.Drawing.Point(2, 106)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(295, 24)
        Me.Panel27.TabIndex = 291
        '
        'TMessage
        '
        Me.TMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TMessage.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMessage.ForeColor = System.Drawing.Color.Black
        Me.TMessage.Location = New System.Drawing.Point(101, 0)
        Me.TMessage.Name = "TMessage"
        Me.TMessage.Size = New System.Drawing.Size(194, 24)
        Me.TMessage.TabIndex = 79
        Me.TMessage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'F6_Message
        '
        Me.F6_Message.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.F6_Message.Appearance.ForeColor = System.Drawing.Color.Black
        Me.F6_Message.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.F6_Message.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.F6_Message.Dock = System.Windows.Forms.DockStyle.Left
        Me.F6_Message.Location = New System.Drawing.Point(0, 0)
        Me.F6_Message.Name = "F6_Message"
        Me.F6_Message.Size = New System.Drawing.Size(101, 24)
        Me.F6_Message.TabIndex = 69
        Me.F6_Message.Text = "Message:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl19.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(295, 24)
        Me.LabelControl19.TabIndex = 56
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.LPhone)
        Me.Panel3.Controls.Add(Me.LabelControl7)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(2, 84)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(295, 22)
        Me.Panel3.TabIndex = 290
        '
        'LPhone
        '
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LPhone.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LPhone.Location = New System.Drawing.Point(101, 0)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(194, 22)
        Me.LPhone.TabIndex = 73
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(101, 22)
        Me.LabelControl7.TabIndex = 72
        Me.LabelControl7.Text = "Phone:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.LCity)
        Me.Panel2.Controls.Add(Me.LabelControl8)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 63)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(295, 21)
        Me.Panel2.TabIndex = 289
        '
        'LCity
        '
        Me.LCity.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCity.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LCity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LCity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LCity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCity.Location = New System.Drawing.Point(101, 0)
        Me.LCity.Name = "LCity"
        Me.LCity.Size = New System.Drawing.Size(194, 21)
        Me.LCity.TabIndex = 73
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(101, 21)
        Me.LabelControl8.TabIndex = 72
        Me.LabelControl8.Text = "City:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LAddress)
        Me.Panel1.Controls.Add(Me.LabelControl6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(295, 22)
        Me.Panel1.TabIndex = 288
        '
        'LAddress
        '
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAddress.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAddress.Location = New System.Drawing.Point(101, 0)
        Me.LAddress.Name = "LAddress"
        Me.LAddress.Size = New System.Drawing.Size(194, 22)
        Me.LAddress.TabIndex = 73
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(101, 22)
        Me.LabelControl6.TabIndex = 72
        Me.LabelControl6.Text = "Address:"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.LFullName)
        Me.Panel11.Controls.Add(Me.LabelControl4)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(2, 20)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(295, 21)
        Me.Panel11.TabIndex = 287
        '
        'LFullName
        '
        Me.LFullName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFullName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LFullName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LFullName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LFullName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LFullName.Location = New System.Drawing.Point(101, 0)
        Me.LFullName.Name = "LFullName"
        Me.LFullName.Size = New System.Drawing.Size(194, 21)
        Me.LFullName.TabIndex = 73
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 21)
        Me.LabelControl4.TabIndex = 72
        Me.LabelControl4.Text = "Name:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Panel12)
        Me.GroupControl2.Controls.Add(Me.LTerm)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(301, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(244, 152)
        Me.GroupControl2.TabIndex = 196
        Me.GroupControl2.Text = "Amount (F3)"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.Location)
        Me.Panel12.Controls.Add(Me.LabelControl24)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel12.Location = New System.Drawing.Point(2, 130)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(240, 20)
        Me.Panel12.TabIndex = 293
        '
        'Location
        '
        Me.Location.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Location.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Location.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Location.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Location.Location = New System.Drawing.Point(78, 0)
        Me.Location.Name = "Location"
        Me.Location.Size = New System.Drawing.Size(162, 20)
        Me.Location.TabIndex = 73
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl24.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(78, 20)
        Me.LabelControl24.TabIndex = 72
        Me.LabelControl24.Text = "F7.Location:"
        '
        'LTerm
        '
        Me.LTerm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LTerm.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTerm.ForeColor = System.Drawing.Color.Black
        Me.LTerm.Location = New System.Drawing.Point(2, 20)
        Me.LTerm.Name = "LTerm"
        Me.LTerm.Size = New System.Drawing.Size(240, 130)
        Me.LTerm.TabIndex = 292
        Me.LTerm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Panel8)
        Me.GroupControl1.Controls.Add(Me.Panel7)
        Me.GroupControl1.Controls.Add(Me.Panel26)
        Me.GroupControl1.Controls.Add(Me.Panel25)
        Me.GroupControl1.Controls.Add(Me.Panel24)
        Me.GroupControl1.Controls.Add(Me.Panel22)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(545, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(264, 152)
        Me.GroupControl1.TabIndex = 194
        Me.GroupControl1.Text = "Purchase Invoice Details (F4)"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.BillPcs)
        Me.Panel8.Controls.Add(Me.LabelControl5)
        Me.Panel8.Controls.Add(Me.BillWeight)
        Me.Panel8.Controls.Add(Me.LabelControl21)
        Me.Panel8.Controls.Add(Me.LabelControl22)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(2, 130)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(260, 21)
        Me.Panel8.TabIndex = 292
        '
        'BillPcs
        '
        Me.BillPcs.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillPcs.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.BillPcs.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BillPcs.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BillPcs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BillPcs.Location = New System.Drawing.Point(181, 0)
        Me.BillPcs.Name = "BillPcs"
        Me.BillPcs.Size = New System.Drawing.Size(79, 21)
        Me.BillPcs.TabIndex = 73
        Me.BillPcs.Text = "0.00"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.Location = New System.Drawing.Point(133, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 21)
        Me.LabelControl5.TabIndex = 72
        Me.LabelControl5.Text = "Pcs:"
        '
        'BillWeight
        '
        Me.BillWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillWeight.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.BillWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BillWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BillWeight.Dock = System.Windows.Forms.DockStyle.Left
        Me.BillWeight.Location = New System.Drawing.Point(57, 0)
        Me.BillWeight.Name = "BillWeight"
        Me.BillWeight.Size = New System.Drawing.Size(76, 21)
        Me.BillWeight.TabIndex = 71
        Me.BillWeight.Text = "0.00"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl21.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(57, 21)
        Me.LabelControl21.TabIndex = 69
        Me.LabelControl21.Text = "Weight:"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl22.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(260, 21)
        Me.LabelControl22.TabIndex = 56
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.Taxtype)
        Me.Panel7.Controls.Add(Me.LabelControl9)
        Me.Panel7.Controls.Add(Me.LabelControl20)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(2, 107)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(260, 23)
        Me.Panel7.TabIndex = 291
        '
        'Taxtype
        '
        Me.Taxtype.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Taxtype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Taxtype.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Taxtype.ForeColor = System.Drawing.Color.Black
        Me.Taxtype.Location = New System.Drawing.Point(57, 0)
        Me.Taxtype.Name = "Taxtype"
        Me.Taxtype.Size = New System.Drawing.Size(203, 23)
        Me.Taxtype.TabIndex = 80
        Me.Taxtype.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl9.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(57, 23)
        Me.LabelControl9.TabIndex = 70
        Me.LabelControl9.Text = "TaxType:"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl20.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(260, 23)
        Me.LabelControl20.TabIndex = 56
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.Controls.Add(Me.Purchasetype)
        Me.Panel26.Controls.Add(Me.LabelControl14)
        Me.Panel26.Controls.Add(Me.LabelControl15)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel26.Location = New System.Drawing.Point(2, 85)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(260, 22)
        Me.Panel26.TabIndex = 290
        '
        'Purchasetype
        '
        Me.Purchasetype.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Purchasetype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Purchasetype.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purchasetype.ForeColor = System.Drawing.Color.Black
        Me.Purchasetype.Location = New System.Drawing.Point(57, 0)
        Me.Purchasetype.Name = "Purchasetype"
        Me.Purchasetype.Size = New System.Drawing.Size(203, 22)
        Me.Purchasetype.TabIndex = 79
        Me.Purchasetype.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl14.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(57, 22)
        Me.LabelControl14.TabIndex = 69
        Me.LabelControl14.Text = "Type:"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(260, 22)
        Me.LabelControl15.TabIndex = 56
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.Controls.Add(Me.EstLInvoiceamount)
        Me.Panel25.Controls.Add(Me.LabelControl10)
        Me.Panel25.Controls.Add(Me.LabelControl12)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(2, 63)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(260, 22)
        Me.Panel25.TabIndex = 289
        '
        'EstLInvoiceamount
        '
        Me.EstLInvoiceamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EstLInvoiceamount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EstLInvoiceamount.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstLInvoiceamount.ForeColor = System.Drawing.Color.Black
        Me.EstLInvoiceamount.Location = New System.Drawing.Point(57, 0)
        Me.EstLInvoiceamount.Name = "EstLInvoiceamount"
        Me.EstLInvoiceamount.Size = New System.Drawing.Size(203, 22)
        Me.EstLInvoiceamount.TabIndex = 77
        Me.EstLInvoiceamount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl10.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(57, 22)
        Me.LabelControl10.TabIndex = 69
        Me.LabelControl10.Text = "Value:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl12.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(260, 22)
        Me.LabelControl12.TabIndex = 56
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Controls.Add(Me.RefDate)
        Me.Panel24.Controls.Add(Me.LabelControl13)
        Me.Panel24.Controls.Add(Me.LabelControl16)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(2, 42)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(260, 21)
        Me.Panel24.TabIndex = 288
        '
        'RefDate
        '
        Me.RefDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RefDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefDate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefDate.ForeColor = System.Drawing.Color.Black
        Me.RefDate.Location = New System.Drawing.Point(57, 0)
        Me.RefDate.Name = "RefDate"
        Me.RefDate.Size = New System.Drawing.Size(203, 21)
        Me.RefDate.TabIndex = 79
        Me.RefDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(57, 21)
        Me.LabelControl13.TabIndex = 69
        Me.LabelControl13.Text = "Date:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl16.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(260, 21)
        Me.LabelControl16.TabIndex = 56
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.RefVNO)
        Me.Panel22.Controls.Add(Me.F4_Invoicedetails)
        Me.Panel22.Controls.Add(Me.LabelControl17)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Location = New System.Drawing.Point(2, 20)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(260, 22)
        Me.Panel22.TabIndex = 287
        '
        'RefVNO
        '
        Me.RefVNO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RefVNO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefVNO.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefVNO.ForeColor = System.Drawing.Color.Black
        Me.RefVNO.Location = New System.Drawing.Point(57, 0)
        Me.RefVNO.Name = "RefVNO"
        Me.RefVNO.Size = New System.Drawing.Size(203, 22)
        Me.RefVNO.TabIndex = 77
        Me.RefVNO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'F4_Invoicedetails
        '
        Me.F4_Invoicedetails.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.F4_Invoicedetails.Appearance.ForeColor = System.Drawing.Color.Black
        Me.F4_Invoicedetails.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.F4_Invoicedetails.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.F4_Invoicedetails.Dock = System.Windows.Forms.DockStyle.Left
        Me.F4_Invoicedetails.Location = New System.Drawing.Point(0, 0)
        Me.F4_Invoicedetails.Name = "F4_Invoicedetails"
        Me.F4_Invoicedetails.Size = New System.Drawing.Size(57, 22)
        Me.F4_Invoicedetails.TabIndex = 69
        Me.F4_Invoicedetails.Text = "Bill No:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl17.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(260, 22)
        Me.LabelControl17.TabIndex = 56
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Panel9)
        Me.GroupControl4.Controls.Add(Me.Panel46)
        Me.GroupControl4.Controls.Add(Me.Panel15)
        Me.GroupControl4.Controls.Add(Me.Panel10)
        Me.GroupControl4.Controls.Add(Me.Panel20)
        Me.GroupControl4.Controls.Add(Me.Panel4)
        Me.GroupControl4.Controls.Add(Me.Panel5)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl4.Location = New System.Drawing.Point(809, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(264, 152)
        Me.GroupControl4.TabIndex = 193
        Me.GroupControl4.Text = "Bill Summary"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.LNetvalue)
        Me.Panel9.Controls.Add(Me.LabelControl11)
        Me.Panel9.Controls.Add(Me.LabelControl23)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(2, 133)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(260, 19)
        Me.Panel9.TabIndex = 138
        '
        'LNetvalue
        '
        Me.LNetvalue.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LNetvalue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNetvalue.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LNetvalue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LNetvalue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LNetvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LNetvalue.Location = New System.Drawing.Point(76, 0)
        Me.LNetvalue.Name = "LNetvalue"
        Me.LNetvalue.Size = New System.Drawing.Size(184, 19)
        Me.LNetvalue.TabIndex = 85
        Me.LNetvalue.Text = "0.00"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl11.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(76, 19)
        Me.LabelControl11.TabIndex = 84
        Me.LabelControl11.Text = "Net Value:"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl23.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(260, 19)
        Me.LabelControl23.TabIndex = 56
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.Controls.Add(Me.LTCS)
        Me.Panel46.Controls.Add(Me.Label40)
        Me.Panel46.Controls.Add(Me.Label21)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel46.Location = New System.Drawing.Point(2, 114)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(260, 19)
        Me.Panel46.TabIndex = 137
        '
        'LTCS
        '
        Me.LTCS.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LTCS.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTCS.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LTCS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTCS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTCS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTCS.Location = New System.Drawing.Point(76, 0)
        Me.LTCS.Name = "LTCS"
        Me.LTCS.Size = New System.Drawing.Size(184, 19)
        Me.LTCS.TabIndex = 85
        Me.LTCS.Text = "0.00"
        '
        'Label40
        '
        Me.Label40.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(76, 19)
        Me.Label40.TabIndex = 84
        Me.Label40.Text = "TCS Charge:"
        '
        'Label21
        '
        Me.Label21.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label21.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(260, 19)
        Me.Label21.TabIndex = 56
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.LNetamount)
        Me.Panel15.Controls.Add(Me.Label46)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.ForeColor = System.Drawing.Color.White
        Me.Panel15.Location = New System.Drawing.Point(2, 95)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(260, 19)
        Me.Panel15.TabIndex = 136
        '
        'LNetamount
        '
        Me.LNetamount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNetamount.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LNetamount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LNetamount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LNetamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LNetamount.Location = New System.Drawing.Point(76, 0)
        Me.LNetamount.Name = "LNetamount"
        Me.LNetamount.Size = New System.Drawing.Size(184, 19)
        Me.LNetamount.TabIndex = 72
        Me.LNetamount.Text = "0.00"
        '
        'Label46
        '
        Me.Label46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Label46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 19)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "Net Amount:"
        '
        'Label26
        '
        Me.Label26.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label26.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(260, 19)
        Me.Label26.TabIndex = 56
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.LHMTax)
        Me.Panel10.Controls.Add(Me.LabelControl26)
        Me.Panel10.Controls.Add(Me.LabelControl27)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(2, 73)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(260, 22)
        Me.Panel10.TabIndex = 135
        '
        'LHMTax
        '
        Me.LHMTax.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LHMTax.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LHMTax.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LHMTax.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LHMTax.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LHMTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LHMTax.Location = New System.Drawing.Point(76, 0)
        Me.LHMTax.Name = "LHMTax"
        Me.LHMTax.Size = New System.Drawing.Size(184, 22)
        Me.LHMTax.TabIndex = 85
        Me.LHMTax.Text = "0.00"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl26.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(76, 22)
        Me.LabelControl26.TabIndex = 84
        Me.LabelControl26.Text = "HM Tax:"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl27.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(260, 22)
        Me.LabelControl27.TabIndex = 56
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.LHMCharge)
        Me.Panel20.Controls.Add(Me.LabelControl35)
        Me.Panel20.Controls.Add(Me.LabelControl36)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(2, 54)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(260, 19)
        Me.Panel20.TabIndex = 134
        '
        'LHMCharge
        '
        Me.LHMCharge.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LHMCharge.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LHMCharge.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LHMCharge.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LHMCharge.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LHMCharge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LHMCharge.Location = New System.Drawing.Point(76, 0)
        Me.LHMCharge.Name = "LHMCharge"
        Me.LHMCharge.Size = New System.Drawing.Size(184, 19)
        Me.LHMCharge.TabIndex = 85
        Me.LHMCharge.Text = "0.00"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl35.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(76, 19)
        Me.LabelControl35.TabIndex = 84
        Me.LabelControl35.Text = "H.M Charge:"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl36.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(260, 19)
        Me.LabelControl36.TabIndex = 56
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.LTax)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(2, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(260, 18)
        Me.Panel4.TabIndex = 133
        '
        'LTax
        '
        Me.LTax.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LTax.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTax.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTax.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTax.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTax.Location = New System.Drawing.Point(76, 0)
        Me.LTax.Name = "LTax"
        Me.LTax.Size = New System.Drawing.Size(184, 18)
        Me.LTax.TabIndex = 72
        Me.LTax.Text = "0.00"
        '
        'Label6
        '
        Me.Label6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 18)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Tax:"
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label7.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(260, 18)
        Me.Label7.TabIndex = 56
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.LTaxable)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(2, 20)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(260, 16)
        Me.Panel5.TabIndex = 132
        '
        'LTaxable
        '
        Me.LTaxable.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LTaxable.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTaxable.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTaxable.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTaxable.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTaxable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTaxable.Location = New System.Drawing.Point(74, 0)
        Me.LTaxable.Name = "LTaxable"
        Me.LTaxable.Size = New System.Drawing.Size(186, 16)
        Me.LTaxable.TabIndex = 73
        Me.LTaxable.Text = "0.00"
        '
        'Label4
        '
        Me.Label4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 16)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Taxable:"
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label5.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(260, 16)
        Me.Label5.TabIndex = 56
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.PGrid)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1075, 291)
        Me.PanelControl5.TabIndex = 182
        '
        'PGrid
        '
        Me.PGrid.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PGrid.AllowUserToAddRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightYellow
        Me.PGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.PGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.PGrid.ColumnHeadersHeight = 33
        Me.PGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Barcode, Me.Product, Me.Remarks, Me.ProductType, Me.Pricetype, Me.Quantity, Me.Purity, Me.GrsWt, Me.LessWt, Me.NetWt, Me.Wastages, Me.WastagesRate, Me.Touch, Me.PureWeight, Me.PurchaseRate, Me.Stoneamount, Me.Mc, Me.Discount, Me.Additional, Me.Taxable, Me.Tax, Me.Taxamount, Me.HMRate, Me.HMGross, Me.HMTax, Me.HMTaxamount, Me.HMAmount, Me.Netamount, Me.TCS, Me.TCSAmt, Me.Netvalue, Me.EditButton})
        Me.PGrid.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.PGrid.Location = New System.Drawing.Point(0, 0)
        Me.PGrid.Name = "PGrid"
        Me.PGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PGrid.RowHeadersWidth = 50
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGrid.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.PGrid.RowTemplate.Height = 30
        Me.PGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.PGrid.Size = New System.Drawing.Size(1075, 291)
        Me.PGrid.TabIndex = 182
        '
        'Barcode
        '
        Me.Barcode.FillWeight = 7.0!
        Me.Barcode.HeaderText = "Item No"
        Me.Barcode.Name = "Barcode"
        '
        'Product
        '
        Me.Product.FillWeight = 20.0!
        Me.Product.HeaderText = "Product"
        Me.Product.Name = "Product"
        '
        'Remarks
        '
        Me.Remarks.FillWeight = 13.0!
        Me.Remarks.HeaderText = "Remarks"
        Me.Remarks.Name = "Remarks"
        '
        'ProductType
        '
        Me.ProductType.FillWeight = 8.0!
        Me.ProductType.HeaderText = "Type"
        Me.ProductType.Name = "ProductType"
        '
        'Pricetype
        '
        Me.Pricetype.FillWeight = 8.0!
        Me.Pricetype.HeaderText = "Pricetype"
        Me.Pricetype.Name = "Pricetype"
        Me.Pricetype.Visible = False
        '
        'Quantity
        '
        Me.Quantity.FillWeight = 8.0!
        Me.Quantity.HeaderText = "Pcs"
        Me.Quantity.Name = "Quantity"
        '
        'Purity
        '
        Me.Purity.FillWeight = 7.0!
        Me.Purity.HeaderText = "Purity"
        Me.Purity.Name = "Purity"
        Me.Purity.Visible = False
        '
        'GrsWt
        '
        Me.GrsWt.FillWeight = 10.0!
        Me.GrsWt.HeaderText = "Grs Wt"
        Me.GrsWt.Name = "GrsWt"
        '
        'LessWt
        '
        Me.LessWt.FillWeight = 8.0!
        Me.LessWt.HeaderText = "Less Wt"
        Me.LessWt.Name = "LessWt"
        '
        'NetWt
        '
        Me.NetWt.FillWeight = 10.0!
        Me.NetWt.HeaderText = "NetWt"
        Me.NetWt.Name = "NetWt"
        '
        'Wastages
        '
        Me.Wastages.FillWeight = 10.0!
        Me.Wastages.HeaderText = "Wa"
        Me.Wastages.Name = "Wastages"
        Me.Wastages.Visible = False
        '
        'WastagesRate
        '
        Me.WastagesRate.FillWeight = 5.0!
        Me.WastagesRate.HeaderText = "Wa %"
        Me.WastagesRate.Name = "WastagesRate"
        '
        'Touch
        '
        Me.Touch.FillWeight = 6.0!
        Me.Touch.HeaderText = "Tou ch%"
        Me.Touch.Name = "Touch"
        '
        'PureWeight
        '
        Me.PureWeight.FillWeight = 10.0!
        Me.PureWeight.HeaderText = "Pr Wt"
        Me.PureWeight.Name = "PureWeight"
        '
        'PurchaseRate
        '
        Me.PurchaseRate.FillWeight = 10.0!
        Me.PurchaseRate.HeaderText = "Rate"
        Me.PurchaseRate.Name = "PurchaseRate"
        '
        'Stoneamount
        '
        Me.Stoneamount.FillWeight = 8.0!
        Me.Stoneamount.HeaderText = "St Amt"
        Me.Stoneamount.Name = "Stoneamount"
        '
        'Mc
        '
        Me.Mc.FillWeight = 10.0!
        Me.Mc.HeaderText = "MC"
        Me.Mc.Name = "Mc"
        '
        'Discount
        '
        Me.Discount.FillWeight = 7.0!
        Me.Discount.HeaderText = "Disc"
        Me.Discount.Name = "Discount"
        '
        'Additional
        '
        Me.Additional.FillWeight = 7.0!
        Me.Additional.HeaderText = "Add"
        Me.Additional.Name = "Additional"
        '
        'Taxable
        '
        Me.Taxable.FillWeight = 10.0!
        Me.Taxable.HeaderText = "Taxable"
        Me.Taxable.Name = "Taxable"
        '
        'Tax
        '
        Me.Tax.FillWeight = 8.0!
        Me.Tax.HeaderText = "Tax %"
        Me.Tax.Name = "Tax"
        '
        'Taxamount
        '
        Me.Taxamount.FillWeight = 10.0!
        Me.Taxamount.HeaderText = "Taxamount"
        Me.Taxamount.Name = "Taxamount"
        Me.Taxamount.Visible = False
        '
        'HMRate
        '
        Me.HMRate.FillWeight = 10.0!
        Me.HMRate.HeaderText = "HMRate"
        Me.HMRate.Name = "HMRate"
        Me.HMRate.Visible = False
        '
        'HMGross
        '
        Me.HMGross.FillWeight = 10.0!
        Me.HMGross.HeaderText = "HMGross"
        Me.HMGross.Name = "HMGross"
        Me.HMGross.Visible = False
        '
        'HMTax
        '
        Me.HMTax.FillWeight = 10.0!
        Me.HMTax.HeaderText = "HMTax"
        Me.HMTax.Name = "HMTax"
        Me.HMTax.Visible = False
        '
        'HMTaxamount
        '
        Me.HMTaxamount.FillWeight = 10.0!
        Me.HMTaxamount.HeaderText = "HMTaxAmt"
        Me.HMTaxamount.Name = "HMTaxamount"
        Me.HMTaxamount.Visible = False
        '
        'HMAmount
        '
        Me.HMAmount.FillWeight = 10.0!
        Me.HMAmount.HeaderText = "HM Amt"
        Me.HMAmount.Name = "HMAmount"
        '
        'Netamount
        '
        Me.Netamount.FillWeight = 15.0!
        Me.Netamount.HeaderText = "Netamount"
        Me.Netamount.Name = "Netamount"
        '
        'TCS
        '
        Me.TCS.FillWeight = 5.0!
        Me.TCS.HeaderText = "Tcs %"
        Me.TCS.Name = "TCS"
        '
        'TCSAmt
        '
        Me.TCSAmt.FillWeight = 10.0!
        Me.TCSAmt.HeaderText = "TCS Amt"
        Me.TCSAmt.Name = "TCSAmt"
        Me.TCSAmt.Visible = False
        '
        'Netvalue
        '
        Me.Netvalue.FillWeight = 10.0!
        Me.Netvalue.HeaderText = "Netvalue"
        Me.Netvalue.Name = "Netvalue"
        Me.Netvalue.Visible = False
        '
        'EditButton
        '
        Me.EditButton.FillWeight = 7.0!
        Me.EditButton.HeaderText = "Edit"
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EditButton.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'frmPurchaseinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1075, 532)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.KeyPreview = True
        Me.Name = "frmPurchaseinfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Master_Sales_Jwellary"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TLG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
