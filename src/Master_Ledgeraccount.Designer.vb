Partial Class Master_Ledgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Receipt = New DevExpress.XtraEditors.LabelControl()
        Me.Payment = New DevExpress.XtraEditors.LabelControl()
        Me.PureRec = New DevExpress.XtraEditors.LabelControl()
        Me.PurePay = New DevExpress.XtraEditors.LabelControl()
        Me.AmtToPureRec = New DevExpress.XtraEditors.LabelControl()
        Me.AmtToPurePay = New DevExpress.XtraEditors.LabelControl()
        Me.PureMeltRec = New DevExpress.XtraEditors.LabelControl()
        Me.PureMeltPay = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSEARCHBILL = New DevExpress.XtraEditors.LabelControl()
        Me.BTNCHANGEDATE = New DevExpress.XtraEditors.LabelControl()
        Me.pRINT = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LAccount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LAccountType = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LPhone = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LAddress = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LCity = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LAmount = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LGold = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LSilver = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LMeltGold = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LMeltSilver = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PNL_SUMMARY = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.RLC = New DevExpress.XtraLayout.LayoutControl()
        Me.BCG = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TCG = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RCG = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LAccType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DGV = New SelnoNix.MyDGVSearch()
        Me.CGRID = New SelnoNix.MyDataGridView()
        Me.BTNPrint = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.VNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Product = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrossWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gold = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Silver = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MeltGold = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MeltSilver = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Edit = New System.Windows.Forms.DataGridViewButtonColumn()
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
        Me.CMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Dim NumberStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim HeaderStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNL_SUMMARY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BCG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RCG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LAccType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGRID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.PanelControl3.SuspendLayout()
        Me.PNL_SUMMARY.SuspendLayout()
        Me.LayoutControl1.SuspendLayout()
        Me.LayoutControl2.SuspendLayout()
        Me.RLC.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.GroupControl4.SuspendLayout()
        Me.GroupControl5.SuspendLayout()
        Me.CMS.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LayoutControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1184, 84)
        Me.PanelControl2.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.LabelControl4)
        Me.LayoutControl2.Controls.Add(Me.LAccount)
        Me.LayoutControl2.Controls.Add(Me.LabelControl16)
        Me.LayoutControl2.Controls.Add(Me.LDate)
        Me.LayoutControl2.Controls.Add(Me.LabelControl1)
        Me.LayoutControl2.Controls.Add(Me.LAccountType)
        Me.LayoutControl2.Controls.Add(Me.LabelControl14)
        Me.LayoutControl2.Controls.Add(Me.LPhone)
        Me.LayoutControl2.Controls.Add(Me.LabelControl3)
        Me.LayoutControl2.Controls.Add(Me.LAddress)
        Me.LayoutControl2.Controls.Add(Me.LabelControl6)
        Me.LayoutControl2.Controls.Add(Me.LCity)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.TCG
        Me.LayoutControl2.Size = New System.Drawing.Size(1180, 80)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 22)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Account :"
        '
        'LAccount
        '
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Size = New System.Drawing.Size(860, 22)
        Me.LAccount.TabIndex = 1
        Me.LAccount.Text = ""
        Me.LAccount.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(70, 22)
        Me.LabelControl16.TabIndex = 2
        Me.LabelControl16.Text = "Date :"
        '
        'LDate
        '
        Me.LDate.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDate.Name = "LDate"
        Me.LDate.Size = New System.Drawing.Size(160, 22)
        Me.LDate.TabIndex = 3
        Me.LDate.Text = ""
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 22)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Type :"
        '
        'LAccountType
        '
        Me.LAccountType.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccountType.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAccountType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LAccountType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAccountType.Name = "LAccountType"
        Me.LAccountType.Size = New System.Drawing.Size(860, 22)
        Me.LAccountType.TabIndex = 5
        Me.LAccountType.Text = ""
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(70, 22)
        Me.LabelControl14.TabIndex = 6
        Me.LabelControl14.Text = "Phone :"
        '
        'LPhone
        '
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LPhone.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(160, 22)
        Me.LPhone.TabIndex = 7
        Me.LPhone.Text = ""
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(90, 22)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Address :"
        '
        'LAddress
        '
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAddress.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAddress.Name = "LAddress"
        Me.LAddress.Size = New System.Drawing.Size(860, 22)
        Me.LAddress.TabIndex = 9
        Me.LAddress.Text = ""
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 22)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "City :"
        '
        'LCity
        '
        Me.LCity.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCity.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LCity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LCity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LCity.Name = "LCity"
        Me.LCity.Size = New System.Drawing.Size(160, 22)
        Me.LCity.TabIndex = 11
        Me.LCity.Text = ""
        '
        'TCG
        '
        Me.TCG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.TCG.GroupBordersVisible = False
        Me.TCG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LAccType, Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem16, Me.LayoutControlItem25, Me.LayoutControlItem17, Me.LayoutControlItem26})
        Me.TCG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.TCG.Name = "TCG"
        Dim TC0 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        TC0.SizeType = System.Windows.Forms.SizeType.Absolute
        TC0.Width = 90.0R
        Dim TC1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        TC1.SizeType = System.Windows.Forms.SizeType.Percent
        TC1.Width = 100.0R
        Dim TC2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        TC2.SizeType = System.Windows.Forms.SizeType.Absolute
        TC2.Width = 70.0R
        Dim TC3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        TC3.SizeType = System.Windows.Forms.SizeType.Absolute
        TC3.Width = 160.0R
        Me.TCG.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {TC0, TC1, TC2, TC3})
        Dim TR0 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        TR0.SizeType = System.Windows.Forms.SizeType.Percent
        TR0.Height = 33.33R
        Dim TR1 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        TR1.SizeType = System.Windows.Forms.SizeType.Percent
        TR1.Height = 33.33R
        Dim TR2 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        TR2.SizeType = System.Windows.Forms.SizeType.Percent
        TR2.Height = 33.33R
        Me.TCG.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {TR0, TR1, TR2})
        Me.TCG.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.TCG.Size = New System.Drawing.Size(1180, 80)
        Me.TCG.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.LabelControl4
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(90, 26)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.LAccount
        Me.LayoutControlItem19.Location = New System.Drawing.Point(90, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem19.Size = New System.Drawing.Size(860, 26)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.LabelControl16
        Me.LayoutControlItem20.Location = New System.Drawing.Point(950, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem20.Size = New System.Drawing.Size(70, 26)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.LDate
        Me.LayoutControlItem21.Location = New System.Drawing.Point(1020, 0)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem21.Size = New System.Drawing.Size(160, 26)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.LabelControl1
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.OptionsTableLayoutItem.RowIndex = 1
        Me.LayoutControlItem22.Size = New System.Drawing.Size(90, 26)
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'LAccType
        '
        Me.LAccType.Control = Me.LAccountType
        Me.LAccType.Location = New System.Drawing.Point(90, 26)
        Me.LAccType.Name = "LAccType"
        Me.LAccType.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LAccType.OptionsTableLayoutItem.RowIndex = 1
        Me.LAccType.Size = New System.Drawing.Size(860, 26)
        Me.LAccType.TextSize = New System.Drawing.Size(0, 0)
        Me.LAccType.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.LabelControl14
        Me.LayoutControlItem23.Location = New System.Drawing.Point(950, 26)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem23.OptionsTableLayoutItem.RowIndex = 1
        Me.LayoutControlItem23.Size = New System.Drawing.Size(70, 26)
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.LPhone
        Me.LayoutControlItem24.Location = New System.Drawing.Point(1020, 26)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem24.OptionsTableLayoutItem.RowIndex = 1
        Me.LayoutControlItem24.Size = New System.Drawing.Size(160, 26)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.LabelControl3
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.OptionsTableLayoutItem.RowIndex = 2
        Me.LayoutControlItem16.Size = New System.Drawing.Size(90, 26)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.LAddress
        Me.LayoutControlItem25.Location = New System.Drawing.Point(90, 52)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem25.OptionsTableLayoutItem.RowIndex = 2
        Me.LayoutControlItem25.Size = New System.Drawing.Size(860, 26)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.LabelControl6
        Me.LayoutControlItem17.Location = New System.Drawing.Point(950, 52)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem17.OptionsTableLayoutItem.RowIndex = 2
        Me.LayoutControlItem17.Size = New System.Drawing.Size(70, 26)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.LCity
        Me.LayoutControlItem26.Location = New System.Drawing.Point(1020, 52)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem26.OptionsTableLayoutItem.RowIndex = 2
        Me.LayoutControlItem26.Size = New System.Drawing.Size(160, 26)
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextVisible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LayoutControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 84)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1184, 40)
        Me.PanelControl1.TabIndex = 1
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Receipt)
        Me.LayoutControl1.Controls.Add(Me.Payment)
        Me.LayoutControl1.Controls.Add(Me.PureRec)
        Me.LayoutControl1.Controls.Add(Me.PurePay)
        Me.LayoutControl1.Controls.Add(Me.AmtToPureRec)
        Me.LayoutControl1.Controls.Add(Me.AmtToPurePay)
        Me.LayoutControl1.Controls.Add(Me.PureMeltRec)
        Me.LayoutControl1.Controls.Add(Me.PureMeltPay)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.BTNSEARCHBILL)
        Me.LayoutControl1.Controls.Add(Me.BTNCHANGEDATE)
        Me.LayoutControl1.Controls.Add(Me.pRINT)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.BCG
        Me.LayoutControl1.Size = New System.Drawing.Size(1180, 36)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Receipt
        '
        Me.Receipt.Appearance.BackColor = System.Drawing.Color.Green
        Me.Receipt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Receipt.Appearance.ForeColor = System.Drawing.Color.White
        Me.Receipt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Receipt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.Receipt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Receipt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Receipt.Name = "Receipt"
        Me.Receipt.Size = New System.Drawing.Size(94, 32)
        Me.Receipt.TabIndex = 0
        Me.Receipt.Tag = "ACCOUNTSENTRY"
        Me.Receipt.Text = "Receipt"
        '
        'Payment
        '
        Me.Payment.Appearance.BackColor = System.Drawing.Color.Green
        Me.Payment.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Payment.Appearance.ForeColor = System.Drawing.Color.White
        Me.Payment.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Payment.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.Payment.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Payment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Payment.Name = "Payment"
        Me.Payment.Size = New System.Drawing.Size(94, 32)
        Me.Payment.TabIndex = 1
        Me.Payment.Tag = "ACCOUNTSENTRY"
        Me.Payment.Text = "Payment"
        '
        'PureRec
        '
        Me.PureRec.Appearance.BackColor = System.Drawing.Color.Green
        Me.PureRec.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PureRec.Appearance.ForeColor = System.Drawing.Color.White
        Me.PureRec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PureRec.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PureRec.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PureRec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PureRec.Name = "PureRec"
        Me.PureRec.Size = New System.Drawing.Size(94, 32)
        Me.PureRec.TabIndex = 2
        Me.PureRec.Tag = "ACCOUNTSENTRY"
        Me.PureRec.Text = "Pure Rec"
        '
        'PurePay
        '
        Me.PurePay.Appearance.BackColor = System.Drawing.Color.Green
        Me.PurePay.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurePay.Appearance.ForeColor = System.Drawing.Color.White
        Me.PurePay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PurePay.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PurePay.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PurePay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurePay.Name = "PurePay"
        Me.PurePay.Size = New System.Drawing.Size(94, 32)
        Me.PurePay.TabIndex = 3
        Me.PurePay.Tag = "ACCOUNTSENTRY"
        Me.PurePay.Text = "Pure Pay"
        '
        'AmtToPureRec
        '
        Me.AmtToPureRec.Appearance.BackColor = System.Drawing.Color.Green
        Me.AmtToPureRec.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtToPureRec.Appearance.ForeColor = System.Drawing.Color.White
        Me.AmtToPureRec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AmtToPureRec.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.AmtToPureRec.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.AmtToPureRec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AmtToPureRec.Name = "AmtToPureRec"
        Me.AmtToPureRec.Size = New System.Drawing.Size(94, 32)
        Me.AmtToPureRec.TabIndex = 4
        Me.AmtToPureRec.Tag = "ACCOUNTSENTRY"
        Me.AmtToPureRec.Text = "Amt To Pure Rec"
        '
        'AmtToPurePay
        '
        Me.AmtToPurePay.Appearance.BackColor = System.Drawing.Color.Green
        Me.AmtToPurePay.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtToPurePay.Appearance.ForeColor = System.Drawing.Color.White
        Me.AmtToPurePay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AmtToPurePay.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.AmtToPurePay.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.AmtToPurePay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AmtToPurePay.Name = "AmtToPurePay"
        Me.AmtToPurePay.Size = New System.Drawing.Size(94, 32)
        Me.AmtToPurePay.TabIndex = 5
        Me.AmtToPurePay.Tag = "ACCOUNTSENTRY"
        Me.AmtToPurePay.Text = "Amt To Pure Pay"
        '
        'PureMeltRec
        '
        Me.PureMeltRec.Appearance.BackColor = System.Drawing.Color.Green
        Me.PureMeltRec.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PureMeltRec.Appearance.ForeColor = System.Drawing.Color.White
        Me.PureMeltRec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PureMeltRec.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PureMeltRec.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PureMeltRec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PureMeltRec.Name = "PureMeltRec"
        Me.PureMeltRec.Size = New System.Drawing.Size(94, 32)
        Me.PureMeltRec.TabIndex = 6
        Me.PureMeltRec.Tag = "ACCOUNTSENTRY"
        Me.PureMeltRec.Text = "Pure Melt Rec"
        '
        'PureMeltPay
        '
        Me.PureMeltPay.Appearance.BackColor = System.Drawing.Color.Green
        Me.PureMeltPay.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PureMeltPay.Appearance.ForeColor = System.Drawing.Color.White
        Me.PureMeltPay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PureMeltPay.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PureMeltPay.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PureMeltPay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PureMeltPay.Name = "PureMeltPay"
        Me.PureMeltPay.Size = New System.Drawing.Size(94, 32)
        Me.PureMeltPay.TabIndex = 7
        Me.PureMeltPay.Tag = "ACCOUNTSENTRY"
        Me.PureMeltPay.Text = "Pure Melt Pay"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 32)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Account (F5)"
        '
        'BTNSEARCHBILL
        '
        Me.BTNSEARCHBILL.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.BTNSEARCHBILL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSEARCHBILL.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSEARCHBILL.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSEARCHBILL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSEARCHBILL.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSEARCHBILL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTNSEARCHBILL.Name = "BTNSEARCHBILL"
        Me.BTNSEARCHBILL.Size = New System.Drawing.Size(94, 32)
        Me.BTNSEARCHBILL.TabIndex = 9
        Me.BTNSEARCHBILL.Text = "Search Bill"
        '
        'BTNCHANGEDATE
        '
        Me.BTNCHANGEDATE.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.BTNCHANGEDATE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCHANGEDATE.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNCHANGEDATE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNCHANGEDATE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNCHANGEDATE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNCHANGEDATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTNCHANGEDATE.Name = "BTNCHANGEDATE"
        Me.BTNCHANGEDATE.Size = New System.Drawing.Size(94, 32)
        Me.BTNCHANGEDATE.TabIndex = 10
        Me.BTNCHANGEDATE.Text = "Change Date"
        '
        'pRINT
        '
        Me.pRINT.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.pRINT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pRINT.Appearance.ForeColor = System.Drawing.Color.White
        Me.pRINT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.pRINT.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.pRINT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.pRINT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pRINT.Name = "pRINT"
        Me.pRINT.Size = New System.Drawing.Size(94, 32)
        Me.pRINT.TabIndex = 11
        Me.pRINT.Text = "Print"
        '
        'BCG
        '
        Me.BCG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.BCG.GroupBordersVisible = False
        Me.BCG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem27, Me.LayoutControlItem28})
        Me.BCG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.BCG.Name = "BCG"
        Dim BC0 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC0.SizeType = System.Windows.Forms.SizeType.Percent
        BC0.Width = 8.33R
        Dim BC1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC1.SizeType = System.Windows.Forms.SizeType.Percent
        BC1.Width = 8.33R
        Dim BC2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC2.SizeType = System.Windows.Forms.SizeType.Percent
        BC2.Width = 8.33R
        Dim BC3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC3.SizeType = System.Windows.Forms.SizeType.Percent
        BC3.Width = 8.33R
        Dim BC4 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC4.SizeType = System.Windows.Forms.SizeType.Percent
        BC4.Width = 8.33R
        Dim BC5 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC5.SizeType = System.Windows.Forms.SizeType.Percent
        BC5.Width = 8.33R
        Dim BC6 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC6.SizeType = System.Windows.Forms.SizeType.Percent
        BC6.Width = 8.33R
        Dim BC7 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC7.SizeType = System.Windows.Forms.SizeType.Percent
        BC7.Width = 8.33R
        Dim BC8 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC8.SizeType = System.Windows.Forms.SizeType.Percent
        BC8.Width = 8.33R
        Dim BC9 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC9.SizeType = System.Windows.Forms.SizeType.Percent
        BC9.Width = 8.33R
        Dim BC10 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC10.SizeType = System.Windows.Forms.SizeType.Percent
        BC10.Width = 8.33R
        Dim BC11 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        BC11.SizeType = System.Windows.Forms.SizeType.Percent
        BC11.Width = 8.33R
        Me.BCG.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {BC0, BC1, BC2, BC3, BC4, BC5, BC6, BC7, BC8, BC9, BC10, BC11})
        Dim BR0 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        BR0.SizeType = System.Windows.Forms.SizeType.Percent
        BR0.Height = 100.0R
        Me.BCG.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {BR0})
        Me.BCG.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.BCG.Size = New System.Drawing.Size(1180, 36)
        Me.BCG.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.Receipt
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.Payment
        Me.LayoutControlItem7.Location = New System.Drawing.Point(98, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem7.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.PureRec
        Me.LayoutControlItem8.Location = New System.Drawing.Point(196, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem8.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.PurePay
        Me.LayoutControlItem9.Location = New System.Drawing.Point(294, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem9.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.AmtToPureRec
        Me.LayoutControlItem10.Location = New System.Drawing.Point(392, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.OptionsTableLayoutItem.ColumnIndex = 4
        Me.LayoutControlItem10.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.AmtToPurePay
        Me.LayoutControlItem11.Location = New System.Drawing.Point(490, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.OptionsTableLayoutItem.ColumnIndex = 5
        Me.LayoutControlItem11.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PureMeltRec
        Me.LayoutControlItem12.Location = New System.Drawing.Point(588, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.OptionsTableLayoutItem.ColumnIndex = 6
        Me.LayoutControlItem12.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.PureMeltPay
        Me.LayoutControlItem13.Location = New System.Drawing.Point(686, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.OptionsTableLayoutItem.ColumnIndex = 7
        Me.LayoutControlItem13.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.LabelControl2
        Me.LayoutControlItem14.Location = New System.Drawing.Point(784, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.OptionsTableLayoutItem.ColumnIndex = 8
        Me.LayoutControlItem14.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.BTNSEARCHBILL
        Me.LayoutControlItem15.Location = New System.Drawing.Point(882, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.OptionsTableLayoutItem.ColumnIndex = 9
        Me.LayoutControlItem15.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.BTNCHANGEDATE
        Me.LayoutControlItem27.Location = New System.Drawing.Point(980, 0)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.OptionsTableLayoutItem.ColumnIndex = 10
        Me.LayoutControlItem27.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextVisible = False
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.pRINT
        Me.LayoutControlItem28.Location = New System.Drawing.Point(1078, 0)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.OptionsTableLayoutItem.ColumnIndex = 11
        Me.LayoutControlItem28.Size = New System.Drawing.Size(98, 36)
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextVisible = False
        '
        'PNL_SUMMARY
        '
        Me.PNL_SUMMARY.Controls.Add(Me.RLC)
        Me.PNL_SUMMARY.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PNL_SUMMARY.Location = New System.Drawing.Point(0, 590)
        Me.PNL_SUMMARY.Name = "PNL_SUMMARY"
        Me.PNL_SUMMARY.Size = New System.Drawing.Size(1184, 72)
        Me.PNL_SUMMARY.TabIndex = 3
        '
        'RLC
        '
        Me.RLC.Controls.Add(Me.GroupControl1)
        Me.RLC.Controls.Add(Me.GroupControl2)
        Me.RLC.Controls.Add(Me.GroupControl3)
        Me.RLC.Controls.Add(Me.GroupControl4)
        Me.RLC.Controls.Add(Me.GroupControl5)
        Me.RLC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RLC.Location = New System.Drawing.Point(2, 2)
        Me.RLC.Name = "RLC"
        Me.RLC.Root = Me.RCG
        Me.RLC.Size = New System.Drawing.Size(1180, 68)
        Me.RLC.TabIndex = 0
        Me.RLC.Text = "RLC"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LAmount)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(232, 64)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Amount"
        '
        'LAmount
        '
        Me.LAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAmount.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAmount.Name = "LAmount"
        Me.LAmount.TabIndex = 0
        Me.LAmount.Text = "0.00"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LGold)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(232, 64)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Gold"
        '
        'LGold
        '
        Me.LGold.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGold.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LGold.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LGold.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LGold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LGold.Name = "LGold"
        Me.LGold.TabIndex = 0
        Me.LGold.Text = "0.00"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LSilver)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(232, 64)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Silver"
        '
        'LSilver
        '
        Me.LSilver.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSilver.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LSilver.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LSilver.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LSilver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LSilver.Name = "LSilver"
        Me.LSilver.TabIndex = 0
        Me.LSilver.Text = "0.00"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LMeltGold)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(232, 64)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Melt Gold"
        '
        'LMeltGold
        '
        Me.LMeltGold.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LMeltGold.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LMeltGold.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LMeltGold.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LMeltGold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LMeltGold.Name = "LMeltGold"
        Me.LMeltGold.TabIndex = 0
        Me.LMeltGold.Text = "0.00"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LMeltSilver)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(232, 64)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Melt Silver"
        '
        'LMeltSilver
        '
        Me.LMeltSilver.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LMeltSilver.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LMeltSilver.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LMeltSilver.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LMeltSilver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LMeltSilver.Name = "LMeltSilver"
        Me.LMeltSilver.TabIndex = 0
        Me.LMeltSilver.Text = "0.00"
        '
        'RCG
        '
        Me.RCG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.RCG.GroupBordersVisible = False
        Me.RCG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.RCG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.RCG.Name = "RCG"
        Dim RC0 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        RC0.SizeType = System.Windows.Forms.SizeType.Percent
        RC0.Width = 20.0R
        Dim RC1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        RC1.SizeType = System.Windows.Forms.SizeType.Percent
        RC1.Width = 20.0R
        Dim RC2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        RC2.SizeType = System.Windows.Forms.SizeType.Percent
        RC2.Width = 20.0R
        Dim RC3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        RC3.SizeType = System.Windows.Forms.SizeType.Percent
        RC3.Width = 20.0R
        Dim RC4 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        RC4.SizeType = System.Windows.Forms.SizeType.Percent
        RC4.Width = 20.0R
        Me.RCG.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {RC0, RC1, RC2, RC3, RC4})
        Dim RR0 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        RR0.SizeType = System.Windows.Forms.SizeType.Percent
        RR0.Height = 100.0R
        Me.RCG.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RR0})
        Me.RCG.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.RCG.Size = New System.Drawing.Size(1180, 68)
        Me.RCG.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GroupControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(236, 68)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GroupControl2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(236, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem2.Size = New System.Drawing.Size(236, 68)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GroupControl3
        Me.LayoutControlItem3.Location = New System.Drawing.Point(472, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem3.Size = New System.Drawing.Size(236, 68)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.GroupControl4
        Me.LayoutControlItem4.Location = New System.Drawing.Point(708, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem4.Size = New System.Drawing.Size(236, 68)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.GroupControl5
        Me.LayoutControlItem5.Location = New System.Drawing.Point(944, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.OptionsTableLayoutItem.ColumnIndex = 4
        Me.LayoutControlItem5.Size = New System.Drawing.Size(236, 68)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.DGV)
        Me.PanelControl3.Controls.Add(Me.CGRID)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 124)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1184, 466)
        Me.PanelControl3.TabIndex = 2
        '
        'HeaderStyle
        '
        HeaderStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        HeaderStyle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumberStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.BackgroundColor = System.Drawing.Color.White
        Me.DGV.ColumnHeadersDefaultCellStyle = HeaderStyle
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BTNPrint, Me.VNo, Me.VDate, Me.Mode, Me.Product, Me.GrossWeight, Me.Purity, Me.NetWeight, Me.Rate, Me.Amount, Me.Gold, Me.Silver, Me.MeltGold, Me.MeltSilver, Me.Debit, Me.Credit, Me.Balance, Me.Edit})
        Me.DGV.ContextMenuStrip = Me.CMS
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(2, 2)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(1180, 462)
        Me.DGV.TabIndex = 0
        '
        'BTNPrint
        '
        Me.BTNPrint.HeaderText = ""
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.ReadOnly = True
        Me.BTNPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNPrint.Width = 60
        '
        'VNo
        '
        Me.VNo.HeaderText = "VNo"
        Me.VNo.Name = "VNo"
        Me.VNo.ReadOnly = True
        Me.VNo.Width = 90
        '
        'VDate
        '
        Me.VDate.HeaderText = "Date"
        Me.VDate.Name = "VDate"
        Me.VDate.ReadOnly = True
        Me.VDate.Width = 80
        '
        'Mode
        '
        Me.Mode.HeaderText = "Mode"
        Me.Mode.Name = "Mode"
        Me.Mode.ReadOnly = True
        Me.Mode.Width = 130
        '
        'Product
        '
        Me.Product.HeaderText = "Product"
        Me.Product.Name = "Product"
        Me.Product.ReadOnly = True
        Me.Product.Width = 120
        '
        'GrossWeight
        '
        Me.GrossWeight.DefaultCellStyle = NumberStyle
        Me.GrossWeight.HeaderText = "Gr.Weight"
        Me.GrossWeight.Name = "GrossWeight"
        Me.GrossWeight.ReadOnly = True
        Me.GrossWeight.Width = 80
        '
        'Purity
        '
        Me.Purity.HeaderText = "Purity"
        Me.Purity.Name = "Purity"
        Me.Purity.ReadOnly = True
        Me.Purity.Width = 80
        '
        'NetWeight
        '
        Me.NetWeight.DefaultCellStyle = NumberStyle
        Me.NetWeight.HeaderText = "Net Weight"
        Me.NetWeight.Name = "NetWeight"
        Me.NetWeight.ReadOnly = True
        Me.NetWeight.Width = 80
        '
        'Rate
        '
        Me.Rate.DefaultCellStyle = NumberStyle
        Me.Rate.HeaderText = "Rate"
        Me.Rate.Name = "Rate"
        Me.Rate.ReadOnly = True
        Me.Rate.Width = 80
        '
        'Amount
        '
        Me.Amount.DefaultCellStyle = NumberStyle
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 90
        '
        'Gold
        '
        Me.Gold.DefaultCellStyle = NumberStyle
        Me.Gold.HeaderText = "Gold"
        Me.Gold.Name = "Gold"
        Me.Gold.ReadOnly = True
        Me.Gold.Width = 80
        '
        'Silver
        '
        Me.Silver.DefaultCellStyle = NumberStyle
        Me.Silver.HeaderText = "Silver"
        Me.Silver.Name = "Silver"
        Me.Silver.ReadOnly = True
        Me.Silver.Width = 80
        '
        'MeltGold
        '
        Me.MeltGold.DefaultCellStyle = NumberStyle
        Me.MeltGold.HeaderText = "Melt Gold"
        Me.MeltGold.Name = "MeltGold"
        Me.MeltGold.ReadOnly = True
        Me.MeltGold.Width = 80
        '
        'MeltSilver
        '
        Me.MeltSilver.DefaultCellStyle = NumberStyle
        Me.MeltSilver.HeaderText = "Melt Silver"
        Me.MeltSilver.Name = "MeltSilver"
        Me.MeltSilver.ReadOnly = True
        Me.MeltSilver.Width = 80
        '
        'Debit
        '
        Me.Debit.DefaultCellStyle = NumberStyle
        Me.Debit.HeaderText = "Debit"
        Me.Debit.Name = "Debit"
        Me.Debit.ReadOnly = True
        Me.Debit.Width = 90
        '
        'Credit
        '
        Me.Credit.DefaultCellStyle = NumberStyle
        Me.Credit.HeaderText = "Credit"
        Me.Credit.Name = "Credit"
        Me.Credit.ReadOnly = True
        Me.Credit.Width = 90
        '
        'Balance
        '
        Me.Balance.DefaultCellStyle = NumberStyle
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        Me.Balance.Width = 110
        '
        'Edit
        '
        Me.Edit.HeaderText = ""
        Me.Edit.Name = "Edit"
        Me.Edit.ReadOnly = True
        Me.Edit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Edit.Width = 60
        '
        'CGRID
        '
        Me.CGRID.AllowUserToAddRows = False
        Me.CGRID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.CGRID.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CGRID.Name = "CGRID"
        Me.CGRID.RowHeadersVisible = False
        Me.CGRID.Size = New System.Drawing.Size(1180, 120)
        Me.CGRID.TabIndex = 1
        Me.CGRID.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Column5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Column6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Column7"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Column8"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Column9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Column10"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Column11"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'CMS
        '
        Me.CMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeDateToolStripMenuItem, Me.ChangeAccountToolStripMenuItem})
        Me.CMS.Name = "CMS"
        Me.CMS.Size = New System.Drawing.Size(166, 48)
        '
        'ChangeDateToolStripMenuItem
        '
        Me.ChangeDateToolStripMenuItem.Name = "ChangeDateToolStripMenuItem"
        Me.ChangeDateToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ChangeDateToolStripMenuItem.Text = "Change Date"
        '
        'ChangeAccountToolStripMenuItem
        '
        Me.ChangeAccountToolStripMenuItem.Name = "ChangeAccountToolStripMenuItem"
        Me.ChangeAccountToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ChangeAccountToolStripMenuItem.Text = "Change Account"
        '
        'Master_Ledgeraccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 662)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PNL_SUMMARY)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.KeyPreview = True
        Me.Name = "Master_Ledgeraccount"
        Me.Text = "Ledger Accounts"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNL_SUMMARY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BCG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RCG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LAccType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGRID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl5.ResumeLayout(False)
        Me.LayoutControl1.ResumeLayout(False)
        Me.LayoutControl2.ResumeLayout(False)
        Me.RLC.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl3.ResumeLayout(False)
        Me.PNL_SUMMARY.ResumeLayout(False)
        Me.CMS.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMS As System.Windows.Forms.ContextMenuStrip
    Public WithEvents CGRID As SelnoNix.MyDataGridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents BCG As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents AmtToPurePay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AmtToPureRec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PurePay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PureRec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Payment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Receipt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents PNL_SUMMARY As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RLC As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RCG As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TCG As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPhone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Public WithEvents DGV As SelnoNix.MyDGVSearch
    Friend WithEvents LAccountType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAccType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PureMeltRec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
End Class
