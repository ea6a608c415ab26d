Partial Class frmOrderform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LAccount = New DevExpress.XtraEditors.LabelControl()
        Me.LVNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LAddress = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LPhone = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LOldGold = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDelete = New DevExpress.XtraEditors.LabelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.LBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.LTender = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Tender_F9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.LNetamount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.LOldPurchase = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.OGrid = New SelnoNix.MyDataGridView()
        Me.OProduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OPurity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLessweight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ONetWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OWaste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OTouch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OPureWt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORound = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PGrid = New SelnoNix.MyDataGridView()
        Me.Productname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Batch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WastageRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MakingCharges = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Taxable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BTNAdddetails = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.OGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LAccount)
        Me.PanelControl1.Controls.Add(Me.LVNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(987, 33)
        Me.PanelControl1.TabIndex = 137
        '
        'LDate
        '
        Me.LDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.LDate.Location = New System.Drawing.Point(211, 0)
        Me.LDate.Name = "LDate"
        Me.LDate.Size = New System.Drawing.Size(137, 33)
        Me.LDate.TabIndex = 6
        Me.LDate.Text = "16/04/1989"
        '
        'LabelControl6
        '
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(177, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(34, 33)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Date:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl4.Location = New System.Drawing.Point(566, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(57, 33)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Customer:"
        '
        'LAccount
        '
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Right
        Me.LAccount.Location = New System.Drawing.Point(623, 0)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Size = New System.Drawing.Size(364, 33)
        Me.LAccount.TabIndex = 3
        Me.LAccount.Text = "Customer"
        '
        'LVNo
        '
        Me.LVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LVNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.LVNo.Location = New System.Drawing.Point(41, 0)
        Me.LVNo.Name = "LVNo"
        Me.LVNo.Size = New System.Drawing.Size(136, 33)
        Me.LVNo.TabIndex = 1
        Me.LVNo.Text = "VNo"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 33)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "VNo:"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LAddress)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(987, 33)
        Me.PanelControl3.TabIndex = 139
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl5.Location = New System.Drawing.Point(566, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(57, 33)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Address:"
        '
        'LAddress
        '
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAddress.Dock = System.Windows.Forms.DockStyle.Right
        Me.LAddress.Location = New System.Drawing.Point(623, 0)
        Me.LAddress.Name = "LAddress"
        Me.LAddress.Size = New System.Drawing.Size(364, 33)
        Me.LAddress.TabIndex = 3
        Me.LAddress.Text = "Address"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LStatus)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Controls.Add(Me.LPhone)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 66)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(987, 33)
        Me.PanelControl4.TabIndex = 140
        '
        'LStatus
        '
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Location = New System.Drawing.Point(41, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(525, 33)
        Me.LStatus.TabIndex = 6
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(41, 33)
        Me.LabelControl7.TabIndex = 5
        Me.LabelControl7.Text = "Status:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl2.Location = New System.Drawing.Point(566, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(57, 33)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Phone:"
        '
        'LPhone
        '
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPhone.Dock = System.Windows.Forms.DockStyle.Right
        Me.LPhone.Location = New System.Drawing.Point(623, 0)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(364, 33)
        Me.LPhone.TabIndex = 3
        Me.LPhone.Text = "Phone"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.BTNAdddetails)
        Me.PanelControl5.Controls.Add(Me.LabelControl39)
        Me.PanelControl5.Controls.Add(Me.LabelControl13)
        Me.PanelControl5.Controls.Add(Me.LWeight)
        Me.PanelControl5.Controls.Add(Me.LabelControl8)
        Me.PanelControl5.Controls.Add(Me.LOldGold)
        Me.PanelControl5.Controls.Add(Me.LabelControl19)
        Me.PanelControl5.Controls.Add(Me.BTNDelete)
        Me.PanelControl5.Controls.Add(Me.BTNReprint)
        Me.PanelControl5.Controls.Add(Me.BTNPrint)
        Me.PanelControl5.Controls.Add(Me.BTNSave)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(0, 520)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(987, 33)
        Me.PanelControl5.TabIndex = 142
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl39.Location = New System.Drawing.Point(732, 2)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(129, 29)
        Me.LabelControl39.TabIndex = 183
        Me.LabelControl39.Text = "0.00"
        '
        'LabelControl13
        '
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(652, 2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(80, 29)
        Me.LabelControl13.TabIndex = 182
        Me.LabelControl13.Text = "Old Purchase No:"
        '
        'LWeight
        '
        Me.LWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Left
        Me.LWeight.Location = New System.Drawing.Point(523, 2)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Size = New System.Drawing.Size(129, 29)
        Me.LWeight.TabIndex = 181
        Me.LWeight.Text = "0.00"
        '
        'LabelControl8
        '
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(466, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(57, 29)
        Me.LabelControl8.TabIndex = 180
        Me.LabelControl8.Text = "Weight"
        '
        'LOldGold
        '
        Me.LOldGold.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOldGold.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LOldGold.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LOldGold.Dock = System.Windows.Forms.DockStyle.Left
        Me.LOldGold.Location = New System.Drawing.Point(333, 2)
        Me.LOldGold.Name = "LOldGold"
        Me.LOldGold.Size = New System.Drawing.Size(133, 29)
        Me.LOldGold.TabIndex = 179
        Me.LOldGold.Text = "0.00"
        '
        'LabelControl19
        '
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl19.Location = New System.Drawing.Point(276, 2)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(57, 29)
        Me.LabelControl19.TabIndex = 178
        Me.LabelControl19.Text = "Old Weight:"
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
        Me.BTNDelete.LineLocation = DevExpress.XtraEditors.LineLocation.Center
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
        Me.BTNReprint.LineLocation = DevExpress.XtraEditors.LineLocation.Center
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
        Me.BTNPrint.LineLocation = DevExpress.XtraEditors.LineLocation.Center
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
        Me.BTNSave.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNSave.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSave.LineVisible = True
        Me.BTNSave.Location = New System.Drawing.Point(2, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(66, 29)
        Me.BTNSave.TabIndex = 169
        Me.BTNSave.Text = "(S)ave"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 99)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(987, 421)
        Me.PanelControl2.TabIndex = 143
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.PanelControl6)
        Me.GroupControl2.Controls.Add(Me.OGrid)
        Me.GroupControl2.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Add Items", Nothing)})
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 182)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(983, 210)
        Me.GroupControl2.TabIndex = 139
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(68, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(628, 19)
        Me.LabelControl3.TabIndex = 57
        Me.LabelControl3.Text = "Old Purchase"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.PanelControl11)
        Me.PanelControl6.Controls.Add(Me.PanelControl9)
        Me.PanelControl6.Controls.Add(Me.PanelControl10)
        Me.PanelControl6.Controls.Add(Me.PanelControl8)
        Me.PanelControl6.Controls.Add(Me.PanelControl7)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(700, 26)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(281, 182)
        Me.PanelControl6.TabIndex = 56
        '
        'PanelControl11
        '
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl11.Controls.Add(Me.LBalance)
        Me.PanelControl11.Controls.Add(Me.LabelControl18)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl11.Location = New System.Drawing.Point(2, 134)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(277, 46)
        Me.PanelControl11.TabIndex = 148
        '
        'LBalance
        '
        Me.LBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBalance.Location = New System.Drawing.Point(107, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(170, 46)
        Me.LBalance.TabIndex = 5
        Me.LBalance.Text = "0.00"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl18.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(107, 46)
        Me.LabelControl18.TabIndex = 4
        Me.LabelControl18.Text = "Balance:"
        '
        'PanelControl9
        '
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.LTender)
        Me.PanelControl9.Controls.Add(Me.BTN_Tender_F9)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 101)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(277, 33)
        Me.PanelControl9.TabIndex = 147
        '
        'LTender
        '
        Me.LTender.Appearance.BackColor = System.Drawing.Color.White
        Me.LTender.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTender.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTender.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTender.Location = New System.Drawing.Point(107, 0)
        Me.LTender.Name = "LTender"
        Me.LTender.Size = New System.Drawing.Size(170, 33)
        Me.LTender.TabIndex = 176
        Me.LTender.Text = "0.00"
        '
        'BTN_Tender_F9
        '
        Me.BTN_Tender_F9.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTN_Tender_F9.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BTN_Tender_F9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Tender_F9.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Tender_F9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Tender_F9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Tender_F9.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Tender_F9.Location = New System.Drawing.Point(0, 0)
        Me.BTN_Tender_F9.Name = "BTN_Tender_F9"
        Me.BTN_Tender_F9.Size = New System.Drawing.Size(107, 33)
        Me.BTN_Tender_F9.TabIndex = 175
        Me.BTN_Tender_F9.Text = "F9.Advance"
        '
        'PanelControl10
        '
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.LNetamount)
        Me.PanelControl10.Controls.Add(Me.LabelControl11)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 68)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(277, 33)
        Me.PanelControl10.TabIndex = 146
        '
        'LNetamount
        '
        Me.LNetamount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNetamount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LNetamount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LNetamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LNetamount.Location = New System.Drawing.Point(107, 0)
        Me.LNetamount.Name = "LNetamount"
        Me.LNetamount.Size = New System.Drawing.Size(170, 33)
        Me.LNetamount.TabIndex = 176
        Me.LNetamount.Text = "0.00"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl11.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl11.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(107, 33)
        Me.LabelControl11.TabIndex = 4
        Me.LabelControl11.Text = "Netamount:"
        '
        'PanelControl8
        '
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.LOldPurchase)
        Me.PanelControl8.Controls.Add(Me.LabelControl10)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 35)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(277, 33)
        Me.PanelControl8.TabIndex = 142
        '
        'LOldPurchase
        '
        Me.LOldPurchase.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOldPurchase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LOldPurchase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LOldPurchase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOldPurchase.Location = New System.Drawing.Point(107, 0)
        Me.LOldPurchase.Name = "LOldPurchase"
        Me.LOldPurchase.Size = New System.Drawing.Size(170, 33)
        Me.LOldPurchase.TabIndex = 176
        Me.LOldPurchase.Text = "0.00"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl10.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl10.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(107, 33)
        Me.LabelControl10.TabIndex = 4
        Me.LabelControl10.Text = "Old Purchase:"
        '
        'PanelControl7
        '
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.LAmount)
        Me.PanelControl7.Controls.Add(Me.LabelControl12)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(277, 33)
        Me.PanelControl7.TabIndex = 141
        '
        'LAmount
        '
        Me.LAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAmount.Location = New System.Drawing.Point(107, 0)
        Me.LAmount.Name = "LAmount"
        Me.LAmount.Size = New System.Drawing.Size(170, 33)
        Me.LAmount.TabIndex = 176
        Me.LAmount.Text = "0.00"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl12.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl12.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(107, 33)
        Me.LabelControl12.TabIndex = 4
        Me.LabelControl12.Text = "Amount:"
        '
        'OGrid
        '
        Me.OGrid.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightYellow
        Me.OGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.OGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.OGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.OGrid.ColumnHeadersHeight = 30
        Me.OGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.OGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OProduct, Me.OPurity, Me.OType, Me.OQty, Me.OWeight, Me.OLessweight, Me.ONetWeight, Me.OWaste, Me.OTouch, Me.OPureWt, Me.ORate, Me.ORound, Me.OAmount})
        Me.OGrid.Dock = System.Windows.Forms.DockStyle.Left
        Me.OGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.OGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.OGrid.Location = New System.Drawing.Point(2, 26)
        Me.OGrid.Name = "OGrid"
        Me.OGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.OGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.OGrid.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.OGrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OGrid.RowTemplate.Height = 30
        Me.OGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.OGrid.Size = New System.Drawing.Size(698, 182)
        Me.OGrid.TabIndex = 55
        '
        'OProduct
        '
        Me.OProduct.DataPropertyName = "OProduct"
        Me.OProduct.FillWeight = 120.0!
        Me.OProduct.HeaderText = "Particular"
        Me.OProduct.Name = "OProduct"
        Me.OProduct.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OProduct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OPurity
        '
        Me.OPurity.HeaderText = "OPurity"
        Me.OPurity.Name = "OPurity"
        Me.OPurity.Visible = False
        '
        'OType
        '
        Me.OType.HeaderText = "Type"
        Me.OType.Name = "OType"
        '
        'OQty
        '
        Me.OQty.HeaderText = "Qty"
        Me.OQty.Name = "OQty"
        '
        'OWeight
        '
        Me.OWeight.DataPropertyName = "OWeight"
        Me.OWeight.HeaderText = "Weight"
        Me.OWeight.Name = "OWeight"
        '
        'OLessweight
        '
        Me.OLessweight.FillWeight = 70.0!
        Me.OLessweight.HeaderText = "Less Wt"
        Me.OLessweight.Name = "OLessweight"
        '
        'ONetWeight
        '
        Me.ONetWeight.HeaderText = "NetWt"
        Me.ONetWeight.Name = "ONetWeight"
        '
        'OWaste
        '
        Me.OWaste.DataPropertyName = "OWaste"
        Me.OWaste.HeaderText = "Waste"
        Me.OWaste.Name = "OWaste"
        Me.OWaste.Visible = False
        '
        'OTouch
        '
        Me.OTouch.DataPropertyName = "OTouch"
        Me.OTouch.FillWeight = 70.0!
        Me.OTouch.HeaderText = "Touch"
        Me.OTouch.Name = "OTouch"
        '
        'OPureWt
        '
        Me.OPureWt.HeaderText = "Pure Wt"
        Me.OPureWt.Name = "OPureWt"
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
        Me.OAmount.FillWeight = 120.0!
        Me.OAmount.HeaderText = "Amount"
        Me.OAmount.Name = "OAmount"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PGrid)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(983, 180)
        Me.GroupControl1.TabIndex = 138
        Me.GroupControl1.Text = "Customer Order"
        '
        'PGrid
        '
        Me.PGrid.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PGrid.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightYellow
        Me.PGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.PGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.PGrid.ColumnHeadersHeight = 33
        Me.PGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Productname, Me.Description, Me.Batch, Me.Weight, Me.WastageRate, Me.Rate, Me.MakingCharges, Me.Taxable, Me.Tax, Me.TaxAmount, Me.Amount})
        Me.PGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.PGrid.Location = New System.Drawing.Point(2, 20)
        Me.PGrid.Name = "PGrid"
        Me.PGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.PGrid.RowHeadersWidth = 50
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightCyan
        Me.PGrid.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.PGrid.RowTemplate.Height = 30
        Me.PGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.PGrid.Size = New System.Drawing.Size(979, 158)
        Me.PGrid.TabIndex = 137
        '
        'Productname
        '
        Me.Productname.FillWeight = 200.0!
        Me.Productname.HeaderText = "Productname"
        Me.Productname.Name = "Productname"
        '
        'Description
        '
        Me.Description.FillWeight = 120.0!
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        '
        'Batch
        '
        Me.Batch.FillWeight = 70.0!
        Me.Batch.HeaderText = "TagNo"
        Me.Batch.Name = "Batch"
        Me.Batch.Visible = False
        '
        'Weight
        '
        Me.Weight.FillWeight = 50.0!
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        '
        'WastageRate
        '
        Me.WastageRate.FillWeight = 50.0!
        Me.WastageRate.HeaderText = "Waste%"
        Me.WastageRate.Name = "WastageRate"
        '
        'Rate
        '
        Me.Rate.HeaderText = "Rate"
        Me.Rate.Name = "Rate"
        '
        'MakingCharges
        '
        Me.MakingCharges.FillWeight = 50.0!
        Me.MakingCharges.HeaderText = "MC"
        Me.MakingCharges.Name = "MakingCharges"
        '
        'Taxable
        '
        Me.Taxable.HeaderText = "Taxable"
        Me.Taxable.Name = "Taxable"
        Me.Taxable.ReadOnly = True
        '
        'Tax
        '
        Me.Tax.FillWeight = 30.0!
        Me.Tax.HeaderText = "Tax%"
        Me.Tax.Name = "Tax"
        '
        'TaxAmount
        '
        Me.TaxAmount.FillWeight = 60.0!
        Me.TaxAmount.HeaderText = "Tax"
        Me.TaxAmount.Name = "TaxAmount"
        Me.TaxAmount.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.FillWeight = 125.0!
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'BTNAdddetails
        '
        Me.BTNAdddetails.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNAdddetails.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNAdddetails.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNAdddetails.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNAdddetails.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNAdddetails.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNAdddetails.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNAdddetails.AutoEllipsis = True
        Me.BTNAdddetails.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNAdddetails.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNAdddetails.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.BTNAdddetails.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNAdddetails.LineVisible = True
        Me.BTNAdddetails.Location = New System.Drawing.Point(889, 2)
        Me.BTNAdddetails.Name = "BTNAdddetails"
        Me.BTNAdddetails.Size = New System.Drawing.Size(96, 29)
        Me.BTNAdddetails.TabIndex = 184
        Me.BTNAdddetails.Text = "Add Details"
        '
        'frmOrderform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 553)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.KeyPreview = True
        Me.Name = "frmOrderform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrderform"
        Me.TopMost = True
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.OGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
