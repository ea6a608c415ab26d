Partial Class frmPawnPaymentform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LPhone = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LAddress = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Changeaccount = New DevExpress.XtraEditors.LabelControl()
        Me.LAccount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.LDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.LoanNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Bodypanel = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.TotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ChitCharges = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.AInterest = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LAmount = New DevExpress.XtraEditors.TextEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LReturnDate = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.AChitChargesrate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.AInterestRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.LMaxValue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.LNetweight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.MODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LessWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.LInterest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GV = New MyDataGridView()
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Particular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LAddItems = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNDelete = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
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
        Me.Panel4.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.Bodypanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bodypanel.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.TotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.ChitCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.AInterest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.LAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.AChitChargesrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AInterestRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.LMaxValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.LNetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.MODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LessWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.LInterest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.PanelControl4)
        Me.Panel4.Controls.Add(Me.PanelControl3)
        Me.Panel4.Controls.Add(Me.PanelControl1)
        Me.Panel4.Controls.Add(Me.PanelControl13)
        Me.Panel4.Controls.Add(Me.PanelControl12)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(726, 168)
        Me.Panel4.TabIndex = 144
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LabelControl26)
        Me.PanelControl4.Controls.Add(Me.LabelControl25)
        Me.PanelControl4.Controls.Add(Me.LPhone)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 132)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(726, 33)
        Me.PanelControl4.TabIndex = 146
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl26.Location = New System.Drawing.Point(549, 0)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl26.Size = New System.Drawing.Size(177, 33)
        Me.LabelControl26.TabIndex = 8
        Me.LabelControl26.Text = "OPEN"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl25.Location = New System.Drawing.Point(427, 0)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl25.Size = New System.Drawing.Size(122, 33)
        Me.LabelControl25.TabIndex = 7
        Me.LabelControl25.Text = "Status:"
        '
        'LPhone
        '
        Me.LPhone.Appearance.BackColor = System.Drawing.Color.White
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LPhone.Dock = System.Windows.Forms.DockStyle.Left
        Me.LPhone.Location = New System.Drawing.Point(149, 0)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LPhone.Size = New System.Drawing.Size(278, 33)
        Me.LPhone.TabIndex = 5
        Me.LPhone.Text = "Phone"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Phone:"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LAddress)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 99)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(726, 33)
        Me.PanelControl3.TabIndex = 145
        '
        'LAddress
        '
        Me.LAddress.Appearance.BackColor = System.Drawing.Color.White
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAddress.Location = New System.Drawing.Point(149, 0)
        Me.LAddress.Name = "LAddress"
        Me.LAddress.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LAddress.Size = New System.Drawing.Size(577, 33)
        Me.LAddress.TabIndex = 5
        Me.LAddress.Text = "Address"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Address:"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.BTN_Changeaccount)
        Me.PanelControl1.Controls.Add(Me.LAccount)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 66)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(726, 33)
        Me.PanelControl1.TabIndex = 144
        '
        'BTN_Changeaccount
        '
        Me.BTN_Changeaccount.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.BTN_Changeaccount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Changeaccount.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Changeaccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_Changeaccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTN_Changeaccount.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Changeaccount.Location = New System.Drawing.Point(654, 0)
        Me.BTN_Changeaccount.Name = "BTN_Changeaccount"
        Me.BTN_Changeaccount.Size = New System.Drawing.Size(72, 33)
        Me.BTN_Changeaccount.TabIndex = 92
        Me.BTN_Changeaccount.Text = "Change"
        '
        'LAccount
        '
        Me.LAccount.Appearance.BackColor = System.Drawing.Color.White
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccount.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAccount.Location = New System.Drawing.Point(149, 0)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LAccount.Size = New System.Drawing.Size(577, 33)
        Me.LAccount.TabIndex = 5
        Me.LAccount.Text = "Customer"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Customer:"
        '
        'PanelControl13
        '
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Controls.Add(Me.LDate)
        Me.PanelControl13.Controls.Add(Me.LabelControl6)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(726, 33)
        Me.PanelControl13.TabIndex = 143
        '
        'LDate
        '
        Me.LDate.Appearance.BackColor = System.Drawing.Color.White
        Me.LDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDate.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDate.Location = New System.Drawing.Point(149, 0)
        Me.LDate.Name = "LDate"
        Me.LDate.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LDate.Size = New System.Drawing.Size(577, 33)
        Me.LDate.TabIndex = 10
        Me.LDate.Text = "16/04/1989"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "Date:"
        '
        'PanelControl12
        '
        Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl12.Controls.Add(Me.LoanNo)
        Me.PanelControl12.Controls.Add(Me.LabelControl1)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(726, 33)
        Me.PanelControl12.TabIndex = 142
        '
        'LoanNo
        '
        Me.LoanNo.Appearance.BackColor = System.Drawing.Color.White
        Me.LoanNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoanNo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LoanNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LoanNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoanNo.Location = New System.Drawing.Point(149, 0)
        Me.LoanNo.Name = "LoanNo"
        Me.LoanNo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LoanNo.Size = New System.Drawing.Size(577, 33)
        Me.LoanNo.TabIndex = 10
        Me.LoanNo.Text = "0.00"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Loan No"
        '
        'Bodypanel
        '
        Me.Bodypanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Bodypanel.Controls.Add(Me.PanelControl2)
        Me.Bodypanel.Controls.Add(Me.Panel1)
        Me.Bodypanel.Controls.Add(Me.PanelControl16)
        Me.Bodypanel.Controls.Add(Me.PanelControl11)
        Me.Bodypanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bodypanel.Location = New System.Drawing.Point(0, 168)
        Me.Bodypanel.Name = "Bodypanel"
        Me.Bodypanel.Size = New System.Drawing.Size(726, 447)
        Me.Bodypanel.TabIndex = 145
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Panel3)
        Me.PanelControl2.Controls.Add(Me.Panel2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 180)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(726, 229)
        Me.PanelControl2.TabIndex = 159
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupControl5)
        Me.Panel3.Controls.Add(Me.GroupControl4)
        Me.Panel3.Controls.Add(Me.GroupControl3)
        Me.Panel3.Controls.Add(Me.GroupControl1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(489, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(235, 225)
        Me.Panel3.TabIndex = 165
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.TotalAmount)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 159)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(235, 66)
        Me.GroupControl5.TabIndex = 175
        Me.GroupControl5.Text = "Amount"
        '
        'TotalAmount
        '
        Me.TotalAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalAmount.Location = New System.Drawing.Point(2, 20)
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmount.Properties.Appearance.Options.UseFont = True
        Me.TotalAmount.Properties.ReadOnly = True
        Me.TotalAmount.Size = New System.Drawing.Size(231, 48)
        Me.TotalAmount.TabIndex = 164
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.ChitCharges)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(0, 114)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(235, 45)
        Me.GroupControl4.TabIndex = 174
        Me.GroupControl4.Text = "Chit Charges"
        '
        'ChitCharges
        '
        Me.ChitCharges.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChitCharges.EditValue = "0"
        Me.ChitCharges.Location = New System.Drawing.Point(2, 20)
        Me.ChitCharges.Name = "ChitCharges"
        Me.ChitCharges.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChitCharges.Properties.Appearance.Options.UseFont = True
        Me.ChitCharges.Properties.ReadOnly = True
        Me.ChitCharges.Size = New System.Drawing.Size(231, 30)
        Me.ChitCharges.TabIndex = 164
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.AInterest)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 69)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(235, 45)
        Me.GroupControl3.TabIndex = 173
        Me.GroupControl3.Text = "Advance Interest"
        '
        'AInterest
        '
        Me.AInterest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AInterest.EditValue = "0"
        Me.AInterest.Location = New System.Drawing.Point(2, 20)
        Me.AInterest.Name = "AInterest"
        Me.AInterest.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AInterest.Properties.Appearance.Options.UseFont = True
        Me.AInterest.Properties.ReadOnly = True
        Me.AInterest.Size = New System.Drawing.Size(231, 30)
        Me.AInterest.TabIndex = 164
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LAmount)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(235, 69)
        Me.GroupControl1.TabIndex = 172
        Me.GroupControl1.Text = "Amount"
        '
        'LAmount
        '
        Me.LAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAmount.Location = New System.Drawing.Point(2, 20)
        Me.LAmount.Name = "LAmount"
        Me.LAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold)
        Me.LAmount.Properties.Appearance.Options.UseFont = True
        Me.LAmount.Size = New System.Drawing.Size(231, 48)
        Me.LAmount.TabIndex = 164
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupControl2)
        Me.Panel2.Controls.Add(Me.PanelControl6)
        Me.Panel2.Controls.Add(Me.PanelControl10)
        Me.Panel2.Controls.Add(Me.PanelControl8)
        Me.Panel2.Controls.Add(Me.PanelControl5)
        Me.Panel2.Controls.Add(Me.PanelControl14)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(487, 225)
        Me.Panel2.TabIndex = 164
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl2.Controls.Add(Me.LReturnDate)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.Location = New System.Drawing.Point(0, 165)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(487, 60)
        Me.GroupControl2.TabIndex = 172
        Me.GroupControl2.Text = "Return Date"
        '
        'LReturnDate
        '
        Me.LReturnDate.Appearance.BackColor = System.Drawing.Color.White
        Me.LReturnDate.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LReturnDate.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LReturnDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LReturnDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LReturnDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LReturnDate.Location = New System.Drawing.Point(2, 20)
        Me.LReturnDate.Name = "LReturnDate"
        Me.LReturnDate.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LReturnDate.Size = New System.Drawing.Size(483, 38)
        Me.LReturnDate.TabIndex = 42
        Me.LReturnDate.Text = "0"
        '
        'PanelControl6
        '
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl6.Controls.Add(Me.AChitChargesrate)
        Me.PanelControl6.Controls.Add(Me.LabelControl10)
        Me.PanelControl6.Controls.Add(Me.AInterestRate)
        Me.PanelControl6.Controls.Add(Me.LabelControl11)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 132)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(487, 33)
        Me.PanelControl6.TabIndex = 166
        '
        'AChitChargesrate
        '
        Me.AChitChargesrate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AChitChargesrate.Location = New System.Drawing.Point(346, 0)
        Me.AChitChargesrate.Name = "AChitChargesrate"
        Me.AChitChargesrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AChitChargesrate.Properties.Appearance.Options.UseFont = True
        Me.AChitChargesrate.Size = New System.Drawing.Size(141, 32)
        Me.AChitChargesrate.TabIndex = 36
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl10.Location = New System.Drawing.Point(259, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(87, 33)
        Me.LabelControl10.TabIndex = 35
        Me.LabelControl10.Text = "Chit Charge%"
        '
        'AInterestRate
        '
        Me.AInterestRate.Dock = System.Windows.Forms.DockStyle.Left
        Me.AInterestRate.Location = New System.Drawing.Point(97, 0)
        Me.AInterestRate.Name = "AInterestRate"
        Me.AInterestRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AInterestRate.Properties.Appearance.Options.UseFont = True
        Me.AInterestRate.Size = New System.Drawing.Size(162, 32)
        Me.AInterestRate.TabIndex = 34
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl11.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl11.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(97, 33)
        Me.LabelControl11.TabIndex = 4
        Me.LabelControl11.Text = "Advance Int(%)."
        '
        'PanelControl10
        '
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.LMaxValue)
        Me.PanelControl10.Controls.Add(Me.LabelControl7)
        Me.PanelControl10.Controls.Add(Me.LRate)
        Me.PanelControl10.Controls.Add(Me.LabelControl13)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 99)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(487, 33)
        Me.PanelControl10.TabIndex = 165
        '
        'LMaxValue
        '
        Me.LMaxValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LMaxValue.Location = New System.Drawing.Point(346, 0)
        Me.LMaxValue.Name = "LMaxValue"
        Me.LMaxValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LMaxValue.Properties.Appearance.Options.UseFont = True
        Me.LMaxValue.Properties.ReadOnly = True
        Me.LMaxValue.Size = New System.Drawing.Size(141, 32)
        Me.LMaxValue.TabIndex = 36
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl7.Location = New System.Drawing.Point(259, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(87, 33)
        Me.LabelControl7.TabIndex = 35
        Me.LabelControl7.Text = "Max Value:"
        '
        'LRate
        '
        Me.LRate.Dock = System.Windows.Forms.DockStyle.Left
        Me.LRate.Location = New System.Drawing.Point(97, 0)
        Me.LRate.Name = "LRate"
        Me.LRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRate.Properties.Appearance.Options.UseFont = True
        Me.LRate.Size = New System.Drawing.Size(162, 32)
        Me.LRate.TabIndex = 34
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl13.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(97, 33)
        Me.LabelControl13.TabIndex = 4
        Me.LabelControl13.Text = "Rate"
        '
        'PanelControl8
        '
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.LNetweight)
        Me.PanelControl8.Controls.Add(Me.LabelControl9)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 66)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(487, 33)
        Me.PanelControl8.TabIndex = 164
        '
        'LNetweight
        '
        Me.LNetweight.Dock = System.Windows.Forms.DockStyle.Left
        Me.LNetweight.Location = New System.Drawing.Point(97, 0)
        Me.LNetweight.Name = "LNetweight"
        Me.LNetweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNetweight.Properties.Appearance.Options.UseFont = True
        Me.LNetweight.Size = New System.Drawing.Size(162, 32)
        Me.LNetweight.TabIndex = 35
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl9.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl9.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(97, 33)
        Me.LabelControl9.TabIndex = 4
        Me.LabelControl9.Text = "Net Weight:"
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.MODE)
        Me.PanelControl5.Controls.Add(Me.LabelControl14)
        Me.PanelControl5.Controls.Add(Me.LessWeight)
        Me.PanelControl5.Controls.Add(Me.LabelControl18)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(487, 33)
        Me.PanelControl5.TabIndex = 163
        '
        'MODE
        '
        Me.MODE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MODE.Location = New System.Drawing.Point(346, 0)
        Me.MODE.Name = "MODE"
        Me.MODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODE.Properties.Appearance.Options.UseFont = True
        Me.MODE.Size = New System.Drawing.Size(141, 32)
        Me.MODE.TabIndex = 43
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl14.Location = New System.Drawing.Point(259, 0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(87, 33)
        Me.LabelControl14.TabIndex = 42
        Me.LabelControl14.Text = "Mode :"
        '
        'LessWeight
        '
        Me.LessWeight.Dock = System.Windows.Forms.DockStyle.Left
        Me.LessWeight.Location = New System.Drawing.Point(97, 0)
        Me.LessWeight.Name = "LessWeight"
        Me.LessWeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessWeight.Properties.Appearance.Options.UseFont = True
        Me.LessWeight.Size = New System.Drawing.Size(162, 32)
        Me.LessWeight.TabIndex = 35
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(97, 33)
        Me.LabelControl18.TabIndex = 4
        Me.LabelControl18.Text = "Less Weight:"
        '
        'PanelControl14
        '
        Me.PanelControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl14.Controls.Add(Me.LInterest)
        Me.PanelControl14.Controls.Add(Me.LabelControl22)
        Me.PanelControl14.Controls.Add(Me.LWeight)
        Me.PanelControl14.Controls.Add(Me.LabelControl8)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(487, 33)
        Me.PanelControl14.TabIndex = 162
        '
        'LInterest
        '
        Me.LInterest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInterest.Location = New System.Drawing.Point(346, 0)
        Me.LInterest.Name = "LInterest"
        Me.LInterest.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInterest.Properties.Appearance.Options.UseFont = True
        Me.LInterest.Size = New System.Drawing.Size(141, 32)
        Me.LInterest.TabIndex = 41
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl22.Location = New System.Drawing.Point(259, 0)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(87, 33)
        Me.LabelControl22.TabIndex = 40
        Me.LabelControl22.Text = "Interest(%):"
        '
        'LWeight
        '
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Left
        Me.LWeight.Location = New System.Drawing.Point(97, 0)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWeight.Properties.Appearance.Options.UseFont = True
        Me.LWeight.Properties.ReadOnly = True
        Me.LWeight.Size = New System.Drawing.Size(162, 32)
        Me.LWeight.TabIndex = 38
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(97, 33)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "Weight:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GV)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(726, 153)
        Me.Panel1.TabIndex = 156
        '
        'GV
        '
        Me.GV.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.GV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GV.ColumnHeadersHeight = 33
        Me.GV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Delete, Me.Particular, Me.Type, Me.Weight, Me.Qty})
        Me.GV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GV.GridColor = System.Drawing.Color.SteelBlue
        Me.GV.Location = New System.Drawing.Point(0, 0)
        Me.GV.Name = "GV"
        Me.GV.ReadOnly = True
        Me.GV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GV.RowHeadersWidth = 50
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.GV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.GV.RowTemplate.Height = 20
        Me.GV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.GV.Size = New System.Drawing.Size(489, 153)
        Me.GV.TabIndex = 158
        '
        'Delete
        '
        Me.Delete.FillWeight = 8.0!
        Me.Delete.HeaderText = "Delete"
        Me.Delete.Name = "Delete"
        Me.Delete.ReadOnly = True
        Me.Delete.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Delete.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Particular
        '
        Me.Particular.FillWeight = 35.0!
        Me.Particular.HeaderText = "Particular"
        Me.Particular.Name = "Particular"
        Me.Particular.ReadOnly = True
        '
        'Type
        '
        Me.Type.FillWeight = 15.0!
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.ReadOnly = True
        '
        'Weight
        '
        Me.Weight.FillWeight = 20.0!
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        Me.Weight.ReadOnly = True
        '
        'Qty
        '
        Me.Qty.FillWeight = 10.0!
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        Me.Qty.ReadOnly = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._new1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.InitialImage = My.Resources.Resources._new1
        Me.PictureBox1.Location = New System.Drawing.Point(489, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(237, 153)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 156
        Me.PictureBox1.TabStop = False
        '
        'PanelControl16
        '
        Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl16.Controls.Add(Me.LabelControl12)
        Me.PanelControl16.Controls.Add(Me.LabelControl3)
        Me.PanelControl16.Controls.Add(Me.LAddItems)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(726, 27)
        Me.PanelControl16.TabIndex = 149
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl12.Location = New System.Drawing.Point(114, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(375, 27)
        Me.LabelControl12.TabIndex = 92
        Me.LabelControl12.Text = "Particulars"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl3.Location = New System.Drawing.Point(489, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(237, 27)
        Me.LabelControl3.TabIndex = 91
        Me.LabelControl3.Text = "Item Image  (Click Here)"
        '
        'LAddItems
        '
        Me.LAddItems.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.LAddItems.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddItems.Appearance.FontStyleDelta = System.Drawing.FontStyle.Underline
        Me.LAddItems.Appearance.ForeColor = System.Drawing.Color.White
        Me.LAddItems.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LAddItems.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAddItems.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAddItems.Location = New System.Drawing.Point(0, 0)
        Me.LAddItems.Name = "LAddItems"
        Me.LAddItems.Size = New System.Drawing.Size(114, 27)
        Me.LAddItems.TabIndex = 90
        Me.LAddItems.Text = "ADD ITEMS"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.PanelControl9)
        Me.PanelControl11.Controls.Add(Me.PanelControl7)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl11.Location = New System.Drawing.Point(0, 410)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(726, 37)
        Me.PanelControl11.TabIndex = 140
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.ForeColor = System.Drawing.Color.Red
        Me.PanelControl9.Appearance.Options.UseForeColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.BTNDelete)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl9.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelControl9.Size = New System.Drawing.Size(138, 33)
        Me.PanelControl9.TabIndex = 83
        '
        'BTNDelete
        '
        Me.BTNDelete.Appearance.BackColor = System.Drawing.Color.Red
        Me.BTNDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTNDelete.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNDelete.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNDelete.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNDelete.Location = New System.Drawing.Point(2, 2)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(134, 29)
        Me.BTNDelete.TabIndex = 87
        Me.BTNDelete.Text = "(D)elete"
        '
        'PanelControl7
        '
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.BTNSave)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl7.Location = New System.Drawing.Point(575, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelControl7.Size = New System.Drawing.Size(149, 33)
        Me.PanelControl7.TabIndex = 81
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.Location = New System.Drawing.Point(2, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(145, 29)
        Me.BTNSave.TabIndex = 87
        Me.BTNSave.Text = "(S)ave"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Groupname"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 155
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Scheme"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 78
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "SNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 54
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 39
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Due"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 78
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Netpay"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 77
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Paid"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 39
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.FillWeight = 125.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 97
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Gold"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 62
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 78
        '
        'frmPawnPaymentform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(726, 615)
        Me.Controls.Add(Me.Bodypanel)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPawnPaymentform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PAWN PAYMENT"
        Me.TopMost = True
        Me.Panel4.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.Bodypanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bodypanel.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.TotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.ChitCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.AInterest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.LAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.AChitChargesrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AInterestRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.LMaxValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.LNetweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.MODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LessWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.LInterest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
