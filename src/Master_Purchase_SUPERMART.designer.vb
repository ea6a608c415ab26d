Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Partial Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Master_Purchase_SUPERMART))
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CMsOPtion = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNBarcodePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_SinglelineBarcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNSaveTemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditProduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditBatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMSDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.InsertLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNFill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Newinvoice = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoEnterColumn1 = New SelnoNix.NoEnterColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.CGrid = New SelnoNix.MyDataGridView()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.LInvoiceamount = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.CashDiscounttxt = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.NetAmountLBL = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.TaxLBL = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.GrossLBL = New System.Windows.Forms.Label()
        Me.LMrpValue = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.DiscountLBL = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LWeight = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.QuantityLBL = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.LInvoicevalue = New System.Windows.Forms.Label()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Type = New System.Windows.Forms.Label()
        Me.Salestype = New System.Windows.Forms.Label()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Local_UserID = New System.Windows.Forms.Label()
        Me.BTN_Local_CompanyID = New System.Windows.Forms.Label()
        Me.F4_Invoicedetails = New DevExpress.XtraEditors.GroupControl()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.CommodityCode = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.EstNetamountLBL = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.RefDate = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.RefVNO = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.F6_Message = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.TInvoice = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.TDate = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LAcccountinformation = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.LBalance = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.TAccount = New System.Windows.Forms.Label()
        Me.LAccount = New System.Windows.Forms.Label()
        Me.TMessage = New System.Windows.Forms.Label()
        Me.TopPanel = New DevExpress.XtraEditors.PanelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSearch = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Refresh = New DevExpress.XtraEditors.LabelControl()
        Me.BTNCancel = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNew = New DevExpress.XtraEditors.LabelControl()
        Me.BPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PGrid = New SelnoNix.MyDataGridView()
        Me.CID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Shortname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BENEFIT = New SelnoNix.NoEnterColumn()
        Me.Product = New SelnoNix.NoEnterColumn()
        Me.BatchNO = New SelnoNix.NoEnterColumn()
        Me.Unit = New SelnoNix.NoEnterColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HUID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRICELIST = New SelnoNix.NoEnterColumn()
        Me.UnitQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOCATION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BALANCEQTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Inclrate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRPRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Package = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreeProduct = New SelnoNix.NoEnterColumn()
        Me.FreeProductQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weightscale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExDuty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExDutyAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Variance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDeliveryVNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gross = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAX = New SelnoNix.NoEnterColumn()
        Me.TAXAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiffGain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OldSPLRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPattern = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BStyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remarks1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BExpiryDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMFRDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BComment3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.splinclrate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.deductionrate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.deductionamount1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.othercostrate1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.othercostamount1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.othercostrate2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.othercostamount2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OldStockbal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CessRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cessamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pricetype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.CMsOPtion.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.RPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RPanel.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.CGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.F4_Invoicedetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.F4_Invoicedetails.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel27.SuspendLayout()
        CType(Me.F6_Message, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TopPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopPanel.SuspendLayout()
        CType(Me.BPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BPanel.SuspendLayout()
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMS
        '
        Me.CMS.Name = "CMS"
        Me.CMS.Size = New System.Drawing.Size(61, 4)
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.4!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.6!))
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox1, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(91, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(106, 22)
        Me.TextBox1.TabIndex = 22
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(107, 22)
        Me.TextBox2.TabIndex = 21
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.4!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.4!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'Panel17
        '
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(200, 100)
        Me.Panel17.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 100)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "F_Qty"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(71, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(121, 22)
        Me.TextBox3.TabIndex = 10
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMsOPtion
        '
        Me.CMsOPtion.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNBarcodePrint, Me.BTN_SinglelineBarcode, Me.ToolStripSeparator1, Me.BTNSaveTemplate, Me.ToolStripSeparator4, Me.EditProduct, Me.EditBatch, Me.ToolStripSeparator2, Me.CMSDelete, Me.ToolStripSeparator3, Me.InsertLineToolStripMenuItem, Me.GridAdjustmentToolStripMenuItem})
        Me.CMsOPtion.Name = "Goto_CMS"
        Me.CMsOPtion.Size = New System.Drawing.Size(206, 204)
        '
        'BTNBarcodePrint
        '
        Me.BTNBarcodePrint.Name = "BTNBarcodePrint"
        Me.BTNBarcodePrint.Size = New System.Drawing.Size(205, 22)
        Me.BTNBarcodePrint.Text = "Barcode Print"
        '
        'BTN_SinglelineBarcode
        '
        Me.BTN_SinglelineBarcode.Name = "BTN_SinglelineBarcode"
        Me.BTN_SinglelineBarcode.Size = New System.Drawing.Size(205, 22)
        Me.BTN_SinglelineBarcode.Text = "Single Line Barcode Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(202, 6)
        '
        'BTNSaveTemplate
        '
        Me.BTNSaveTemplate.Name = "BTNSaveTemplate"
        Me.BTNSaveTemplate.Size = New System.Drawing.Size(205, 22)
        Me.BTNSaveTemplate.Text = "Template"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(202, 6)
        '
        'EditProduct
        '
        Me.EditProduct.Name = "EditProduct"
        Me.EditProduct.Size = New System.Drawing.Size(205, 22)
        Me.EditProduct.Text = "Edit Product"
        '
        'EditBatch
        '
        Me.EditBatch.Name = "EditBatch"
        Me.EditBatch.Size = New System.Drawing.Size(205, 22)
        Me.EditBatch.Text = "Edit Batch"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(202, 6)
        '
        'CMSDelete
        '
        Me.CMSDelete.Name = "CMSDelete"
        Me.CMSDelete.Size = New System.Drawing.Size(205, 22)
        Me.CMSDelete.Text = "DELETE"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(202, 6)
        '
        'InsertLineToolStripMenuItem
        '
        Me.InsertLineToolStripMenuItem.Name = "InsertLineToolStripMenuItem"
        Me.InsertLineToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.InsertLineToolStripMenuItem.Text = "Insert Line"
        '
        'GridAdjustmentToolStripMenuItem
        '
        Me.GridAdjustmentToolStripMenuItem.Name = "GridAdjustmentToolStripMenuItem"
        Me.GridAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.GridAdjustmentToolStripMenuItem.Text = "Grid Adjustment"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNFill})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(90, 26)
        '
        'BTNFill
        '
        Me.BTNFill.Name = "BTNFill"
        Me.BTNFill.Size = New System.Drawing.Size(89, 22)
        Me.BTNFill.Text = "Fill"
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Com"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 128
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Package"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 55
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Discount"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 53
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Batch"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Expiry"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 47
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn9.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn10.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn11.HeaderText = "Free"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn12.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 45
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn13.HeaderText = "NetAmount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 75
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn14.HeaderText = "NetAmount"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn15.HeaderText = "NetAmount"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 120
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn16.HeaderText = "NETAMOUNT"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'NoEnterColumn1
        '
        Me.NoEnterColumn1.HeaderText = "Product"
        Me.NoEnterColumn1.Name = "NoEnterColumn1"
        Me.NoEnterColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NoEnterColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.NoEnterColumn1.Width = 160
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn17.HeaderText = "Received Amount"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 113
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "ChequeNo"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 112
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "BankName"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 113
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn21.HeaderText = "Pending Amount"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 150
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn22.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 250
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn23.HeaderText = "TowardVNO"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn23.Width = 150
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn24.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn25.HeaderText = "CID"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 113
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn26.HeaderText = "PID"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 112
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "CollectionDate"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn27.Width = 112
        '
        'RPanel
        '
        Me.RPanel.Controls.Add(Me.PanelControl6)
        Me.RPanel.Controls.Add(Me.PanelControl7)
        Me.RPanel.Controls.Add(Me.PanelControl8)
        Me.RPanel.Controls.Add(Me.PanelControl9)
        Me.RPanel.Controls.Add(Me.PanelControl10)
        Me.RPanel.Controls.Add(Me.F4_Invoicedetails)
        Me.RPanel.Controls.Add(Me.F6_Message)
        Me.RPanel.Controls.Add(Me.PanelControl5)
        Me.RPanel.Controls.Add(Me.PanelControl4)
        Me.RPanel.Controls.Add(Me.PanelControl3)
        Me.RPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RPanel.Location = New System.Drawing.Point(866, 0)
        Me.RPanel.Name = "RPanel"
        Me.RPanel.Size = New System.Drawing.Size(280, 748)
        Me.RPanel.TabIndex = 143
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.CGrid)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(2, 181)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(276, 190)
        Me.PanelControl6.TabIndex = 18
        '
        'CGrid
        '
        Me.CGrid.AccessibleDescription = "212, 232, 252"
        Me.CGrid.AllowUserToAddRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.LightYellow
        Me.CGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.CGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.CGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.CGrid.ColumnHeadersHeight = 25
        Me.CGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.CGrid.ColumnHeadersVisible = False
        Me.CGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.CGrid.Location = New System.Drawing.Point(2, 2)
        Me.CGrid.Name = "CGrid"
        Me.CGrid.ReadOnly = True
        Me.CGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.CGrid.RowHeadersVisible = False
        Me.CGrid.RowHeadersWidth = 60
        Me.CGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        Me.CGrid.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.CGrid.RowTemplate.Height = 20
        Me.CGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CGrid.Size = New System.Drawing.Size(272, 186)
        Me.CGrid.TabIndex = 142
        '
        'PanelControl7
        '
        Me.PanelControl7.AutoSize = True
        Me.PanelControl7.Controls.Add(Me.Panel23)
        Me.PanelControl7.Controls.Add(Me.Panel34)
        Me.PanelControl7.Controls.Add(Me.Panel15)
        Me.PanelControl7.Controls.Add(Me.Panel39)
        Me.PanelControl7.Controls.Add(Me.Panel38)
        Me.PanelControl7.Controls.Add(Me.Panel16)
        Me.PanelControl7.Controls.Add(Me.Panel6)
        Me.PanelControl7.Controls.Add(Me.Panel5)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Location = New System.Drawing.Point(2, 371)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(276, 162)
        Me.PanelControl7.TabIndex = 17
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Controls.Add(Me.LInvoiceamount)
        Me.Panel23.Controls.Add(Me.Label11)
        Me.Panel23.Controls.Add(Me.Label47)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(2, 143)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(272, 17)
        Me.Panel23.TabIndex = 262
        '
        'LInvoiceamount
        '
        Me.LInvoiceamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInvoiceamount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LInvoiceamount.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInvoiceamount.ForeColor = System.Drawing.Color.Brown
        Me.LInvoiceamount.Location = New System.Drawing.Point(94, 0)
        Me.LInvoiceamount.Name = "LInvoiceamount"
        Me.LInvoiceamount.Size = New System.Drawing.Size(178, 17)
        Me.LInvoiceamount.TabIndex = 72
        Me.LInvoiceamount.Text = "0.00"
        Me.LInvoiceamount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 17)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "Invoicevalue:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(0, 15)
        Me.Label47.TabIndex = 56
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.CashDiscounttxt)
        Me.Panel34.Controls.Add(Me.Label29)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(2, 122)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(272, 21)
        Me.Panel34.TabIndex = 261
        '
        'CashDiscounttxt
        '
        Me.CashDiscounttxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CashDiscounttxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashDiscounttxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashDiscounttxt.ForeColor = System.Drawing.Color.Blue
        Me.CashDiscounttxt.Location = New System.Drawing.Point(95, 0)
        Me.CashDiscounttxt.Name = "CashDiscounttxt"
        Me.CashDiscounttxt.Size = New System.Drawing.Size(177, 21)
        Me.CashDiscounttxt.TabIndex = 76
        Me.CashDiscounttxt.Text = "0.00"
        Me.CashDiscounttxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(95, 21)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "(F8)Discount:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Controls.Add(Me.NetAmountLBL)
        Me.Panel15.Controls.Add(Me.Label46)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(2, 102)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(272, 20)
        Me.Panel15.TabIndex = 260
        '
        'NetAmountLBL
        '
        Me.NetAmountLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetAmountLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NetAmountLBL.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetAmountLBL.ForeColor = System.Drawing.Color.Black
        Me.NetAmountLBL.Location = New System.Drawing.Point(95, 0)
        Me.NetAmountLBL.Name = "NetAmountLBL"
        Me.NetAmountLBL.Size = New System.Drawing.Size(177, 20)
        Me.NetAmountLBL.TabIndex = 72
        Me.NetAmountLBL.Text = "0.00"
        Me.NetAmountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 20)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "Netamount:"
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
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.TaxLBL)
        Me.Panel39.Controls.Add(Me.Label25)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel39.Location = New System.Drawing.Point(2, 82)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(272, 20)
        Me.Panel39.TabIndex = 259
        '
        'TaxLBL
        '
        Me.TaxLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaxLBL.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxLBL.ForeColor = System.Drawing.Color.Black
        Me.TaxLBL.Location = New System.Drawing.Point(95, 0)
        Me.TaxLBL.Name = "TaxLBL"
        Me.TaxLBL.Size = New System.Drawing.Size(177, 20)
        Me.TaxLBL.TabIndex = 83
        Me.TaxLBL.Text = "0.00"
        Me.TaxLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 20)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Tax:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.GrossLBL)
        Me.Panel38.Controls.Add(Me.LMrpValue)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel38.Location = New System.Drawing.Point(2, 62)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(272, 20)
        Me.Panel38.TabIndex = 258
        '
        'GrossLBL
        '
        Me.GrossLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrossLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GrossLBL.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!)
        Me.GrossLBL.ForeColor = System.Drawing.Color.Black
        Me.GrossLBL.Location = New System.Drawing.Point(95, 0)
        Me.GrossLBL.Name = "GrossLBL"
        Me.GrossLBL.Size = New System.Drawing.Size(177, 20)
        Me.GrossLBL.TabIndex = 76
        Me.GrossLBL.Text = "0.00"
        Me.GrossLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LMrpValue
        '
        Me.LMrpValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.LMrpValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LMrpValue.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LMrpValue.ForeColor = System.Drawing.Color.Black
        Me.LMrpValue.Location = New System.Drawing.Point(0, 0)
        Me.LMrpValue.Name = "LMrpValue"
        Me.LMrpValue.Size = New System.Drawing.Size(95, 20)
        Me.LMrpValue.TabIndex = 74
        Me.LMrpValue.Text = "Gross:"
        Me.LMrpValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.DiscountLBL)
        Me.Panel16.Controls.Add(Me.Label50)
        Me.Panel16.Controls.Add(Me.Label53)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(2, 42)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(272, 20)
        Me.Panel16.TabIndex = 257
        '
        'DiscountLBL
        '
        Me.DiscountLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiscountLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiscountLBL.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountLBL.ForeColor = System.Drawing.Color.Black
        Me.DiscountLBL.Location = New System.Drawing.Point(95, 0)
        Me.DiscountLBL.Name = "DiscountLBL"
        Me.DiscountLBL.Size = New System.Drawing.Size(177, 20)
        Me.DiscountLBL.TabIndex = 77
        Me.DiscountLBL.Text = "0.00"
        Me.DiscountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(95, 20)
        Me.Label50.TabIndex = 72
        Me.Label50.Text = "Discount:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(0, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(0, 15)
        Me.Label53.TabIndex = 56
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.LWeight)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(2, 22)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(272, 20)
        Me.Panel6.TabIndex = 256
        '
        'LWeight
        '
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LWeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LWeight.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWeight.ForeColor = System.Drawing.Color.Black
        Me.LWeight.Location = New System.Drawing.Point(95, 0)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Size = New System.Drawing.Size(177, 20)
        Me.LWeight.TabIndex = 79
        Me.LWeight.Text = "0.00"
        Me.LWeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(0, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(95, 20)
        Me.Label42.TabIndex = 72
        Me.Label42.Text = "Weight:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(0, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(0, 15)
        Me.Label43.TabIndex = 56
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.QuantityLBL)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(2, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(272, 20)
        Me.Panel5.TabIndex = 255
        '
        'QuantityLBL
        '
        Me.QuantityLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QuantityLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuantityLBL.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityLBL.ForeColor = System.Drawing.Color.Black
        Me.QuantityLBL.Location = New System.Drawing.Point(93, 0)
        Me.QuantityLBL.Name = "QuantityLBL"
        Me.QuantityLBL.Size = New System.Drawing.Size(179, 20)
        Me.QuantityLBL.TabIndex = 77
        Me.QuantityLBL.Text = "0.00"
        Me.QuantityLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(93, 20)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "Qty:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 15)
        Me.Label37.TabIndex = 56
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.LInvoicevalue)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl8.Location = New System.Drawing.Point(2, 533)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(276, 36)
        Me.PanelControl8.TabIndex = 16
        '
        'LInvoicevalue
        '
        Me.LInvoicevalue.BackColor = System.Drawing.Color.Transparent
        Me.LInvoicevalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInvoicevalue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LInvoicevalue.Font = New System.Drawing.Font("Arial Rounded MT Bold", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInvoicevalue.ForeColor = System.Drawing.Color.Black
        Me.LInvoicevalue.Location = New System.Drawing.Point(2, 2)
        Me.LInvoicevalue.Name = "LInvoicevalue"
        Me.LInvoicevalue.Size = New System.Drawing.Size(272, 32)
        Me.LInvoicevalue.TabIndex = 71
        Me.LInvoicevalue.Text = "0.00"
        Me.LInvoicevalue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.BTN_Type)
        Me.PanelControl9.Controls.Add(Me.Salestype)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl9.Location = New System.Drawing.Point(2, 569)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(276, 20)
        Me.PanelControl9.TabIndex = 15
        '
        'BTN_Type
        '
        Me.BTN_Type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_Type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Type.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.BTN_Type.ForeColor = System.Drawing.Color.Black
        Me.BTN_Type.Location = New System.Drawing.Point(141, 2)
        Me.BTN_Type.Name = "BTN_Type"
        Me.BTN_Type.Size = New System.Drawing.Size(133, 16)
        Me.BTN_Type.TabIndex = 74
        Me.BTN_Type.Text = "type"
        Me.BTN_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Salestype
        '
        Me.Salestype.Dock = System.Windows.Forms.DockStyle.Left
        Me.Salestype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Salestype.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Salestype.ForeColor = System.Drawing.Color.Black
        Me.Salestype.Location = New System.Drawing.Point(2, 2)
        Me.Salestype.Name = "Salestype"
        Me.Salestype.Size = New System.Drawing.Size(139, 16)
        Me.Salestype.TabIndex = 71
        Me.Salestype.Text = "SUPERMART"
        Me.Salestype.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.BTN_Local_UserID)
        Me.PanelControl10.Controls.Add(Me.BTN_Local_CompanyID)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl10.Location = New System.Drawing.Point(2, 589)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(276, 31)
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
        Me.BTN_Local_UserID.Size = New System.Drawing.Size(151, 27)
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
        Me.BTN_Local_CompanyID.Size = New System.Drawing.Size(121, 27)
        Me.BTN_Local_CompanyID.TabIndex = 71
        Me.BTN_Local_CompanyID.Text = "Company name"
        Me.BTN_Local_CompanyID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F4_Invoicedetails
        '
        Me.F4_Invoicedetails.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4_Invoicedetails.AppearanceCaption.Options.UseFont = True
        Me.F4_Invoicedetails.AutoSize = True
        Me.F4_Invoicedetails.Controls.Add(Me.Panel37)
        Me.F4_Invoicedetails.Controls.Add(Me.Panel27)
        Me.F4_Invoicedetails.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.F4_Invoicedetails.Location = New System.Drawing.Point(2, 620)
        Me.F4_Invoicedetails.Name = "F4_Invoicedetails"
        Me.F4_Invoicedetails.Size = New System.Drawing.Size(276, 63)
        Me.F4_Invoicedetails.TabIndex = 13
        Me.F4_Invoicedetails.Text = "F4.Invoice Details"
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Panel37.Controls.Add(Me.CommodityCode)
        Me.Panel37.Controls.Add(Me.Label44)
        Me.Panel37.Controls.Add(Me.EstNetamountLBL)
        Me.Panel37.Controls.Add(Me.Label54)
        Me.Panel37.Controls.Add(Me.Label55)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel37.Location = New System.Drawing.Point(2, 41)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(272, 20)
        Me.Panel37.TabIndex = 259
        '
        'CommodityCode
        '
        Me.CommodityCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommodityCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CommodityCode.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommodityCode.ForeColor = System.Drawing.Color.Black
        Me.CommodityCode.Location = New System.Drawing.Point(176, 0)
        Me.CommodityCode.Name = "CommodityCode"
        Me.CommodityCode.Size = New System.Drawing.Size(96, 20)
        Me.CommodityCode.TabIndex = 78
        Me.CommodityCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(140, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(36, 20)
        Me.Label44.TabIndex = 77
        Me.Label44.Text = "Type:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EstNetamountLBL
        '
        Me.EstNetamountLBL.Dock = System.Windows.Forms.DockStyle.Left
        Me.EstNetamountLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EstNetamountLBL.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstNetamountLBL.ForeColor = System.Drawing.Color.Black
        Me.EstNetamountLBL.Location = New System.Drawing.Point(46, 0)
        Me.EstNetamountLBL.Name = "EstNetamountLBL"
        Me.EstNetamountLBL.Size = New System.Drawing.Size(94, 20)
        Me.EstNetamountLBL.TabIndex = 76
        Me.EstNetamountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(46, 20)
        Me.Label54.TabIndex = 75
        Me.Label54.Text = "Value:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(0, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(0, 15)
        Me.Label55.TabIndex = 56
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.Controls.Add(Me.RefDate)
        Me.Panel27.Controls.Add(Me.Label40)
        Me.Panel27.Controls.Add(Me.RefVNO)
        Me.Panel27.Controls.Add(Me.Label20)
        Me.Panel27.Controls.Add(Me.Label38)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Location = New System.Drawing.Point(2, 21)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(272, 20)
        Me.Panel27.TabIndex = 257
        '
        'RefDate
        '
        Me.RefDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RefDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefDate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefDate.ForeColor = System.Drawing.Color.Black
        Me.RefDate.Location = New System.Drawing.Point(176, 0)
        Me.RefDate.Name = "RefDate"
        Me.RefDate.Size = New System.Drawing.Size(96, 20)
        Me.RefDate.TabIndex = 78
        Me.RefDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(140, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(36, 20)
        Me.Label40.TabIndex = 77
        Me.Label40.Text = "Date:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefVNO
        '
        Me.RefVNO.Dock = System.Windows.Forms.DockStyle.Left
        Me.RefVNO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefVNO.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefVNO.ForeColor = System.Drawing.Color.Black
        Me.RefVNO.Location = New System.Drawing.Point(46, 0)
        Me.RefVNO.Name = "RefVNO"
        Me.RefVNO.Size = New System.Drawing.Size(94, 20)
        Me.RefVNO.TabIndex = 76
        Me.RefVNO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 20)
        Me.Label20.TabIndex = 75
        Me.Label20.Text = "Bill No:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(0, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(0, 15)
        Me.Label38.TabIndex = 56
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'F6_Message
        '
        Me.F6_Message.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.F6_Message.AppearanceCaption.Options.UseFont = True
        Me.F6_Message.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.F6_Message.Location = New System.Drawing.Point(2, 683)
        Me.F6_Message.Name = "F6_Message"
        Me.F6_Message.Size = New System.Drawing.Size(276, 63)
        Me.F6_Message.TabIndex = 12
        Me.F6_Message.Text = "F6.Message"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TInvoice)
        Me.PanelControl5.Controls.Add(Me.Panel22)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 128)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(276, 53)
        Me.PanelControl5.TabIndex = 2
        '
        'TInvoice
        '
        Me.TInvoice.BackColor = System.Drawing.Color.Transparent
        Me.TInvoice.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TInvoice.Font = New System.Drawing.Font("Arial Rounded MT Bold", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TInvoice.ForeColor = System.Drawing.Color.Brown
        Me.TInvoice.Location = New System.Drawing.Point(2, 2)
        Me.TInvoice.Name = "TInvoice"
        Me.TInvoice.Size = New System.Drawing.Size(272, 29)
        Me.TInvoice.TabIndex = 225
        Me.TInvoice.Text = "vno"
        Me.TInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.TDate)
        Me.Panel22.Controls.Add(Me.Label81)
        Me.Panel22.Controls.Add(Me.Label45)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel22.Location = New System.Drawing.Point(2, 31)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(272, 20)
        Me.Panel22.TabIndex = 224
        '
        'TDate
        '
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TDate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.TDate.ForeColor = System.Drawing.Color.Green
        Me.TDate.Location = New System.Drawing.Point(42, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(230, 20)
        Me.TDate.TabIndex = 72
        Me.TDate.Text = "Sunday , 17 , May , 2015"
        Me.TDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label81.ForeColor = System.Drawing.Color.Green
        Me.Label81.Location = New System.Drawing.Point(0, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(42, 20)
        Me.Label81.TabIndex = 71
        Me.Label81.Text = "(F9)  "
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(0, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 15)
        Me.Label45.TabIndex = 56
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.LAcccountinformation)
        Me.PanelControl4.Controls.Add(Me.Panel20)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 29)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(276, 99)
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
        Me.LAcccountinformation.Size = New System.Drawing.Size(272, 75)
        Me.LAcccountinformation.TabIndex = 227
        Me.LAcccountinformation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.LBalance)
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Controls.Add(Me.Label39)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel20.Location = New System.Drawing.Point(2, 77)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(272, 20)
        Me.Panel20.TabIndex = 226
        '
        'LBalance
        '
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LBalance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.ForeColor = System.Drawing.Color.Black
        Me.LBalance.Location = New System.Drawing.Point(121, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(151, 20)
        Me.LBalance.TabIndex = 70
        Me.LBalance.Text = "0.00"
        Me.LBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(0, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(121, 20)
        Me.Label36.TabIndex = 69
        Me.Label36.Text = "Balance:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(0, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(0, 15)
        Me.Label39.TabIndex = 56
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TAccount)
        Me.PanelControl3.Controls.Add(Me.LAccount)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(276, 27)
        Me.PanelControl3.TabIndex = 0
        '
        'TAccount
        '
        Me.TAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAccount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TAccount.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.TAccount.ForeColor = System.Drawing.Color.Black
        Me.TAccount.Location = New System.Drawing.Point(99, 2)
        Me.TAccount.Name = "TAccount"
        Me.TAccount.Size = New System.Drawing.Size(175, 23)
        Me.TAccount.TabIndex = 72
        Me.TAccount.Text = "Supplier"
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
        Me.LAccount.Size = New System.Drawing.Size(97, 23)
        Me.LAccount.TabIndex = 71
        Me.LAccount.Text = "(F1):Supplier:"
        Me.LAccount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TMessage
        '
        Me.TMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TMessage.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.TMessage.ForeColor = System.Drawing.Color.Black
        Me.TMessage.Location = New System.Drawing.Point(2, 21)
        Me.TMessage.Name = "TMessage"
        Me.TMessage.Size = New System.Drawing.Size(272, 40)
        Me.TMessage.TabIndex = 215
        Me.TMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TopPanel
        '
        Me.TopPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TopPanel.Appearance.Options.UseBackColor = True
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
        Me.TopPanel.Location = New System.Drawing.Point(0, 721)
        Me.TopPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.TopPanel.Size = New System.Drawing.Size(866, 27)
        Me.TopPanel.TabIndex = 144
        '
        'LStatus
        '
        Me.LStatus.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Location = New System.Drawing.Point(509, 7)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(282, 18)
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
        Me.BTNSearch.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTNSearch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSearch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNSearch.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTNSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSearch.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.BTNSearch.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSearch.LineVisible = True
        Me.BTNSearch.Location = New System.Drawing.Point(791, 7)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(73, 18)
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
        Me.BTN_Refresh.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTN_Refresh.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Refresh.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_Refresh.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTN_Refresh.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Refresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Refresh.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTN_Refresh.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTN_Refresh.LineVisible = True
        Me.BTN_Refresh.Location = New System.Drawing.Point(437, 7)
        Me.BTN_Refresh.Name = "BTN_Refresh"
        Me.BTN_Refresh.Size = New System.Drawing.Size(72, 18)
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
        Me.BTNCancel.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTNCancel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNCancel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNCancel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTNCancel.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNCancel.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNCancel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNCancel.LineVisible = True
        Me.BTNCancel.Location = New System.Drawing.Point(360, 7)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(77, 18)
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
        Me.BTNPrint.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNPrint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTNPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNPrint.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNPrint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNPrint.LineVisible = True
        Me.BTNPrint.Location = New System.Drawing.Point(292, 7)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(68, 18)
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
        Me.BTNReprint.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTNReprint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNReprint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTNReprint.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNReprint.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNReprint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNReprint.LineVisible = True
        Me.BTNReprint.Location = New System.Drawing.Point(216, 7)
        Me.BTNReprint.Name = "BTNReprint"
        Me.BTNReprint.Size = New System.Drawing.Size(76, 18)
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
        Me.BTNDELETE.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTNDELETE.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNDELETE.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNDELETE.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNDELETE.LineVisible = True
        Me.BTNDELETE.Location = New System.Drawing.Point(143, 7)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(73, 18)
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
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSave.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNSave.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSave.LineVisible = True
        Me.BTNSave.Location = New System.Drawing.Point(71, 7)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(72, 18)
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
        Me.BTNNew.Appearance.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BTNNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNNew.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNNew.AutoEllipsis = True
        Me.BTNNew.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTNNew.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNNew.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNNew.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNNew.LineVisible = True
        Me.BTNNew.Location = New System.Drawing.Point(7, 7)
        Me.BTNNew.Name = "BTNNew"
        Me.BTNNew.Size = New System.Drawing.Size(64, 18)
        Me.BTNNew.TabIndex = 158
        Me.BTNNew.Text = "(N)ew  "
        '
        'BPanel
        '
        Me.BPanel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPanel.Appearance.Options.UseFont = True
        Me.BPanel.Controls.Add(Me.PGrid)
        Me.BPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BPanel.Location = New System.Drawing.Point(0, 0)
        Me.BPanel.Name = "BPanel"
        Me.BPanel.Size = New System.Drawing.Size(866, 721)
        Me.BPanel.TabIndex = 145
        '
        'PGrid
        '
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.LightYellow
        Me.PGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.PGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.PGrid.ColumnHeadersHeight = 33
        Me.PGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CID, Me.ID, Me.BDescription, Me.PID, Me.Company, Me.Barcode, Me.Shortname, Me.BENEFIT, Me.Product, Me.BatchNO, Me.Unit, Me.Quantity, Me.BWeight, Me.HUID, Me.PRICELIST, Me.UnitQty, Me.PurchaseRate, Me.LOCATION, Me.BALANCEQTY, Me.CODE, Me.SalesRate, Me.Inclrate, Me.MRPRate, Me.Package, Me.FreeProduct, Me.FreeProductQty, Me.DiscountRate, Me.DiscountAmount, Me.Weight, Me.Weightscale, Me.Description, Me.ExDuty, Me.ExDutyAmount, Me.Variance, Me.OrderDeliveryVNo, Me.Gross, Me.TAX, Me.TAXAmount, Me.DiffGain, Me.OldSPLRate, Me.NetAmount, Me.BSize, Me.BPattern, Me.BColor, Me.BStyle, Me.Remarks1, Me.BExpiryDate, Me.BMFRDate, Me.BComment3, Me.splinclrate, Me.deductionrate1, Me.deductionamount1, Me.othercostrate1, Me.othercostamount1, Me.othercostrate2, Me.othercostamount2, Me.OldStockbal, Me.CessRate, Me.Cessamount, Me.TotalWeight, Me.Pricetype})
        Me.PGrid.ContextMenuStrip = Me.CMsOPtion
        Me.PGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.PGrid.Location = New System.Drawing.Point(2, 2)
        Me.PGrid.Name = "PGrid"
        Me.PGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.PGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGrid.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.PGrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGrid.RowTemplate.Height = 30
        Me.PGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PGrid.Size = New System.Drawing.Size(862, 717)
        Me.PGrid.TabIndex = 142
        '
        'CID
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.CID.DefaultCellStyle = DataGridViewCellStyle9
        Me.CID.HeaderText = "CID"
        Me.CID.Name = "CID"
        Me.CID.ReadOnly = True
        Me.CID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CID.Visible = False
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        '
        'BDescription
        '
        Me.BDescription.HeaderText = "BDescription"
        Me.BDescription.Name = "BDescription"
        '
        'PID
        '
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.PID.DefaultCellStyle = DataGridViewCellStyle10
        Me.PID.HeaderText = "PID"
        Me.PID.Name = "PID"
        Me.PID.ReadOnly = True
        Me.PID.Visible = False
        '
        'Company
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.Company.DefaultCellStyle = DataGridViewCellStyle11
        Me.Company.HeaderText = "COMPANY"
        Me.Company.Name = "Company"
        Me.Company.ReadOnly = True
        Me.Company.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Barcode
        '
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.Barcode.DefaultCellStyle = DataGridViewCellStyle17
        Me.Barcode.HeaderText = "BARCODE"
        Me.Barcode.Name = "Barcode"
        '
        'Shortname
        '
        Me.Shortname.HeaderText = "Shortname"
        Me.Shortname.Name = "Shortname"
        '
        'BENEFIT
        '
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        Me.BENEFIT.DefaultCellStyle = DataGridViewCellStyle36
        Me.BENEFIT.HeaderText = "BENEFIT"
        Me.BENEFIT.Name = "BENEFIT"
        Me.BENEFIT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BENEFIT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Product
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        Me.Product.DefaultCellStyle = DataGridViewCellStyle37
        Me.Product.HeaderText = "PRODUCT"
        Me.Product.Name = "Product"
        '
        'BatchNO
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        Me.BatchNO.DefaultCellStyle = DataGridViewCellStyle38
        Me.BatchNO.HeaderText = "BATCH"
        Me.BatchNO.Name = "BatchNO"
        Me.BatchNO.ReadOnly = True
        Me.BatchNO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Unit
        '
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle39
        Me.Unit.HeaderText = "UNIT"
        Me.Unit.Name = "Unit"
        Me.Unit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "1"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle25
        Me.Quantity.HeaderText = "QTY"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BWeight
        '
        Me.BWeight.HeaderText = "BWeight"
        Me.BWeight.Name = "BWeight"
        '
        'HUID
        '
        Me.HUID.HeaderText = "HUID"
        Me.HUID.Name = "HUID"
        '
        'PRICELIST
        '
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        Me.PRICELIST.DefaultCellStyle = DataGridViewCellStyle26
        Me.PRICELIST.HeaderText = "PRICELIST"
        Me.PRICELIST.Name = "PRICELIST"
        Me.PRICELIST.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRICELIST.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'UnitQty
        '
        Me.UnitQty.DataPropertyName = "1"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        Me.UnitQty.DefaultCellStyle = DataGridViewCellStyle27
        Me.UnitQty.HeaderText = "UNITQTY"
        Me.UnitQty.Name = "UnitQty"
        Me.UnitQty.ReadOnly = True
        '
        'PurchaseRate
        '
        Me.PurchaseRate.DataPropertyName = "1"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        Me.PurchaseRate.DefaultCellStyle = DataGridViewCellStyle28
        Me.PurchaseRate.HeaderText = "PurchaseRate"
        Me.PurchaseRate.Name = "PurchaseRate"
        Me.PurchaseRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PurchaseRate.Visible = False
        '
        'LOCATION
        '
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        Me.LOCATION.DefaultCellStyle = DataGridViewCellStyle29
        Me.LOCATION.HeaderText = "LOCATION"
        Me.LOCATION.Name = "LOCATION"
        Me.LOCATION.ReadOnly = True
        '
        'BALANCEQTY
        '
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        Me.BALANCEQTY.DefaultCellStyle = DataGridViewCellStyle40
        Me.BALANCEQTY.HeaderText = "BALANCE"
        Me.BALANCEQTY.Name = "BALANCEQTY"
        Me.BALANCEQTY.ReadOnly = True
        '
        'CODE
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        Me.CODE.DefaultCellStyle = DataGridViewCellStyle41
        Me.CODE.HeaderText = "CODE"
        Me.CODE.Name = "CODE"
        Me.CODE.ReadOnly = True
        Me.CODE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SalesRate
        '
        Me.SalesRate.DataPropertyName = "1"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        Me.SalesRate.DefaultCellStyle = DataGridViewCellStyle42
        Me.SalesRate.HeaderText = "RATE"
        Me.SalesRate.Name = "SalesRate"
        Me.SalesRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Inclrate
        '
        Me.Inclrate.HeaderText = "Inclrate"
        Me.Inclrate.Name = "Inclrate"
        '
        'MRPRate
        '
        Me.MRPRate.DataPropertyName = "1"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        Me.MRPRate.DefaultCellStyle = DataGridViewCellStyle43
        Me.MRPRate.HeaderText = "MRP"
        Me.MRPRate.Name = "MRPRate"
        Me.MRPRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Package
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        Me.Package.DefaultCellStyle = DataGridViewCellStyle44
        Me.Package.HeaderText = "PACKAGE"
        Me.Package.Name = "Package"
        Me.Package.ReadOnly = True
        Me.Package.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FreeProduct
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        Me.FreeProduct.DefaultCellStyle = DataGridViewCellStyle45
        Me.FreeProduct.HeaderText = "FREEPRODUCT"
        Me.FreeProduct.Name = "FreeProduct"
        Me.FreeProduct.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'FreeProductQty
        '
        Me.FreeProductQty.DataPropertyName = "0"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        Me.FreeProductQty.DefaultCellStyle = DataGridViewCellStyle46
        Me.FreeProductQty.HeaderText = "FREE"
        Me.FreeProductQty.Name = "FreeProductQty"
        Me.FreeProductQty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountRate
        '
        Me.DiscountRate.DataPropertyName = "0"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Black
        Me.DiscountRate.DefaultCellStyle = DataGridViewCellStyle47
        Me.DiscountRate.HeaderText = "DISC%"
        Me.DiscountRate.Name = "DiscountRate"
        Me.DiscountRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountAmount
        '
        Me.DiscountAmount.DataPropertyName = "0"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Black
        Me.DiscountAmount.DefaultCellStyle = DataGridViewCellStyle48
        Me.DiscountAmount.HeaderText = "DISC"
        Me.DiscountAmount.Name = "DiscountAmount"
        Me.DiscountAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Weight
        '
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        '
        'Weightscale
        '
        Me.Weightscale.HeaderText = "Weightscale"
        Me.Weightscale.Name = "Weightscale"
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        '
        'ExDuty
        '
        Me.ExDuty.HeaderText = "ExDuty"
        Me.ExDuty.Name = "ExDuty"
        '
        'ExDutyAmount
        '
        Me.ExDutyAmount.HeaderText = "ExDutyAmount"
        Me.ExDutyAmount.Name = "ExDutyAmount"
        '
        'Variance
        '
        Me.Variance.DataPropertyName = "0"
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Variance.DefaultCellStyle = DataGridViewCellStyle2
        Me.Variance.HeaderText = "Variance"
        Me.Variance.Name = "Variance"
        '
        'OrderDeliveryVNo
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.OrderDeliveryVNo.DefaultCellStyle = DataGridViewCellStyle5
        Me.OrderDeliveryVNo.HeaderText = "OrderVNo"
        Me.OrderDeliveryVNo.Name = "OrderDeliveryVNo"
        '
        'Gross
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Gross.DefaultCellStyle = DataGridViewCellStyle3
        Me.Gross.HeaderText = "GROSS"
        Me.Gross.Name = "Gross"
        Me.Gross.ReadOnly = True
        Me.Gross.ToolTipText = "0"
        '
        'TAX
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        Me.TAX.DefaultCellStyle = DataGridViewCellStyle49
        Me.TAX.HeaderText = "TAX"
        Me.TAX.Name = "TAX"
        Me.TAX.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'TAXAmount
        '
        Me.TAXAmount.DataPropertyName = "1"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        Me.TAXAmount.DefaultCellStyle = DataGridViewCellStyle50
        Me.TAXAmount.HeaderText = "TAXAmount"
        Me.TAXAmount.Name = "TAXAmount"
        '
        'DiffGain
        '
        Me.DiffGain.HeaderText = "DiffGain"
        Me.DiffGain.Name = "DiffGain"
        '
        'OldSPLRate
        '
        Me.OldSPLRate.HeaderText = "OldSPLRate"
        Me.OldSPLRate.Name = "OldSPLRate"
        '
        'NetAmount
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        Me.NetAmount.DefaultCellStyle = DataGridViewCellStyle51
        Me.NetAmount.HeaderText = "NETAMOUNT"
        Me.NetAmount.Name = "NetAmount"
        Me.NetAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BSize
        '
        Me.BSize.HeaderText = "BSize"
        Me.BSize.Name = "BSize"
        '
        'BPattern
        '
        Me.BPattern.HeaderText = "BPattern"
        Me.BPattern.Name = "BPattern"
        '
        'BColor
        '
        Me.BColor.HeaderText = "BColor"
        Me.BColor.Name = "BColor"
        '
        'BStyle
        '
        Me.BStyle.HeaderText = "BStyle"
        Me.BStyle.Name = "BStyle"
        '
        'Remarks1
        '
        Me.Remarks1.HeaderText = "Remarks1"
        Me.Remarks1.Name = "Remarks1"
        '
        'BExpiryDate
        '
        Me.BExpiryDate.HeaderText = "BExpiryDate"
        Me.BExpiryDate.Name = "BExpiryDate"
        '
        'BMFRDate
        '
        Me.BMFRDate.HeaderText = "BMFRDate"
        Me.BMFRDate.Name = "BMFRDate"
        '
        'BComment3
        '
        Me.BComment3.HeaderText = "BComment3"
        Me.BComment3.Name = "BComment3"
        '
        'splinclrate
        '
        Me.splinclrate.HeaderText = "splinclrate"
        Me.splinclrate.Name = "splinclrate"
        '
        'deductionrate1
        '
        Me.deductionrate1.HeaderText = "deductionrate1"
        Me.deductionrate1.Name = "deductionrate1"
        '
        'deductionamount1
        '
        Me.deductionamount1.HeaderText = "deductionamount1"
        Me.deductionamount1.Name = "deductionamount1"
        '
        'othercostrate1
        '
        Me.othercostrate1.HeaderText = "othercostrate1"
        Me.othercostrate1.Name = "othercostrate1"
        '
        'othercostamount1
        '
        Me.othercostamount1.HeaderText = "othercostamount1"
        Me.othercostamount1.Name = "othercostamount1"
        '
        'othercostrate2
        '
        Me.othercostrate2.HeaderText = "othercostrate2"
        Me.othercostrate2.Name = "othercostrate2"
        '
        'othercostamount2
        '
        Me.othercostamount2.HeaderText = "othercostamount2"
        Me.othercostamount2.Name = "othercostamount2"
        '
        'OldStockbal
        '
        Me.OldStockbal.FillWeight = 5.0!
        Me.OldStockbal.HeaderText = "OldStockDiff"
        Me.OldStockbal.Name = "OldStockbal"
        '
        'CessRate
        '
        Me.CessRate.HeaderText = "Cess"
        Me.CessRate.Name = "CessRate"
        '
        'Cessamount
        '
        Me.Cessamount.HeaderText = "Cessamount"
        Me.Cessamount.Name = "Cessamount"
        '
        'TotalWeight
        '
        Me.TotalWeight.HeaderText = "TotalWeight"
        Me.TotalWeight.Name = "TotalWeight"
        '
        'Pricetype
        '
        Me.Pricetype.HeaderText = "Pricetype"
        Me.Pricetype.Name = "Pricetype"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 40.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.FontSizeDelta = 1
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.F6_Message.Controls.Add(Me.TMessage)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(2, 678)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(276, 63)
        Me.GroupControl1.TabIndex = 12
        Me.GroupControl1.Text = "F6.Message"
        '
        'Master_Purchase_SUPERMART
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1146, 748)
        Me.Controls.Add(Me.BPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.RPanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "Master_Purchase_SUPERMART"
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PURCHASE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.CMsOPtion.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.RPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RPanel.ResumeLayout(False)
        Me.RPanel.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.CGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.F4_Invoicedetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.F4_Invoicedetails.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        CType(Me.F6_Message, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TopPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopPanel.ResumeLayout(False)
        CType(Me.BPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BPanel.ResumeLayout(False)
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
