Partial Class Pumpreading_2
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pumpreading_2))
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel5 = New DevExpress.XtraEditors.PanelControl()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New DevExpress.XtraEditors.PanelControl()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel14 = New DevExpress.XtraEditors.PanelControl()
        Me.LinkLabel47 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel48 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel49 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel50 = New System.Windows.Forms.LinkLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel15 = New DevExpress.XtraEditors.PanelControl()
        Me.LinkLabel51 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel52 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel53 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel54 = New System.Windows.Forms.LinkLabel()
        Me.PR_Panel = New DevExpress.XtraEditors.PanelControl()
        Me.BackstageViewControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewControl()
        Me.BackstageViewClientControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.dgv = New SelnoNix.MyDataGridView()
        Me.GSNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GPumpname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GOpening = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GClosing = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GTesting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalSales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Billing = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Missing = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackstageViewClientControl2 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.TDgv = New SelnoNix.MyDataGridView()
        Me.TankName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Openingstock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesByMETER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PUMPTest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NETSales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CumulativeSales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClosingStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClosingDIP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClosingQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Variation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackstageViewClientControl3 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.DGV2 = New SelnoNix.MyDataGridView()
        Me.Product = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackstageViewClientControl4 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.REP_Panel = New DevExpress.XtraEditors.PanelControl()
        Me.tdate = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator1 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.Pump_METER_Register = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.PETROL_TANK_Register = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator5 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.Sales_Comparision_Table = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.Daily_Report = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewItemSeparator2 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.Save_Entries = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator3 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.Petrol = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.DIESEL = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.POWER = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator4 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Panel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.Panel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.Panel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.Panel15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PR_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PR_Panel.SuspendLayout()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewControl1.SuspendLayout()
        Me.BackstageViewClientControl1.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl2.SuspendLayout()
        CType(Me.TDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl3.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl4.SuspendLayout()
        CType(Me.REP_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.LinkLabel11)
        Me.Panel5.Controls.Add(Me.LinkLabel12)
        Me.Panel5.Controls.Add(Me.LinkLabel13)
        Me.Panel5.Controls.Add(Me.LinkLabel14)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 103)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(194, 14)
        Me.Panel5.TabIndex = 7
        '
        'LinkLabel11
        '
        Me.LinkLabel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel11.Location = New System.Drawing.Point(2, 71)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel11.TabIndex = 5
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Purchase Return Book"
        Me.LinkLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel12
        '
        Me.LinkLabel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel12.Location = New System.Drawing.Point(2, 48)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel12.TabIndex = 4
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Sales Return Book"
        Me.LinkLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel13
        '
        Me.LinkLabel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel13.Location = New System.Drawing.Point(2, 25)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel13.TabIndex = 3
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Purchase Book"
        Me.LinkLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel14
        '
        Me.LinkLabel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel14.Location = New System.Drawing.Point(2, 2)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel14.TabIndex = 2
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Sales Book"
        Me.LinkLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Transaction Monthly Books"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.LinkLabel7)
        Me.Panel4.Controls.Add(Me.LinkLabel8)
        Me.Panel4.Controls.Add(Me.LinkLabel9)
        Me.Panel4.Controls.Add(Me.LinkLabel10)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(0, 13)
        Me.Panel4.TabIndex = 3
        '
        'LinkLabel7
        '
        Me.LinkLabel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel7.Location = New System.Drawing.Point(1, 71)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel7.TabIndex = 5
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Purchase Return Book"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel8
        '
        Me.LinkLabel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel8.Location = New System.Drawing.Point(1, 48)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel8.TabIndex = 4
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Sales Return Book"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel9
        '
        Me.LinkLabel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel9.Location = New System.Drawing.Point(1, 25)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel9.TabIndex = 3
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Purchase Book"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel10
        '
        Me.LinkLabel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel10.Location = New System.Drawing.Point(1, 2)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel10.TabIndex = 2
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Sales Book"
        Me.LinkLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Panel14, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 0, 4)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.LinkLabel47)
        Me.Panel14.Controls.Add(Me.LinkLabel48)
        Me.Panel14.Controls.Add(Me.LinkLabel49)
        Me.Panel14.Controls.Add(Me.LinkLabel50)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 103)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(194, 14)
        Me.Panel14.TabIndex = 7
        '
        'LinkLabel47
        '
        Me.LinkLabel47.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel47.Location = New System.Drawing.Point(2, 71)
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel47.TabIndex = 5
        Me.LinkLabel47.TabStop = True
        Me.LinkLabel47.Text = "Purchase Return Book"
        Me.LinkLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel48
        '
        Me.LinkLabel48.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel48.Location = New System.Drawing.Point(2, 48)
        Me.LinkLabel48.Name = "LinkLabel48"
        Me.LinkLabel48.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel48.TabIndex = 4
        Me.LinkLabel48.TabStop = True
        Me.LinkLabel48.Text = "Sales Return Book"
        Me.LinkLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel49
        '
        Me.LinkLabel49.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel49.Location = New System.Drawing.Point(2, 25)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel49.TabIndex = 3
        Me.LinkLabel49.TabStop = True
        Me.LinkLabel49.Text = "Purchase Book"
        Me.LinkLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel50
        '
        Me.LinkLabel50.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel50.Location = New System.Drawing.Point(2, 2)
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.Size = New System.Drawing.Size(190, 23)
        Me.LinkLabel50.TabIndex = 2
        Me.LinkLabel50.TabStop = True
        Me.LinkLabel50.Text = "Sales Book"
        Me.LinkLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(3, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(194, 20)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Transaction Monthly Books"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.LinkLabel51)
        Me.Panel15.Controls.Add(Me.LinkLabel52)
        Me.Panel15.Controls.Add(Me.LinkLabel53)
        Me.Panel15.Controls.Add(Me.LinkLabel54)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(0, 13)
        Me.Panel15.TabIndex = 3
        '
        'LinkLabel51
        '
        Me.LinkLabel51.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel51.Location = New System.Drawing.Point(1, 71)
        Me.LinkLabel51.Name = "LinkLabel51"
        Me.LinkLabel51.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel51.TabIndex = 5
        Me.LinkLabel51.TabStop = True
        Me.LinkLabel51.Text = "Purchase Return Book"
        Me.LinkLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel52
        '
        Me.LinkLabel52.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel52.Location = New System.Drawing.Point(1, 48)
        Me.LinkLabel52.Name = "LinkLabel52"
        Me.LinkLabel52.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel52.TabIndex = 4
        Me.LinkLabel52.TabStop = True
        Me.LinkLabel52.Text = "Sales Return Book"
        Me.LinkLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel53
        '
        Me.LinkLabel53.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel53.Location = New System.Drawing.Point(1, 25)
        Me.LinkLabel53.Name = "LinkLabel53"
        Me.LinkLabel53.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel53.TabIndex = 3
        Me.LinkLabel53.TabStop = True
        Me.LinkLabel53.Text = "Purchase Book"
        Me.LinkLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel54
        '
        Me.LinkLabel54.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel54.Location = New System.Drawing.Point(1, 2)
        Me.LinkLabel54.Name = "LinkLabel54"
        Me.LinkLabel54.Size = New System.Drawing.Size(-2, 23)
        Me.LinkLabel54.TabIndex = 2
        Me.LinkLabel54.TabStop = True
        Me.LinkLabel54.Text = "Sales Book"
        Me.LinkLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PR_Panel
        '
        Me.PR_Panel.Controls.Add(Me.BackstageViewControl1)
        Me.PR_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PR_Panel.Location = New System.Drawing.Point(0, 0)
        Me.PR_Panel.Name = "PR_Panel"
        Me.PR_Panel.Size = New System.Drawing.Size(1101, 522)
        Me.PR_Panel.TabIndex = 15
        '
        'BackstageViewControl1
        '
        Me.BackstageViewControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Default
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl2)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl3)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl4)
        Me.BackstageViewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackstageViewControl1.Items.Add(Me.tdate)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator1)
        Me.BackstageViewControl1.Items.Add(Me.Pump_METER_Register)
        Me.BackstageViewControl1.Items.Add(Me.PETROL_TANK_Register)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator5)
        Me.BackstageViewControl1.Items.Add(Me.Sales_Comparision_Table)
        Me.BackstageViewControl1.Items.Add(Me.Daily_Report)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator2)
        Me.BackstageViewControl1.Items.Add(Me.Save_Entries)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator3)
        Me.BackstageViewControl1.Items.Add(Me.Petrol)
        Me.BackstageViewControl1.Items.Add(Me.DIESEL)
        Me.BackstageViewControl1.Items.Add(Me.POWER)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator4)
        Me.BackstageViewControl1.Location = New System.Drawing.Point(2, 2)
        Me.BackstageViewControl1.Name = "BackstageViewControl1"
        Me.BackstageViewControl1.SelectedTab = Me.Pump_METER_Register
        Me.BackstageViewControl1.SelectedTabIndex = 2
        Me.BackstageViewControl1.Size = New System.Drawing.Size(1097, 518)
        Me.BackstageViewControl1.TabIndex = 0
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.Controls.Add(Me.dgv)
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(167, 0)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(930, 518)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'dgv
        '
        Me.dgv.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AllowUserToResizeColumns = False
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv.BackgroundColor = System.Drawing.Color.White
        Me.dgv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv.ColumnHeadersHeight = 40
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GSNo, Me.GPumpname, Me.GOpening, Me.GClosing, Me.GTesting, Me.GBalance, Me.SRate, Me.TotalSales, Me.Billing, Me.Missing})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.GridColor = System.Drawing.Color.Green
        Me.dgv.Location = New System.Drawing.Point(0, 0)
        Me.dgv.Name = "dgv"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgv.RowHeadersVisible = False
        Me.dgv.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.dgv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.dgv.RowTemplate.Height = 25
        Me.dgv.Size = New System.Drawing.Size(930, 518)
        Me.dgv.TabIndex = 5
        '
        'GSNo
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GSNo.DefaultCellStyle = DataGridViewCellStyle2
        Me.GSNo.FillWeight = 10.4645!
        Me.GSNo.HeaderText = "SNo"
        Me.GSNo.Name = "GSNo"
        Me.GSNo.ReadOnly = True
        Me.GSNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GPumpname
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GPumpname.DefaultCellStyle = DataGridViewCellStyle19
        Me.GPumpname.FillWeight = 28.0!
        Me.GPumpname.HeaderText = "Pumpname"
        Me.GPumpname.Name = "GPumpname"
        Me.GPumpname.ReadOnly = True
        Me.GPumpname.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GPumpname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GOpening
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GOpening.DefaultCellStyle = DataGridViewCellStyle31
        Me.GOpening.FillWeight = 25.0!
        Me.GOpening.HeaderText = "Opening"
        Me.GOpening.Name = "GOpening"
        Me.GOpening.ReadOnly = True
        Me.GOpening.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GOpening.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GClosing
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GClosing.DefaultCellStyle = DataGridViewCellStyle20
        Me.GClosing.FillWeight = 25.0!
        Me.GClosing.HeaderText = "Closing"
        Me.GClosing.Name = "GClosing"
        Me.GClosing.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GClosing.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GTesting
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GTesting.DefaultCellStyle = DataGridViewCellStyle4
        Me.GTesting.FillWeight = 10.0!
        Me.GTesting.HeaderText = "Test"
        Me.GTesting.Name = "GTesting"
        Me.GTesting.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GTesting.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GBalance
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GBalance.DefaultCellStyle = DataGridViewCellStyle8
        Me.GBalance.FillWeight = 22.0!
        Me.GBalance.HeaderText = "Balance"
        Me.GBalance.Name = "GBalance"
        Me.GBalance.ReadOnly = True
        Me.GBalance.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GBalance.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SRate
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SRate.DefaultCellStyle = DataGridViewCellStyle14
        Me.SRate.FillWeight = 13.0!
        Me.SRate.HeaderText = "Rate"
        Me.SRate.Name = "SRate"
        Me.SRate.ReadOnly = True
        Me.SRate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TotalSales
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TotalSales.DefaultCellStyle = DataGridViewCellStyle15
        Me.TotalSales.FillWeight = 22.0!
        Me.TotalSales.HeaderText = "Amount"
        Me.TotalSales.Name = "TotalSales"
        Me.TotalSales.ReadOnly = True
        Me.TotalSales.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TotalSales.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Billing
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Billing.DefaultCellStyle = DataGridViewCellStyle5
        Me.Billing.FillWeight = 17.0!
        Me.Billing.HeaderText = "Bill Qty"
        Me.Billing.Name = "Billing"
        Me.Billing.ReadOnly = True
        Me.Billing.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Billing.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Missing
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Missing.DefaultCellStyle = DataGridViewCellStyle6
        Me.Missing.FillWeight = 15.0!
        Me.Missing.HeaderText = "Missed Qty"
        Me.Missing.Name = "Missing"
        Me.Missing.ReadOnly = True
        Me.Missing.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Missing.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BackstageViewClientControl2
        '
        Me.BackstageViewClientControl2.Controls.Add(Me.TDgv)
        Me.BackstageViewClientControl2.Location = New System.Drawing.Point(167, 0)
        Me.BackstageViewClientControl2.Name = "BackstageViewClientControl2"
        Me.BackstageViewClientControl2.Size = New System.Drawing.Size(930, 518)
        Me.BackstageViewClientControl2.TabIndex = 2
        '
        'TDgv
        '
        Me.TDgv.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TDgv.AllowUserToAddRows = False
        Me.TDgv.AllowUserToResizeColumns = False
        Me.TDgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TDgv.BackgroundColor = System.Drawing.Color.White
        Me.TDgv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TDgv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TDgv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.TDgv.ColumnHeadersHeight = 40
        Me.TDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TDgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TankName, Me.Openingstock, Me.Receipt, Me.TotalStock, Me.SalesByMETER, Me.PUMPTest, Me.NETSales, Me.CumulativeSales, Me.ClosingStock, Me.ClosingDIP, Me.ClosingQuantity, Me.Variation})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TDgv.DefaultCellStyle = DataGridViewCellStyle10
        Me.TDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDgv.GridColor = System.Drawing.Color.Green
        Me.TDgv.Location = New System.Drawing.Point(0, 0)
        Me.TDgv.Name = "TDgv"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TDgv.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.TDgv.RowHeadersVisible = False
        Me.TDgv.RowTemplate.Height = 25
        Me.TDgv.Size = New System.Drawing.Size(930, 518)
        Me.TDgv.TabIndex = 6
        '
        'TankName
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TankName.DefaultCellStyle = DataGridViewCellStyle12
        Me.TankName.FillWeight = 20.0!
        Me.TankName.HeaderText = "TankName"
        Me.TankName.Name = "TankName"
        Me.TankName.ReadOnly = True
        Me.TankName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TankName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Openingstock
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Openingstock.DefaultCellStyle = DataGridViewCellStyle21
        Me.Openingstock.FillWeight = 12.0!
        Me.Openingstock.HeaderText = "OpeningStock"
        Me.Openingstock.Name = "Openingstock"
        Me.Openingstock.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Openingstock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Receipt
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Receipt.DefaultCellStyle = DataGridViewCellStyle13
        Me.Receipt.FillWeight = 12.0!
        Me.Receipt.HeaderText = "Receipt"
        Me.Receipt.Name = "Receipt"
        Me.Receipt.ReadOnly = True
        Me.Receipt.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Receipt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TotalStock
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TotalStock.DefaultCellStyle = DataGridViewCellStyle26
        Me.TotalStock.FillWeight = 12.0!
        Me.TotalStock.HeaderText = "Total Stock"
        Me.TotalStock.Name = "TotalStock"
        Me.TotalStock.ReadOnly = True
        Me.TotalStock.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TotalStock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SalesByMETER
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SalesByMETER.DefaultCellStyle = DataGridViewCellStyle27
        Me.SalesByMETER.FillWeight = 12.0!
        Me.SalesByMETER.HeaderText = "Sales By METER"
        Me.SalesByMETER.Name = "SalesByMETER"
        Me.SalesByMETER.ReadOnly = True
        Me.SalesByMETER.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SalesByMETER.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PUMPTest
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PUMPTest.DefaultCellStyle = DataGridViewCellStyle28
        Me.PUMPTest.FillWeight = 12.0!
        Me.PUMPTest.HeaderText = "PUMP Test"
        Me.PUMPTest.Name = "PUMPTest"
        Me.PUMPTest.ReadOnly = True
        Me.PUMPTest.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PUMPTest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NETSales
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NETSales.DefaultCellStyle = DataGridViewCellStyle34
        Me.NETSales.FillWeight = 10.0!
        Me.NETSales.HeaderText = "NETSales"
        Me.NETSales.Name = "NETSales"
        '
        'CumulativeSales
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CumulativeSales.DefaultCellStyle = DataGridViewCellStyle35
        Me.CumulativeSales.FillWeight = 12.0!
        Me.CumulativeSales.HeaderText = "Cumulative Sales"
        Me.CumulativeSales.Name = "CumulativeSales"
        Me.CumulativeSales.ReadOnly = True
        Me.CumulativeSales.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CumulativeSales.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ClosingStock
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ClosingStock.DefaultCellStyle = DataGridViewCellStyle36
        Me.ClosingStock.FillWeight = 12.0!
        Me.ClosingStock.HeaderText = "Closing Stock"
        Me.ClosingStock.Name = "ClosingStock"
        Me.ClosingStock.ReadOnly = True
        Me.ClosingStock.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ClosingStock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ClosingDIP
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ClosingDIP.DefaultCellStyle = DataGridViewCellStyle37
        Me.ClosingDIP.FillWeight = 12.0!
        Me.ClosingDIP.HeaderText = "Closing DIP"
        Me.ClosingDIP.Name = "ClosingDIP"
        Me.ClosingDIP.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ClosingDIP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ClosingQuantity
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ClosingQuantity.DefaultCellStyle = DataGridViewCellStyle38
        Me.ClosingQuantity.FillWeight = 12.0!
        Me.ClosingQuantity.HeaderText = "Closing QTY"
        Me.ClosingQuantity.Name = "ClosingQuantity"
        Me.ClosingQuantity.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ClosingQuantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Variation
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Variation.DefaultCellStyle = DataGridViewCellStyle39
        Me.Variation.FillWeight = 12.0!
        Me.Variation.HeaderText = "Variation"
        Me.Variation.Name = "Variation"
        Me.Variation.ReadOnly = True
        Me.Variation.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Variation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BackstageViewClientControl3
        '
        Me.BackstageViewClientControl3.Controls.Add(Me.DGV2)
        Me.BackstageViewClientControl3.Location = New System.Drawing.Point(167, 0)
        Me.BackstageViewClientControl3.Name = "BackstageViewClientControl3"
        Me.BackstageViewClientControl3.Size = New System.Drawing.Size(930, 518)
        Me.BackstageViewClientControl3.TabIndex = 3
        '
        'DGV2
        '
        Me.DGV2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToResizeColumns = False
        Me.DGV2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV2.BackgroundColor = System.Drawing.Color.White
        Me.DGV2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DGV2.ColumnHeadersHeight = 25
        Me.DGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Product, Me.Qty, Me.Amount})
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV2.DefaultCellStyle = DataGridViewCellStyle17
        Me.DGV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV2.GridColor = System.Drawing.Color.Green
        Me.DGV2.Location = New System.Drawing.Point(0, 0)
        Me.DGV2.Name = "DGV2"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV2.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV2.RowHeadersVisible = False
        Me.DGV2.RowTemplate.Height = 20
        Me.DGV2.Size = New System.Drawing.Size(930, 518)
        Me.DGV2.TabIndex = 5
        '
        'Product
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.Product.DefaultCellStyle = DataGridViewCellStyle22
        Me.Product.FillWeight = 50.0!
        Me.Product.HeaderText = "Product"
        Me.Product.Name = "Product"
        Me.Product.ReadOnly = True
        '
        'Qty
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.Qty.DefaultCellStyle = DataGridViewCellStyle23
        Me.Qty.FillWeight = 25.0!
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        '
        'Amount
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle24
        Me.Amount.FillWeight = 25.0!
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'BackstageViewClientControl4
        '
        Me.BackstageViewClientControl4.Controls.Add(Me.REP_Panel)
        Me.BackstageViewClientControl4.Location = New System.Drawing.Point(167, 0)
        Me.BackstageViewClientControl4.Name = "BackstageViewClientControl4"
        Me.BackstageViewClientControl4.Size = New System.Drawing.Size(930, 518)
        Me.BackstageViewClientControl4.TabIndex = 4
        '
        'REP_Panel
        '
        Me.REP_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.REP_Panel.Location = New System.Drawing.Point(0, 0)
        Me.REP_Panel.Name = "REP_Panel"
        Me.REP_Panel.Size = New System.Drawing.Size(930, 518)
        Me.REP_Panel.TabIndex = 14
        '
        'tdate
        '
        Me.tdate.Caption = "Date"
        Me.tdate.CaptionHorizontalAlignment = DevExpress.Utils.Drawing.ItemHorizontalAlignment.Center
        Me.tdate.Glyph = CType(resources.GetObject("tdate.Glyph"), System.Drawing.Image)
        Me.tdate.Name = "tdate"
        '
        'BackstageViewItemSeparator1
        '
        Me.BackstageViewItemSeparator1.Name = "BackstageViewItemSeparator1"
        '
        'Pump_METER_Register
        '
        Me.Pump_METER_Register.Caption = "PUMP Meter Register"
        Me.Pump_METER_Register.ContentControl = Me.BackstageViewClientControl1
        Me.Pump_METER_Register.Name = "Pump_METER_Register"
        Me.Pump_METER_Register.Selected = True
        '
        'PETROL_TANK_Register
        '
        Me.PETROL_TANK_Register.Caption = "PETROL Tank Stock"
        Me.PETROL_TANK_Register.ContentControl = Me.BackstageViewClientControl2
        Me.PETROL_TANK_Register.Name = "PETROL_TANK_Register"
        Me.PETROL_TANK_Register.Selected = False
        '
        'BackstageViewItemSeparator5
        '
        Me.BackstageViewItemSeparator5.Name = "BackstageViewItemSeparator5"
        '
        'Sales_Comparision_Table
        '
        Me.Sales_Comparision_Table.Caption = "SALES Comparision"
        Me.Sales_Comparision_Table.ContentControl = Me.BackstageViewClientControl3
        Me.Sales_Comparision_Table.Name = "Sales_Comparision_Table"
        Me.Sales_Comparision_Table.Selected = False
        '
        'Daily_Report
        '
        Me.Daily_Report.Caption = "PUNK Daily Report"
        Me.Daily_Report.ContentControl = Me.BackstageViewClientControl4
        Me.Daily_Report.Name = "Daily_Report"
        Me.Daily_Report.Selected = False
        '
        'BackstageViewItemSeparator2
        '
        Me.BackstageViewItemSeparator2.Name = "BackstageViewItemSeparator2"
        '
        'Save_Entries
        '
        Me.Save_Entries.Appearance.Image = CType(resources.GetObject("Save_Entries.Appearance.Image"), System.Drawing.Image)
        Me.Save_Entries.Appearance.Options.UseImage = True
        Me.Save_Entries.Caption = "SAVE Entries"
        Me.Save_Entries.CaptionHorizontalAlignment = DevExpress.Utils.Drawing.ItemHorizontalAlignment.Center
        Me.Save_Entries.Glyph = CType(resources.GetObject("Save_Entries.Glyph"), System.Drawing.Image)
        Me.Save_Entries.Name = "Save_Entries"
        '
        'BackstageViewItemSeparator3
        '
        Me.BackstageViewItemSeparator3.Name = "BackstageViewItemSeparator3"
        '
        'Petrol
        '
        Me.Petrol.Caption = "PETROL:"
        Me.Petrol.Name = "Petrol"
        '
        'DIESEL
        '
        Me.DIESEL.Caption = "DIESEL:"
        Me.DIESEL.Name = "DIESEL"
        '
        'POWER
        '
        Me.POWER.Caption = "POWER:"
        Me.POWER.Name = "POWER"
        '
        'BackstageViewItemSeparator4
        '
        Me.BackstageViewItemSeparator4.Name = "BackstageViewItemSeparator4"
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn1.HeaderText = "SNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 90
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn2.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Pumpname"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn3.HeaderText = "Opening"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn4.HeaderText = "Closing"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn5.HeaderText = "Testing"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 109
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn6.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'Pumpreading_2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1101, 522)
        Me.Controls.Add(Me.PR_Panel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pumpreading_2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.Panel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.Panel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.Panel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.Panel15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        CType(Me.PR_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PR_Panel.ResumeLayout(False)
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewControl1.ResumeLayout(False)
        Me.BackstageViewClientControl1.ResumeLayout(False)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl2.ResumeLayout(False)
        CType(Me.TDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl3.ResumeLayout(False)
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewClientControl4.ResumeLayout(False)
        CType(Me.REP_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
