Partial Class frmPawn_Receptform
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl27 = New DevExpress.XtraEditors.PanelControl()
        Me.LError = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl25 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl26 = New DevExpress.XtraEditors.PanelControl()
        Me.Paid = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Discount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl24 = New DevExpress.XtraEditors.PanelControl()
        Me.TotalBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.Charges = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.PrincipalBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LoanReceipt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.InterestBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.InterestReceipt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl29 = New DevExpress.XtraEditors.PanelControl()
        Me.CHKCompoundInterest = New DevExpress.XtraEditors.CheckEdit()
        Me.Totalreceipt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.NetAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.NetInterest = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl28 = New DevExpress.XtraEditors.PanelControl()
        Me.PrincipalInterestPaid = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.InterestAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.Months = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.ExactDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.InterestRate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.PrincipalAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.PrincipleDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LoanDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.NetWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Weight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.Amount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.MaxValue = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.TorlarelType = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LoanNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.LInteresttype = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LPhone = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.LAddress = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Returndate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LAccount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LVNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.PDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PInterest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PPrincipal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PrincipalPaid = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.InterestPaid = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNDelete = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.LTender = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Tender_F9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl()
        Me.LRefund = New DevExpress.XtraEditors.LabelControl()
        Me.Label13 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.LInvoicevalue = New DevExpress.XtraEditors.LabelControl()
        Me.Label11 = New DevExpress.XtraEditors.LabelControl()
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
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl27.SuspendLayout()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl25.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl26.SuspendLayout()
        CType(Me.Discount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl24.SuspendLayout()
        CType(Me.Charges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.LoanReceipt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.InterestReceipt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl29.SuspendLayout()
        CType(Me.CHKCompoundInterest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Totalreceipt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl28.SuspendLayout()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl23.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.PanelControl27)
        Me.PanelControl2.Controls.Add(Me.PanelControl25)
        Me.PanelControl2.Controls.Add(Me.PanelControl26)
        Me.PanelControl2.Controls.Add(Me.PanelControl24)
        Me.PanelControl2.Controls.Add(Me.PanelControl19)
        Me.PanelControl2.Controls.Add(Me.PanelControl18)
        Me.PanelControl2.Controls.Add(Me.PanelControl29)
        Me.PanelControl2.Controls.Add(Me.PanelControl17)
        Me.PanelControl2.Controls.Add(Me.PanelControl28)
        Me.PanelControl2.Controls.Add(Me.PanelControl16)
        Me.PanelControl2.Controls.Add(Me.PanelControl15)
        Me.PanelControl2.Controls.Add(Me.PanelControl14)
        Me.PanelControl2.Controls.Add(Me.PanelControl13)
        Me.PanelControl2.Controls.Add(Me.PanelControl4)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.PanelControl12)
        Me.PanelControl2.Controls.Add(Me.PanelControl11)
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Controls.Add(Me.PanelControl6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(956, 621)
        Me.PanelControl2.TabIndex = 143
        '
        'PanelControl27
        '
        Me.PanelControl27.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl27.Controls.Add(Me.LError)
        Me.PanelControl27.Controls.Add(Me.LabelControl5)
        Me.PanelControl27.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl27.Location = New System.Drawing.Point(0, 588)
        Me.PanelControl27.Name = "PanelControl27"
        Me.PanelControl27.Size = New System.Drawing.Size(671, 32)
        Me.PanelControl27.TabIndex = 181
        '
        'LError
        '
        Me.LError.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LError.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LError.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LError.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LError.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LError.Location = New System.Drawing.Point(133, 0)
        Me.LError.Name = "LError"
        Me.LError.Size = New System.Drawing.Size(538, 32)
        Me.LError.TabIndex = 14
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(133, 32)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Notification:"
        '
        'PanelControl25
        '
        Me.PanelControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl25.Controls.Add(Me.TextEdit1)
        Me.PanelControl25.Controls.Add(Me.LabelControl2)
        Me.PanelControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl25.Location = New System.Drawing.Point(0, 556)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(671, 32)
        Me.PanelControl25.TabIndex = 180
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit1.Location = New System.Drawing.Point(133, 0)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(538, 30)
        Me.TextEdit1.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(133, 32)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Narrations:"
        '
        'PanelControl26
        '
        Me.PanelControl26.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl26.Controls.Add(Me.Paid)
        Me.PanelControl26.Controls.Add(Me.LabelControl13)
        Me.PanelControl26.Controls.Add(Me.Discount)
        Me.PanelControl26.Controls.Add(Me.LabelControl37)
        Me.PanelControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl26.Location = New System.Drawing.Point(0, 524)
        Me.PanelControl26.Name = "PanelControl26"
        Me.PanelControl26.Size = New System.Drawing.Size(671, 32)
        Me.PanelControl26.TabIndex = 179
        '
        'Paid
        '
        Me.Paid.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paid.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Paid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Paid.Location = New System.Drawing.Point(496, 0)
        Me.Paid.Name = "Paid"
        Me.Paid.Size = New System.Drawing.Size(175, 32)
        Me.Paid.TabIndex = 13
        Me.Paid.Text = "0.00"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(330, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(166, 32)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "Net Received:"
        '
        'Discount
        '
        Me.Discount.Dock = System.Windows.Forms.DockStyle.Left
        Me.Discount.Location = New System.Drawing.Point(133, 0)
        Me.Discount.Name = "Discount"
        Me.Discount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount.Properties.Appearance.Options.UseFont = True
        Me.Discount.Size = New System.Drawing.Size(197, 30)
        Me.Discount.TabIndex = 0
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl37.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(133, 32)
        Me.LabelControl37.TabIndex = 6
        Me.LabelControl37.Text = "Discount"
        '
        'PanelControl24
        '
        Me.PanelControl24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl24.Controls.Add(Me.TotalBalance)
        Me.PanelControl24.Controls.Add(Me.LabelControl41)
        Me.PanelControl24.Controls.Add(Me.Charges)
        Me.PanelControl24.Controls.Add(Me.LabelControl25)
        Me.PanelControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl24.Location = New System.Drawing.Point(0, 492)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(671, 32)
        Me.PanelControl24.TabIndex = 178
        '
        'TotalBalance
        '
        Me.TotalBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TotalBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalBalance.Location = New System.Drawing.Point(496, 0)
        Me.TotalBalance.Name = "TotalBalance"
        Me.TotalBalance.Size = New System.Drawing.Size(175, 32)
        Me.TotalBalance.TabIndex = 11
        Me.TotalBalance.Text = "0.00"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl41.Location = New System.Drawing.Point(330, 0)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(166, 32)
        Me.LabelControl41.TabIndex = 10
        Me.LabelControl41.Text = "Total Balance:"
        '
        'Charges
        '
        Me.Charges.Dock = System.Windows.Forms.DockStyle.Left
        Me.Charges.Location = New System.Drawing.Point(133, 0)
        Me.Charges.Name = "Charges"
        Me.Charges.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Charges.Properties.Appearance.Options.UseFont = True
        Me.Charges.Size = New System.Drawing.Size(197, 30)
        Me.Charges.TabIndex = 0
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl25.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(133, 32)
        Me.LabelControl25.TabIndex = 6
        Me.LabelControl25.Text = "Charges :"
        '
        'PanelControl19
        '
        Me.PanelControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl19.Controls.Add(Me.PrincipalBalance)
        Me.PanelControl19.Controls.Add(Me.LabelControl29)
        Me.PanelControl19.Controls.Add(Me.LoanReceipt)
        Me.PanelControl19.Controls.Add(Me.LabelControl17)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl19.Location = New System.Drawing.Point(0, 460)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(671, 32)
        Me.PanelControl19.TabIndex = 177
        '
        'PrincipalBalance
        '
        Me.PrincipalBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrincipalBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PrincipalBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrincipalBalance.Location = New System.Drawing.Point(496, 0)
        Me.PrincipalBalance.Name = "PrincipalBalance"
        Me.PrincipalBalance.Size = New System.Drawing.Size(175, 32)
        Me.PrincipalBalance.TabIndex = 11
        Me.PrincipalBalance.Text = "0.00"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl29.Location = New System.Drawing.Point(330, 0)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(166, 32)
        Me.LabelControl29.TabIndex = 10
        Me.LabelControl29.Text = "Principal Balance:"
        '
        'LoanReceipt
        '
        Me.LoanReceipt.Dock = System.Windows.Forms.DockStyle.Left
        Me.LoanReceipt.Location = New System.Drawing.Point(133, 0)
        Me.LoanReceipt.Name = "LoanReceipt"
        Me.LoanReceipt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoanReceipt.Properties.Appearance.Options.UseFont = True
        Me.LoanReceipt.Properties.ReadOnly = True
        Me.LoanReceipt.Size = New System.Drawing.Size(197, 30)
        Me.LoanReceipt.TabIndex = 0
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl17.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(133, 32)
        Me.LabelControl17.TabIndex = 6
        Me.LabelControl17.Text = "Principal Amount:"
        '
        'PanelControl18
        '
        Me.PanelControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl18.Controls.Add(Me.InterestBalance)
        Me.PanelControl18.Controls.Add(Me.LabelControl11)
        Me.PanelControl18.Controls.Add(Me.InterestReceipt)
        Me.PanelControl18.Controls.Add(Me.LabelControl48)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(0, 428)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(671, 32)
        Me.PanelControl18.TabIndex = 176
        '
        'InterestBalance
        '
        Me.InterestBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InterestBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InterestBalance.Location = New System.Drawing.Point(496, 0)
        Me.InterestBalance.Name = "InterestBalance"
        Me.InterestBalance.Size = New System.Drawing.Size(175, 32)
        Me.InterestBalance.TabIndex = 11
        Me.InterestBalance.Text = "0.00"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl11.Location = New System.Drawing.Point(330, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(166, 32)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "Interest Balance:"
        '
        'InterestReceipt
        '
        Me.InterestReceipt.Dock = System.Windows.Forms.DockStyle.Left
        Me.InterestReceipt.Location = New System.Drawing.Point(133, 0)
        Me.InterestReceipt.Name = "InterestReceipt"
        Me.InterestReceipt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestReceipt.Properties.Appearance.Options.UseFont = True
        Me.InterestReceipt.Properties.ReadOnly = True
        Me.InterestReceipt.Size = New System.Drawing.Size(197, 30)
        Me.InterestReceipt.TabIndex = 0
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl48.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(133, 32)
        Me.LabelControl48.TabIndex = 6
        Me.LabelControl48.Text = "Interest Receipt:"
        '
        'PanelControl29
        '
        Me.PanelControl29.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl29.Controls.Add(Me.CHKCompoundInterest)
        Me.PanelControl29.Controls.Add(Me.Totalreceipt)
        Me.PanelControl29.Controls.Add(Me.LabelControl22)
        Me.PanelControl29.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl29.Location = New System.Drawing.Point(0, 396)
        Me.PanelControl29.Name = "PanelControl29"
        Me.PanelControl29.Size = New System.Drawing.Size(671, 32)
        Me.PanelControl29.TabIndex = 175
        '
        'CHKCompoundInterest
        '
        Me.CHKCompoundInterest.Dock = System.Windows.Forms.DockStyle.Right
        Me.CHKCompoundInterest.Location = New System.Drawing.Point(394, 0)
        Me.CHKCompoundInterest.Name = "CHKCompoundInterest"
        Me.CHKCompoundInterest.Properties.Caption = "Compound Interest"
        Me.CHKCompoundInterest.Size = New System.Drawing.Size(277, 32)
        Me.CHKCompoundInterest.TabIndex = 9
        '
        'Totalreceipt
        '
        Me.Totalreceipt.Dock = System.Windows.Forms.DockStyle.Left
        Me.Totalreceipt.Location = New System.Drawing.Point(133, 0)
        Me.Totalreceipt.Name = "Totalreceipt"
        Me.Totalreceipt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Totalreceipt.Properties.Appearance.Options.UseFont = True
        Me.Totalreceipt.Size = New System.Drawing.Size(197, 30)
        Me.Totalreceipt.TabIndex = 0
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl22.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(133, 32)
        Me.LabelControl22.TabIndex = 6
        Me.LabelControl22.Text = "Total Receipt"
        '
        'PanelControl17
        '
        Me.PanelControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl17.Controls.Add(Me.NetAmount)
        Me.PanelControl17.Controls.Add(Me.LabelControl40)
        Me.PanelControl17.Controls.Add(Me.NetInterest)
        Me.PanelControl17.Controls.Add(Me.LabelControl42)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Location = New System.Drawing.Point(0, 363)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl17.TabIndex = 168
        '
        'NetAmount
        '
        Me.NetAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NetAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetAmount.Location = New System.Drawing.Point(496, 0)
        Me.NetAmount.Name = "NetAmount"
        Me.NetAmount.Size = New System.Drawing.Size(175, 33)
        Me.NetAmount.TabIndex = 9
        Me.NetAmount.Text = "0.00"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl40.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl40.Location = New System.Drawing.Point(369, 0)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(127, 33)
        Me.LabelControl40.TabIndex = 8
        Me.LabelControl40.Text = "Payable Amount:"
        '
        'NetInterest
        '
        Me.NetInterest.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetInterest.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NetInterest.Dock = System.Windows.Forms.DockStyle.Left
        Me.NetInterest.Location = New System.Drawing.Point(133, 0)
        Me.NetInterest.Name = "NetInterest"
        Me.NetInterest.Size = New System.Drawing.Size(236, 33)
        Me.NetInterest.TabIndex = 7
        Me.NetInterest.Text = "0.00"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl42.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl42.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl42.TabIndex = 6
        Me.LabelControl42.Text = "Net Interest:"
        '
        'PanelControl28
        '
        Me.PanelControl28.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl28.Controls.Add(Me.PrincipalInterestPaid)
        Me.PanelControl28.Controls.Add(Me.LabelControl16)
        Me.PanelControl28.Controls.Add(Me.InterestAmount)
        Me.PanelControl28.Controls.Add(Me.LabelControl20)
        Me.PanelControl28.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl28.Location = New System.Drawing.Point(0, 330)
        Me.PanelControl28.Name = "PanelControl28"
        Me.PanelControl28.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl28.TabIndex = 167
        '
        'PrincipalInterestPaid
        '
        Me.PrincipalInterestPaid.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrincipalInterestPaid.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PrincipalInterestPaid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrincipalInterestPaid.Location = New System.Drawing.Point(496, 0)
        Me.PrincipalInterestPaid.Name = "PrincipalInterestPaid"
        Me.PrincipalInterestPaid.Size = New System.Drawing.Size(175, 33)
        Me.PrincipalInterestPaid.TabIndex = 9
        Me.PrincipalInterestPaid.Text = "0.00"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl16.Location = New System.Drawing.Point(369, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(127, 33)
        Me.LabelControl16.TabIndex = 8
        Me.LabelControl16.Text = "Principal Interest Paid:"
        '
        'InterestAmount
        '
        Me.InterestAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InterestAmount.Dock = System.Windows.Forms.DockStyle.Left
        Me.InterestAmount.Location = New System.Drawing.Point(133, 0)
        Me.InterestAmount.Name = "InterestAmount"
        Me.InterestAmount.Size = New System.Drawing.Size(236, 33)
        Me.InterestAmount.TabIndex = 7
        Me.InterestAmount.Text = "0.00"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl20.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl20.TabIndex = 6
        Me.LabelControl20.Text = "Interest Amount:"
        '
        'PanelControl16
        '
        Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl16.Controls.Add(Me.Months)
        Me.PanelControl16.Controls.Add(Me.LabelControl36)
        Me.PanelControl16.Controls.Add(Me.ExactDate)
        Me.PanelControl16.Controls.Add(Me.LabelControl38)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 297)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl16.TabIndex = 157
        '
        'Months
        '
        Me.Months.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Months.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Months.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Months.Location = New System.Drawing.Point(496, 0)
        Me.Months.Name = "Months"
        Me.Months.Size = New System.Drawing.Size(175, 33)
        Me.Months.TabIndex = 9
        Me.Months.Text = "0.00"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl36.Location = New System.Drawing.Point(369, 0)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(127, 33)
        Me.LabelControl36.TabIndex = 8
        Me.LabelControl36.Text = "Duration/Month:"
        '
        'ExactDate
        '
        Me.ExactDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExactDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ExactDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExactDate.Location = New System.Drawing.Point(133, 0)
        Me.ExactDate.Name = "ExactDate"
        Me.ExactDate.Size = New System.Drawing.Size(236, 33)
        Me.ExactDate.TabIndex = 7
        Me.ExactDate.Text = "0.00"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl38.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl38.TabIndex = 6
        Me.LabelControl38.Text = "Exact Month and Days:"
        '
        'PanelControl15
        '
        Me.PanelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl15.Controls.Add(Me.InterestRate)
        Me.PanelControl15.Controls.Add(Me.LabelControl32)
        Me.PanelControl15.Controls.Add(Me.PrincipalAmount)
        Me.PanelControl15.Controls.Add(Me.LabelControl34)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl15.Location = New System.Drawing.Point(0, 264)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl15.TabIndex = 156
        '
        'InterestRate
        '
        Me.InterestRate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestRate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InterestRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InterestRate.Location = New System.Drawing.Point(496, 0)
        Me.InterestRate.Name = "InterestRate"
        Me.InterestRate.Size = New System.Drawing.Size(175, 33)
        Me.InterestRate.TabIndex = 9
        Me.InterestRate.Text = "0.00"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl32.Location = New System.Drawing.Point(405, 0)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(91, 33)
        Me.LabelControl32.TabIndex = 8
        Me.LabelControl32.Text = "Interest Rate:"
        '
        'PrincipalAmount
        '
        Me.PrincipalAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrincipalAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PrincipalAmount.Dock = System.Windows.Forms.DockStyle.Left
        Me.PrincipalAmount.Location = New System.Drawing.Point(133, 0)
        Me.PrincipalAmount.Name = "PrincipalAmount"
        Me.PrincipalAmount.Size = New System.Drawing.Size(272, 33)
        Me.PrincipalAmount.TabIndex = 7
        Me.PrincipalAmount.Text = "0.00"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl34.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl34.TabIndex = 6
        Me.LabelControl34.Text = "Principle Amount:"
        '
        'PanelControl14
        '
        Me.PanelControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl14.Controls.Add(Me.PrincipleDate)
        Me.PanelControl14.Controls.Add(Me.LabelControl26)
        Me.PanelControl14.Controls.Add(Me.LoanDate)
        Me.PanelControl14.Controls.Add(Me.LabelControl28)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(0, 231)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl14.TabIndex = 155
        '
        'PrincipleDate
        '
        Me.PrincipleDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrincipleDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PrincipleDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrincipleDate.Location = New System.Drawing.Point(496, 0)
        Me.PrincipleDate.Name = "PrincipleDate"
        Me.PrincipleDate.Size = New System.Drawing.Size(175, 33)
        Me.PrincipleDate.TabIndex = 9
        Me.PrincipleDate.Text = "0.00"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl26.Location = New System.Drawing.Point(405, 0)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(91, 33)
        Me.LabelControl26.TabIndex = 8
        Me.LabelControl26.Text = "Principal Date:"
        '
        'LoanDate
        '
        Me.LoanDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoanDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LoanDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.LoanDate.Location = New System.Drawing.Point(133, 0)
        Me.LoanDate.Name = "LoanDate"
        Me.LoanDate.Size = New System.Drawing.Size(272, 33)
        Me.LoanDate.TabIndex = 7
        Me.LoanDate.Text = "0.00"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl28.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl28.TabIndex = 6
        Me.LabelControl28.Text = "Loan Date:"
        '
        'PanelControl13
        '
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Controls.Add(Me.NetWeight)
        Me.PanelControl13.Controls.Add(Me.LabelControl18)
        Me.PanelControl13.Controls.Add(Me.Weight)
        Me.PanelControl13.Controls.Add(Me.LabelControl24)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(0, 198)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl13.TabIndex = 154
        '
        'NetWeight
        '
        Me.NetWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NetWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetWeight.Location = New System.Drawing.Point(496, 0)
        Me.NetWeight.Name = "NetWeight"
        Me.NetWeight.Size = New System.Drawing.Size(175, 33)
        Me.NetWeight.TabIndex = 9
        Me.NetWeight.Text = "0.00"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(405, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(91, 33)
        Me.LabelControl18.TabIndex = 8
        Me.LabelControl18.Text = "Net Weight:"
        '
        'Weight
        '
        Me.Weight.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Weight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Weight.Dock = System.Windows.Forms.DockStyle.Left
        Me.Weight.Location = New System.Drawing.Point(133, 0)
        Me.Weight.Name = "Weight"
        Me.Weight.Size = New System.Drawing.Size(272, 33)
        Me.Weight.TabIndex = 7
        Me.Weight.Text = "0.00"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl24.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl24.TabIndex = 6
        Me.LabelControl24.Text = "Weight:"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.Amount)
        Me.PanelControl4.Controls.Add(Me.LabelControl12)
        Me.PanelControl4.Controls.Add(Me.MaxValue)
        Me.PanelControl4.Controls.Add(Me.LabelControl10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 165)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl4.TabIndex = 153
        '
        'Amount
        '
        Me.Amount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Amount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Amount.Location = New System.Drawing.Point(496, 0)
        Me.Amount.Name = "Amount"
        Me.Amount.Size = New System.Drawing.Size(175, 33)
        Me.Amount.TabIndex = 9
        Me.Amount.Text = "0.00"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl12.Location = New System.Drawing.Point(343, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(153, 33)
        Me.LabelControl12.TabIndex = 8
        Me.LabelControl12.Text = "Loan Amount:"
        '
        'MaxValue
        '
        Me.MaxValue.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.MaxValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.MaxValue.Location = New System.Drawing.Point(133, 0)
        Me.MaxValue.Name = "MaxValue"
        Me.MaxValue.Size = New System.Drawing.Size(210, 33)
        Me.MaxValue.TabIndex = 7
        Me.MaxValue.Text = "0.00"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl10.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl10.TabIndex = 6
        Me.LabelControl10.Text = "Max Value:"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.TorlarelType)
        Me.PanelControl3.Controls.Add(Me.LabelControl30)
        Me.PanelControl3.Controls.Add(Me.LoanNo)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 132)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl3.TabIndex = 152
        '
        'TorlarelType
        '
        Me.TorlarelType.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TorlarelType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TorlarelType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TorlarelType.Location = New System.Drawing.Point(496, 0)
        Me.TorlarelType.Name = "TorlarelType"
        Me.TorlarelType.Size = New System.Drawing.Size(175, 33)
        Me.TorlarelType.TabIndex = 11
        Me.TorlarelType.Text = "0.00"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl30.Location = New System.Drawing.Point(405, 0)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(91, 33)
        Me.LabelControl30.TabIndex = 10
        Me.LabelControl30.Text = "Torlarel Type:"
        '
        'LoanNo
        '
        Me.LoanNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoanNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LoanNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.LoanNo.Location = New System.Drawing.Point(133, 0)
        Me.LoanNo.Name = "LoanNo"
        Me.LoanNo.Size = New System.Drawing.Size(272, 33)
        Me.LoanNo.TabIndex = 7
        Me.LoanNo.Text = "0.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Loan No:"
        '
        'PanelControl12
        '
        Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl12.Controls.Add(Me.LInteresttype)
        Me.PanelControl12.Controls.Add(Me.LabelControl19)
        Me.PanelControl12.Controls.Add(Me.LStatus)
        Me.PanelControl12.Controls.Add(Me.LabelControl7)
        Me.PanelControl12.Controls.Add(Me.LPhone)
        Me.PanelControl12.Controls.Add(Me.LabelControl9)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(0, 99)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl12.TabIndex = 151
        '
        'LInteresttype
        '
        Me.LInteresttype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInteresttype.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LInteresttype.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LInteresttype.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInteresttype.Location = New System.Drawing.Point(529, 0)
        Me.LInteresttype.Name = "LInteresttype"
        Me.LInteresttype.Size = New System.Drawing.Size(142, 33)
        Me.LInteresttype.TabIndex = 13
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl19.Location = New System.Drawing.Point(428, 0)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(101, 33)
        Me.LabelControl19.TabIndex = 12
        Me.LabelControl19.Text = "Interest Type"
        '
        'LStatus
        '
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.LStatus.Location = New System.Drawing.Point(342, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(86, 33)
        Me.LStatus.TabIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl7.Location = New System.Drawing.Point(282, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 33)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "Status:"
        '
        'LPhone
        '
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPhone.Dock = System.Windows.Forms.DockStyle.Left
        Me.LPhone.Location = New System.Drawing.Point(133, 0)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(149, 33)
        Me.LPhone.TabIndex = 7
        Me.LPhone.Text = "Phone"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl9.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl9.TabIndex = 6
        Me.LabelControl9.Text = "Phone :"
        '
        'PanelControl11
        '
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl11.Controls.Add(Me.LAddress)
        Me.PanelControl11.Controls.Add(Me.LabelControl8)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 66)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl11.TabIndex = 150
        '
        'LAddress
        '
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAddress.Location = New System.Drawing.Point(133, 0)
        Me.LAddress.Name = "LAddress"
        Me.LAddress.Size = New System.Drawing.Size(538, 33)
        Me.LAddress.TabIndex = 7
        Me.LAddress.Text = "Address"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl8.TabIndex = 6
        Me.LabelControl8.Text = "Address :"
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.Returndate)
        Me.PanelControl5.Controls.Add(Me.LabelControl43)
        Me.PanelControl5.Controls.Add(Me.LAccount)
        Me.PanelControl5.Controls.Add(Me.LabelControl4)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl5.TabIndex = 149
        '
        'Returndate
        '
        Me.Returndate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Returndate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Returndate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Returndate.Location = New System.Drawing.Point(496, 0)
        Me.Returndate.Name = "Returndate"
        Me.Returndate.Size = New System.Drawing.Size(175, 33)
        Me.Returndate.TabIndex = 17
        Me.Returndate.Text = "16/04/1989"
        '
        'LabelControl43
        '
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl43.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl43.Location = New System.Drawing.Point(430, 0)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(66, 33)
        Me.LabelControl43.TabIndex = 16
        Me.LabelControl43.Text = "Return Date:"
        '
        'LAccount
        '
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAccount.Location = New System.Drawing.Point(133, 0)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Size = New System.Drawing.Size(297, 33)
        Me.LAccount.TabIndex = 13
        Me.LAccount.Text = "Customer"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Customer:"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LVNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(671, 33)
        Me.PanelControl1.TabIndex = 148
        '
        'LVNo
        '
        Me.LVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LVNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LVNo.Location = New System.Drawing.Point(133, 0)
        Me.LVNo.Name = "LVNo"
        Me.LVNo.Size = New System.Drawing.Size(295, 33)
        Me.LVNo.TabIndex = 8
        Me.LVNo.Text = "VNo"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl6.Location = New System.Drawing.Point(428, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 33)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "Date:"
        '
        'LDate
        '
        Me.LDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDate.Dock = System.Windows.Forms.DockStyle.Right
        Me.LDate.Location = New System.Drawing.Point(488, 0)
        Me.LDate.Name = "LDate"
        Me.LDate.Size = New System.Drawing.Size(183, 33)
        Me.LDate.TabIndex = 6
        Me.LDate.Text = "16/04/1989"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(133, 33)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "VNo:"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.DGV)
        Me.PanelControl6.Controls.Add(Me.Panel5)
        Me.PanelControl6.Controls.Add(Me.Panel2)
        Me.PanelControl6.Controls.Add(Me.PanelControl10)
        Me.PanelControl6.Controls.Add(Me.PanelControl9)
        Me.PanelControl6.Controls.Add(Me.PanelControl8)
        Me.PanelControl6.Controls.Add(Me.PanelControl7)
        Me.PanelControl6.Controls.Add(Me.PanelControl20)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl6.Location = New System.Drawing.Point(671, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(285, 621)
        Me.PanelControl6.TabIndex = 138
        '
        'DGV
        '
        Me.DGV.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DGV.ColumnHeadersHeight = 33
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PDate, Me.PInterest, Me.PPrincipal})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(2, 170)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowHeadersWidth = 50
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.LightCyan
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV.Size = New System.Drawing.Size(281, 351)
        Me.DGV.TabIndex = 145
        '
        'PDate
        '
        Me.PDate.FillWeight = 30.0!
        Me.PDate.HeaderText = "Date"
        Me.PDate.Name = "PDate"
        Me.PDate.ReadOnly = True
        '
        'PInterest
        '
        Me.PInterest.FillWeight = 35.0!
        Me.PInterest.HeaderText = "Interest"
        Me.PInterest.Name = "PInterest"
        '
        'PPrincipal
        '
        Me.PPrincipal.FillWeight = 35.0!
        Me.PPrincipal.HeaderText = "Principal"
        Me.PPrincipal.Name = "PPrincipal"
        Me.PPrincipal.ReadOnly = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.PrincipalPaid)
        Me.Panel5.Controls.Add(Me.LabelControl31)
        Me.Panel5.Controls.Add(Me.LabelControl33)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(2, 152)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(281, 18)
        Me.Panel5.TabIndex = 85
        '
        'PrincipalPaid
        '
        Me.PrincipalPaid.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PrincipalPaid.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrincipalPaid.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PrincipalPaid.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PrincipalPaid.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PrincipalPaid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrincipalPaid.Location = New System.Drawing.Point(57, 0)
        Me.PrincipalPaid.Name = "PrincipalPaid"
        Me.PrincipalPaid.Size = New System.Drawing.Size(224, 18)
        Me.PrincipalPaid.TabIndex = 72
        Me.PrincipalPaid.Text = "0.00"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl31.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl31.TabIndex = 71
        Me.LabelControl31.Text = "Pri.Paid:"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl33.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(281, 18)
        Me.LabelControl33.TabIndex = 56
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.InterestPaid)
        Me.Panel2.Controls.Add(Me.LabelControl15)
        Me.Panel2.Controls.Add(Me.LabelControl21)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(281, 18)
        Me.Panel2.TabIndex = 84
        '
        'InterestPaid
        '
        Me.InterestPaid.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InterestPaid.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestPaid.Appearance.ForeColor = System.Drawing.Color.Black
        Me.InterestPaid.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.InterestPaid.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InterestPaid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InterestPaid.Location = New System.Drawing.Point(57, 0)
        Me.InterestPaid.Name = "InterestPaid"
        Me.InterestPaid.Size = New System.Drawing.Size(224, 18)
        Me.InterestPaid.TabIndex = 72
        Me.InterestPaid.Text = "0.00"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl15.TabIndex = 71
        Me.LabelControl15.Text = "Int.Paid:"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl21.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(281, 18)
        Me.LabelControl21.TabIndex = 56
        '
        'PanelControl10
        '
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.BTNReprint)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 101)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelControl10.Size = New System.Drawing.Size(281, 33)
        Me.PanelControl10.TabIndex = 83
        '
        'BTNReprint
        '
        Me.BTNReprint.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.BTNReprint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTNReprint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNReprint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNReprint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNReprint.Location = New System.Drawing.Point(2, 2)
        Me.BTNReprint.Name = "BTNReprint"
        Me.BTNReprint.Size = New System.Drawing.Size(277, 29)
        Me.BTNReprint.TabIndex = 87
        Me.BTNReprint.Text = "(R)e Print"
        '
        'PanelControl9
        '
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.BTNDelete)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 68)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelControl9.Size = New System.Drawing.Size(281, 33)
        Me.PanelControl9.TabIndex = 82
        '
        'BTNDelete
        '
        Me.BTNDelete.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.BTNDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTNDelete.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNDelete.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNDelete.Location = New System.Drawing.Point(2, 2)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(277, 29)
        Me.BTNDelete.TabIndex = 87
        Me.BTNDelete.Text = "(D)elete"
        '
        'PanelControl8
        '
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.BTNPrint)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 35)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelControl8.Size = New System.Drawing.Size(281, 33)
        Me.PanelControl8.TabIndex = 81
        '
        'BTNPrint
        '
        Me.BTNPrint.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.BTNPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTNPrint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNPrint.Location = New System.Drawing.Point(2, 2)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(277, 29)
        Me.BTNPrint.TabIndex = 87
        Me.BTNPrint.Text = "(P)rint"
        '
        'PanelControl7
        '
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.BTNSave)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelControl7.Size = New System.Drawing.Size(281, 33)
        Me.PanelControl7.TabIndex = 80
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNSave.Location = New System.Drawing.Point(2, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(277, 29)
        Me.BTNSave.TabIndex = 87
        Me.BTNSave.Text = "(S)ave"
        '
        'PanelControl20
        '
        Me.PanelControl20.Controls.Add(Me.PanelControl22)
        Me.PanelControl20.Controls.Add(Me.PanelControl23)
        Me.PanelControl20.Controls.Add(Me.PanelControl21)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl20.Location = New System.Drawing.Point(2, 521)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(281, 98)
        Me.PanelControl20.TabIndex = 6
        '
        'PanelControl22
        '
        Me.PanelControl22.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl22.Controls.Add(Me.LTender)
        Me.PanelControl22.Controls.Add(Me.BTN_Tender_F9)
        Me.PanelControl22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl22.Location = New System.Drawing.Point(2, 35)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Padding = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.PanelControl22.Size = New System.Drawing.Size(277, 28)
        Me.PanelControl22.TabIndex = 3
        '
        'LTender
        '
        Me.LTender.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LTender.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTender.Appearance.ForeColor = System.Drawing.Color.White
        Me.LTender.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTender.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTender.Location = New System.Drawing.Point(74, 1)
        Me.LTender.Name = "LTender"
        Me.LTender.Size = New System.Drawing.Size(203, 26)
        Me.LTender.TabIndex = 91
        Me.LTender.Text = "0.00"
        '
        'BTN_Tender_F9
        '
        Me.BTN_Tender_F9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTN_Tender_F9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Tender_F9.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Tender_F9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Tender_F9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Tender_F9.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Tender_F9.Location = New System.Drawing.Point(0, 1)
        Me.BTN_Tender_F9.Name = "BTN_Tender_F9"
        Me.BTN_Tender_F9.Size = New System.Drawing.Size(74, 26)
        Me.BTN_Tender_F9.TabIndex = 87
        Me.BTN_Tender_F9.Text = "F9-TENDER:"
        '
        'PanelControl23
        '
        Me.PanelControl23.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl23.Appearance.Options.UseBackColor = True
        Me.PanelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl23.Controls.Add(Me.LRefund)
        Me.PanelControl23.Controls.Add(Me.Label13)
        Me.PanelControl23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl23.Location = New System.Drawing.Point(2, 63)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Padding = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.PanelControl23.Size = New System.Drawing.Size(277, 33)
        Me.PanelControl23.TabIndex = 2
        '
        'LRefund
        '
        Me.LRefund.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LRefund.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRefund.Appearance.ForeColor = System.Drawing.Color.White
        Me.LRefund.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LRefund.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LRefund.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LRefund.Location = New System.Drawing.Point(74, 1)
        Me.LRefund.Name = "LRefund"
        Me.LRefund.Size = New System.Drawing.Size(203, 31)
        Me.LRefund.TabIndex = 88
        Me.LRefund.Text = "0.00"
        '
        'Label13
        '
        Me.Label13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Location = New System.Drawing.Point(0, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 31)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = "RETURN:"
        '
        'PanelControl21
        '
        Me.PanelControl21.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl21.Appearance.Options.UseBackColor = True
        Me.PanelControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl21.Controls.Add(Me.LInvoicevalue)
        Me.PanelControl21.Controls.Add(Me.Label11)
        Me.PanelControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl21.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.PanelControl21.Size = New System.Drawing.Size(277, 33)
        Me.PanelControl21.TabIndex = 0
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
        Me.LInvoicevalue.Size = New System.Drawing.Size(203, 32)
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
        Me.Label11.Size = New System.Drawing.Size(74, 32)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "NETVALUE:"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Groupname"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 155
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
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
        Me.DataGridViewTextBoxColumn5.FillWeight = 50.0!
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
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn8.FillWeight = 125.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 97
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn9.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Gold"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 62
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 78
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 78
        '
        'frmPawn_Receptform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(956, 621)
        Me.Controls.Add(Me.PanelControl2)
        Me.KeyPreview = True
        Me.Name = "frmPawn_Receptform"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrderform"
        Me.TopMost = True
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl27.ResumeLayout(False)
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl25.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl26.ResumeLayout(False)
        CType(Me.Discount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl24.ResumeLayout(False)
        CType(Me.Charges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.LoanReceipt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.InterestReceipt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl29.ResumeLayout(False)
        CType(Me.CHKCompoundInterest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Totalreceipt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl28.ResumeLayout(False)
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl23.ResumeLayout(False)
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
