<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPawnReceptform
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNDelete = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LGold = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.LQty = New DevExpress.XtraEditors.LabelControl()
        Me.Label28 = New DevExpress.XtraEditors.LabelControl()
        Me.Label17 = New DevExpress.XtraEditors.LabelControl()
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
        Me.LoanNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaxValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lessweight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InterestRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Interest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InterestReceipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoanReceipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel12.SuspendLayout()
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
        Me.PanelControl1.Size = New System.Drawing.Size(1067, 33)
        Me.PanelControl1.TabIndex = 137
        '
        'LDate
        '
        Me.LDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.LDate.Location = New System.Drawing.Point(211, 0)
        Me.LDate.Name = "LDate"
        Me.LDate.Size = New System.Drawing.Size(112, 33)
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
        Me.LabelControl4.Location = New System.Drawing.Point(646, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(57, 33)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Customer:"
        '
        'LAccount
        '
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Right
        Me.LAccount.Location = New System.Drawing.Point(703, 0)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Size = New System.Drawing.Size(364, 33)
        Me.LAccount.TabIndex = 3
        Me.LAccount.Text = "Customer"
        '
        'LVNo
        '
        Me.LVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.PanelControl3.Size = New System.Drawing.Size(1067, 33)
        Me.PanelControl3.TabIndex = 139
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl5.Location = New System.Drawing.Point(646, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(57, 33)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Address:"
        '
        'LAddress
        '
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAddress.Dock = System.Windows.Forms.DockStyle.Right
        Me.LAddress.Location = New System.Drawing.Point(703, 0)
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
        Me.PanelControl4.Size = New System.Drawing.Size(1067, 33)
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
        Me.LStatus.Size = New System.Drawing.Size(605, 33)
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
        Me.LabelControl2.Location = New System.Drawing.Point(646, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(57, 33)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Phone:"
        '
        'LPhone
        '
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPhone.Dock = System.Windows.Forms.DockStyle.Right
        Me.LPhone.Location = New System.Drawing.Point(703, 0)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(364, 33)
        Me.LPhone.TabIndex = 3
        Me.LPhone.Text = "Phone"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.DGV)
        Me.PanelControl2.Controls.Add(Me.PanelControl6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 99)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1067, 400)
        Me.PanelControl2.TabIndex = 143
        '
        'DGV
        '
        Me.DGV.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeight = 33
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LoanNo, Me.MaxValue, Me.Weight, Me.Lessweight, Me.NetWeight, Me.Rate, Me.Amount, Me.InterestRate, Me.Interest, Me.NetAmount, Me.Paid, Me.Discount, Me.InterestReceipt, Me.LoanReceipt, Me.Receipt, Me.Balance})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(0, 0)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.RowHeadersWidth = 50
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV.Size = New System.Drawing.Size(891, 400)
        Me.DGV.TabIndex = 144
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.PanelControl10)
        Me.PanelControl6.Controls.Add(Me.PanelControl9)
        Me.PanelControl6.Controls.Add(Me.PanelControl8)
        Me.PanelControl6.Controls.Add(Me.PanelControl7)
        Me.PanelControl6.Controls.Add(Me.Panel1)
        Me.PanelControl6.Controls.Add(Me.Panel4)
        Me.PanelControl6.Controls.Add(Me.Panel3)
        Me.PanelControl6.Controls.Add(Me.Panel2)
        Me.PanelControl6.Controls.Add(Me.Panel12)
        Me.PanelControl6.Controls.Add(Me.PanelControl20)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl6.Location = New System.Drawing.Point(891, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(176, 400)
        Me.PanelControl6.TabIndex = 138
        '
        'PanelControl10
        '
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.BTNReprint)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 101)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Padding = New System.Windows.Forms.Padding(2)
        Me.PanelControl10.Size = New System.Drawing.Size(172, 33)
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
        Me.BTNReprint.Size = New System.Drawing.Size(168, 29)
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
        Me.PanelControl9.Size = New System.Drawing.Size(172, 33)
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
        Me.BTNDelete.Size = New System.Drawing.Size(168, 29)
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
        Me.PanelControl8.Size = New System.Drawing.Size(172, 33)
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
        Me.BTNPrint.Size = New System.Drawing.Size(168, 29)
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
        Me.PanelControl7.Size = New System.Drawing.Size(172, 33)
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
        Me.BTNSave.Size = New System.Drawing.Size(168, 29)
        Me.BTNSave.TabIndex = 87
        Me.BTNSave.Text = "(S)ave"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LBalance)
        Me.Panel1.Controls.Add(Me.LabelControl13)
        Me.Panel1.Controls.Add(Me.LabelControl14)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 210)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 18)
        Me.Panel1.TabIndex = 79
        '
        'LBalance
        '
        Me.LBalance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBalance.Location = New System.Drawing.Point(57, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(115, 18)
        Me.LBalance.TabIndex = 72
        Me.LBalance.Text = "0.00"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl13.TabIndex = 71
        Me.LabelControl13.Text = "Balance:"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl14.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(172, 18)
        Me.LabelControl14.TabIndex = 56
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.LWeight)
        Me.Panel4.Controls.Add(Me.LabelControl22)
        Me.Panel4.Controls.Add(Me.LabelControl23)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(2, 228)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(172, 18)
        Me.Panel4.TabIndex = 78
        '
        'LWeight
        '
        Me.LWeight.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWeight.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LWeight.Location = New System.Drawing.Point(57, 0)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Size = New System.Drawing.Size(115, 18)
        Me.LWeight.TabIndex = 72
        Me.LWeight.Text = "0.00"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl22.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl22.TabIndex = 71
        Me.LabelControl22.Text = "Weight:"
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
        Me.LabelControl23.Size = New System.Drawing.Size(172, 18)
        Me.LabelControl23.TabIndex = 56
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.LAmount)
        Me.Panel3.Controls.Add(Me.LabelControl19)
        Me.Panel3.Controls.Add(Me.LabelControl20)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(2, 246)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(172, 18)
        Me.Panel3.TabIndex = 77
        '
        'LAmount
        '
        Me.LAmount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAmount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAmount.Location = New System.Drawing.Point(57, 0)
        Me.LAmount.Name = "LAmount"
        Me.LAmount.Size = New System.Drawing.Size(115, 18)
        Me.LAmount.TabIndex = 72
        Me.LAmount.Text = "0.00"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl19.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl19.TabIndex = 71
        Me.LabelControl19.Text = "Amount:"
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
        Me.LabelControl20.Size = New System.Drawing.Size(172, 18)
        Me.LabelControl20.TabIndex = 56
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.LGold)
        Me.Panel2.Controls.Add(Me.LabelControl16)
        Me.Panel2.Controls.Add(Me.LabelControl17)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(2, 264)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(172, 18)
        Me.Panel2.TabIndex = 76
        '
        'LGold
        '
        Me.LGold.AllowHtmlString = True
        Me.LGold.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LGold.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGold.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LGold.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LGold.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LGold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LGold.Location = New System.Drawing.Point(57, 0)
        Me.LGold.Name = "LGold"
        Me.LGold.Size = New System.Drawing.Size(115, 18)
        Me.LGold.TabIndex = 72
        Me.LGold.Text = "0.00"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl16.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl16.TabIndex = 71
        Me.LabelControl16.Text = "Gold:"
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
        Me.LabelControl17.Size = New System.Drawing.Size(172, 18)
        Me.LabelControl17.TabIndex = 56
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.LQty)
        Me.Panel12.Controls.Add(Me.Label28)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel12.Location = New System.Drawing.Point(2, 282)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(172, 18)
        Me.Panel12.TabIndex = 74
        '
        'LQty
        '
        Me.LQty.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LQty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LQty.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LQty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LQty.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LQty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LQty.Location = New System.Drawing.Point(57, 0)
        Me.LQty.Name = "LQty"
        Me.LQty.Size = New System.Drawing.Size(115, 18)
        Me.LQty.TabIndex = 72
        Me.LQty.Text = "0.00"
        '
        'Label28
        '
        Me.Label28.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 18)
        Me.Label28.TabIndex = 71
        Me.Label28.Text = "Qty:"
        '
        'Label17
        '
        Me.Label17.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label17.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(172, 18)
        Me.Label17.TabIndex = 56
        '
        'PanelControl20
        '
        Me.PanelControl20.Controls.Add(Me.PanelControl22)
        Me.PanelControl20.Controls.Add(Me.PanelControl23)
        Me.PanelControl20.Controls.Add(Me.PanelControl21)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl20.Location = New System.Drawing.Point(2, 300)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(172, 98)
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
        Me.PanelControl22.Size = New System.Drawing.Size(168, 28)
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
        Me.LTender.Size = New System.Drawing.Size(94, 26)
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
        Me.PanelControl23.Size = New System.Drawing.Size(168, 33)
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
        Me.LRefund.Size = New System.Drawing.Size(94, 31)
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
        Me.PanelControl21.Size = New System.Drawing.Size(168, 33)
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
        Me.LInvoicevalue.Size = New System.Drawing.Size(94, 32)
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
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.FillWeight = 125.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 97
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle6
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
        'LoanNo
        '
        Me.LoanNo.HeaderText = "Loan No"
        Me.LoanNo.Name = "LoanNo"
        Me.LoanNo.ReadOnly = True
        '
        'MaxValue
        '
        Me.MaxValue.HeaderText = "Max Value"
        Me.MaxValue.Name = "MaxValue"
        '
        'Weight
        '
        Me.Weight.HeaderText = "Wt"
        Me.Weight.Name = "Weight"
        Me.Weight.ReadOnly = True
        '
        'Lessweight
        '
        Me.Lessweight.FillWeight = 70.0!
        Me.Lessweight.HeaderText = "Less Wt"
        Me.Lessweight.Name = "Lessweight"
        Me.Lessweight.ReadOnly = True
        '
        'NetWeight
        '
        Me.NetWeight.HeaderText = "Net Wt"
        Me.NetWeight.Name = "NetWeight"
        Me.NetWeight.ReadOnly = True
        '
        'Rate
        '
        Me.Rate.FillWeight = 70.0!
        Me.Rate.HeaderText = "Rate"
        Me.Rate.Name = "Rate"
        Me.Rate.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'InterestRate
        '
        Me.InterestRate.FillWeight = 70.0!
        Me.InterestRate.HeaderText = "Int(%)"
        Me.InterestRate.Name = "InterestRate"
        Me.InterestRate.ReadOnly = True
        '
        'Interest
        '
        Me.Interest.HeaderText = "Interest"
        Me.Interest.Name = "Interest"
        '
        'NetAmount
        '
        Me.NetAmount.FillWeight = 150.0!
        Me.NetAmount.HeaderText = "Netamount"
        Me.NetAmount.Name = "NetAmount"
        '
        'Paid
        '
        Me.Paid.HeaderText = "Paid"
        Me.Paid.Name = "Paid"
        '
        'Discount
        '
        Me.Discount.FillWeight = 125.0!
        Me.Discount.HeaderText = "Discount"
        Me.Discount.Name = "Discount"
        '
        'InterestReceipt
        '
        Me.InterestReceipt.FillWeight = 125.0!
        Me.InterestReceipt.HeaderText = "Interest Receipt"
        Me.InterestReceipt.Name = "InterestReceipt"
        '
        'LoanReceipt
        '
        Me.LoanReceipt.FillWeight = 125.0!
        Me.LoanReceipt.HeaderText = "Loan Receipt"
        Me.LoanReceipt.Name = "LoanReceipt"
        '
        'Receipt
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Receipt.DefaultCellStyle = DataGridViewCellStyle7
        Me.Receipt.FillWeight = 125.0!
        Me.Receipt.HeaderText = "Receipt"
        Me.Receipt.Name = "Receipt"
        '
        'Balance
        '
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        '
        'frmPawnReceptform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 499)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.KeyPreview = True
        Me.Name = "frmPawnReceptform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrderform"
        Me.TopMost = True
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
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
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPhone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Private WithEvents LTender As DevExpress.XtraEditors.LabelControl
    Private WithEvents BTN_Tender_F9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Private WithEvents LRefund As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Private WithEvents LInvoicevalue As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Private WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents LBalance As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents LWeight As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents LAmount As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Private WithEvents LQty As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label28 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Private WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Private WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Private WithEvents BTNDelete As DevExpress.XtraEditors.LabelControl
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
    Public WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents LGold As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LoanNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lessweight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterestRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Interest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterestReceipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoanReceipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
