Partial Class frmTENDER
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle16 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle17 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTENDER))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Show = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_EditExpenses = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PTender = New System.Windows.Forms.Panel()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LB = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LTOTAL = New DevExpress.XtraEditors.LabelControl()
        Me.LT = New DevExpress.XtraEditors.LabelControl()
        Me.PVoucher = New DevExpress.XtraEditors.PanelControl()
        Me.TRemarks1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TVoucher = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PCash = New DevExpress.XtraEditors.PanelControl()
        Me.TCash = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.PCredit = New DevExpress.XtraEditors.PanelControl()
        Me.TCredit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.PCard = New DevExpress.XtraEditors.PanelControl()
        Me.TCard = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PCardType = New DevExpress.XtraEditors.PanelControl()
        Me.TCardType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.PCheque = New DevExpress.XtraEditors.PanelControl()
        Me.TCheque = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PChequeno = New DevExpress.XtraEditors.PanelControl()
        Me.TChequeno = New DevExpress.XtraEditors.TextEdit()
        Me.label2 = New DevExpress.XtraEditors.LabelControl()
        Me.PChequedate = New DevExpress.XtraEditors.PanelControl()
        Me.TChequedate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PUPI = New DevExpress.XtraEditors.PanelControl()
        Me.TUPI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Status = New DevExpress.XtraEditors.LabelControl()
        Me.Ok_btn = New System.Windows.Forms.Button()
        Me.Cancel_btn = New System.Windows.Forms.Button()
        Me.PUPIService = New DevExpress.XtraEditors.PanelControl()
        Me.TUPIService = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.PBank = New DevExpress.XtraEditors.PanelControl()
        Me.TBankName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.TMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Titletxt = New DevExpress.XtraEditors.LabelControl()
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
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.CMS_EditExpenses.SuspendLayout()
        Me.PTender.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PVoucher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PVoucher.SuspendLayout()
        CType(Me.TRemarks1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVoucher.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCash.SuspendLayout()
        CType(Me.TCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCredit.SuspendLayout()
        CType(Me.TCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCard.SuspendLayout()
        CType(Me.TCard.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCardType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCardType.SuspendLayout()
        CType(Me.TCardType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCheque.SuspendLayout()
        CType(Me.TCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PChequeno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PChequeno.SuspendLayout()
        CType(Me.TChequeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PChequedate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PChequedate.SuspendLayout()
        CType(Me.TChequedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TChequedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUPI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PUPI.SuspendLayout()
        CType(Me.TUPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PUPIService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PUPIService.SuspendLayout()
        CType(Me.TUPIService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBank.SuspendLayout()
        CType(Me.TBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.TMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Show})
        Me.ContextMenuStrip1.Name = "CMS_EditExpenses"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(150, 26)
        '
        'BTN_Show
        '
        Me.BTN_Show.Name = "BTN_Show"
        Me.BTN_Show.Size = New System.Drawing.Size(149, 22)
        Me.BTN_Show.Text = "Delete Receipt"
        '
        'CMS_EditExpenses
        '
        Me.CMS_EditExpenses.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditExpensesToolStripMenuItem})
        Me.CMS_EditExpenses.Name = "CMS_EditExpenses"
        Me.CMS_EditExpenses.Size = New System.Drawing.Size(158, 26)
        '
        'EditExpensesToolStripMenuItem
        '
        Me.EditExpensesToolStripMenuItem.Name = "EditExpensesToolStripMenuItem"
        Me.EditExpensesToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.EditExpensesToolStripMenuItem.Text = "Delete Expenses"
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = "Edit"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = "Edit"
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        '
        'DataGridViewButtonColumn3
        '
        Me.DataGridViewButtonColumn3.HeaderText = "Edit"
        Me.DataGridViewButtonColumn3.Name = "DataGridViewButtonColumn3"
        '
        'PTender
        '
        Me.PTender.Controls.Add(Me.PanelControl4)
        Me.PTender.Controls.Add(Me.PanelControl3)
        Me.PTender.Controls.Add(Me.PVoucher)
        Me.PTender.Controls.Add(Me.PCash)
        Me.PTender.Controls.Add(Me.PCredit)
        Me.PTender.Controls.Add(Me.PCard)
        Me.PTender.Controls.Add(Me.PCardType)
        Me.PTender.Controls.Add(Me.PCheque)
        Me.PTender.Controls.Add(Me.PChequeno)
        Me.PTender.Controls.Add(Me.PChequedate)
        Me.PTender.Controls.Add(Me.PUPI)
        Me.PTender.Controls.Add(Me.PanelControl1)
        Me.PTender.Controls.Add(Me.PUPIService)
        Me.PTender.Controls.Add(Me.PBank)
        Me.PTender.Controls.Add(Me.PanelControl9)
        Me.PTender.Controls.Add(Me.Panel2)
        Me.PTender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PTender.Location = New System.Drawing.Point(5, 5)
        Me.PTender.Name = "PTender"
        Me.PTender.Size = New System.Drawing.Size(633, 608)
        Me.PTender.TabIndex = 2
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LBalance)
        Me.PanelControl4.Controls.Add(Me.LB)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 501)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(633, 34)
        Me.PanelControl4.TabIndex = 52
        '
        'LBalance
        '
        Me.LBalance.Appearance.BackColor = System.Drawing.Color.Green
        Me.LBalance.Appearance.BackColor2 = System.Drawing.Color.Teal
        Me.LBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.Appearance.ForeColor = System.Drawing.Color.White
        Me.LBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBalance.Location = New System.Drawing.Point(216, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(417, 34)
        Me.LBalance.TabIndex = 23
        Me.LBalance.Text = "0.00"
        '
        'LB
        '
        Me.LB.Appearance.BackColor = System.Drawing.Color.Green
        Me.LB.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB.Appearance.ForeColor = System.Drawing.Color.White
        Me.LB.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LB.Dock = System.Windows.Forms.DockStyle.Left
        Me.LB.Location = New System.Drawing.Point(0, 0)
        Me.LB.Name = "LB"
        Me.LB.Size = New System.Drawing.Size(216, 34)
        Me.LB.TabIndex = 1
        Me.LB.Text = "Balance:"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LTOTAL)
        Me.PanelControl3.Controls.Add(Me.LT)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 467)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(633, 34)
        Me.PanelControl3.TabIndex = 51
        '
        'LTOTAL
        '
        Me.LTOTAL.Appearance.BackColor = System.Drawing.Color.Brown
        Me.LTOTAL.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LTOTAL.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTOTAL.Appearance.ForeColor = System.Drawing.Color.White
        Me.LTOTAL.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LTOTAL.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTOTAL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTOTAL.Location = New System.Drawing.Point(216, 0)
        Me.LTOTAL.Name = "LTOTAL"
        Me.LTOTAL.Size = New System.Drawing.Size(417, 34)
        Me.LTOTAL.TabIndex = 23
        Me.LTOTAL.Text = "0.00"
        '
        'LT
        '
        Me.LT.Appearance.BackColor = System.Drawing.Color.Brown
        Me.LT.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT.Appearance.ForeColor = System.Drawing.Color.White
        Me.LT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LT.Dock = System.Windows.Forms.DockStyle.Left
        Me.LT.Location = New System.Drawing.Point(0, 0)
        Me.LT.Name = "LT"
        Me.LT.Size = New System.Drawing.Size(216, 34)
        Me.LT.TabIndex = 1
        Me.LT.Text = "Total:"
        '
        'PVoucher
        '
        Me.PVoucher.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PVoucher.Controls.Add(Me.TRemarks1)
        Me.PVoucher.Controls.Add(Me.LabelControl2)
        Me.PVoucher.Controls.Add(Me.TVoucher)
        Me.PVoucher.Controls.Add(Me.LabelControl4)
        Me.PVoucher.Dock = System.Windows.Forms.DockStyle.Top
        Me.PVoucher.Location = New System.Drawing.Point(0, 433)
        Me.PVoucher.Name = "PVoucher"
        Me.PVoucher.Size = New System.Drawing.Size(633, 34)
        Me.PVoucher.TabIndex = 50
        '
        'TRemarks1
        '
        Me.TRemarks1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRemarks1.Location = New System.Drawing.Point(370, 0)
        Me.TRemarks1.Name = "TRemarks1"
        Me.TRemarks1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRemarks1.Properties.Appearance.Options.UseFont = True
        Me.TRemarks1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TRemarks1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRemarks1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TRemarks1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TRemarks1.Properties.AppearanceFocused.Options.UseFont = True
        Me.TRemarks1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TRemarks1.Size = New System.Drawing.Size(263, 32)
        Me.TRemarks1.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(285, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "*Remarks"
        '
        'TVoucher
        '
        Me.TVoucher.Dock = System.Windows.Forms.DockStyle.Left
        Me.TVoucher.Location = New System.Drawing.Point(85, 0)
        Me.TVoucher.Name = "TVoucher"
        Me.TVoucher.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVoucher.Properties.Appearance.Options.UseFont = True
        Me.TVoucher.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TVoucher.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVoucher.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TVoucher.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TVoucher.Properties.AppearanceFocused.Options.UseFont = True
        Me.TVoucher.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TVoucher.Size = New System.Drawing.Size(200, 32)
        Me.TVoucher.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "*Voucher"
        '
        'PCash
        '
        Me.PCash.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCash.Controls.Add(Me.TCash)
        Me.PCash.Controls.Add(Me.LabelControl21)
        Me.PCash.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCash.Location = New System.Drawing.Point(0, 399)
        Me.PCash.Name = "PCash"
        Me.PCash.Size = New System.Drawing.Size(633, 34)
        Me.PCash.TabIndex = 49
        '
        'TCash
        '
        Me.TCash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCash.Location = New System.Drawing.Point(85, 0)
        Me.TCash.Name = "TCash"
        Me.TCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCash.Properties.Appearance.Options.UseFont = True
        Me.TCash.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCash.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCash.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCash.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCash.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCash.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCash.Size = New System.Drawing.Size(548, 32)
        Me.TCash.TabIndex = 0
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl21.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl21.TabIndex = 1
        Me.LabelControl21.Text = "*Cash"
        '
        'PCredit
        '
        Me.PCredit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCredit.Controls.Add(Me.TCredit)
        Me.PCredit.Controls.Add(Me.LabelControl19)
        Me.PCredit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCredit.Location = New System.Drawing.Point(0, 365)
        Me.PCredit.Name = "PCredit"
        Me.PCredit.Size = New System.Drawing.Size(633, 34)
        Me.PCredit.TabIndex = 48
        '
        'TCredit
        '
        Me.TCredit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCredit.Location = New System.Drawing.Point(85, 0)
        Me.TCredit.Name = "TCredit"
        Me.TCredit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCredit.Properties.Appearance.Options.UseFont = True
        Me.TCredit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCredit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCredit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCredit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCredit.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCredit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCredit.Size = New System.Drawing.Size(548, 32)
        Me.TCredit.TabIndex = 0
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl19.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl19.TabIndex = 1
        Me.LabelControl19.Text = "*Credit"
        '
        'PCard
        '
        Me.PCard.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCard.Controls.Add(Me.TCard)
        Me.PCard.Controls.Add(Me.LabelControl1)
        Me.PCard.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCard.Location = New System.Drawing.Point(0, 331)
        Me.PCard.Name = "PCard"
        Me.PCard.Size = New System.Drawing.Size(633, 34)
        Me.PCard.TabIndex = 47
        '
        'TCard
        '
        Me.TCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCard.Location = New System.Drawing.Point(85, 0)
        Me.TCard.Name = "TCard"
        Me.TCard.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCard.Properties.Appearance.Options.UseFont = True
        Me.TCard.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCard.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCard.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCard.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCard.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCard.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCard.Size = New System.Drawing.Size(548, 32)
        Me.TCard.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "*Card"
        '
        'PCardType
        '
        Me.PCardType.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCardType.Controls.Add(Me.TCardType)
        Me.PCardType.Controls.Add(Me.LabelControl15)
        Me.PCardType.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCardType.Location = New System.Drawing.Point(0, 297)
        Me.PCardType.Name = "PCardType"
        Me.PCardType.Size = New System.Drawing.Size(633, 34)
        Me.PCardType.TabIndex = 46
        '
        'TCardType
        '
        Me.TCardType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCardType.Location = New System.Drawing.Point(85, 0)
        Me.TCardType.Name = "TCardType"
        Me.TCardType.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.TCardType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCardType.Properties.Appearance.Options.UseFont = True
        Me.TCardType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCardType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCardType.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCardType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCardType.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCardType.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCardType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TCardType.Properties.Items.AddRange(New Object() {"Master", "Visa"})
        Me.TCardType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TCardType.Size = New System.Drawing.Size(548, 32)
        Me.TCardType.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl15.TabIndex = 1
        Me.LabelControl15.Text = "Card Type"
        '
        'PCheque
        '
        Me.PCheque.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCheque.Controls.Add(Me.TCheque)
        Me.PCheque.Controls.Add(Me.LabelControl6)
        Me.PCheque.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCheque.Location = New System.Drawing.Point(0, 263)
        Me.PCheque.Name = "PCheque"
        Me.PCheque.Size = New System.Drawing.Size(633, 34)
        Me.PCheque.TabIndex = 45
        '
        'TCheque
        '
        Me.TCheque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCheque.Location = New System.Drawing.Point(85, 0)
        Me.TCheque.Name = "TCheque"
        Me.TCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCheque.Properties.Appearance.Options.UseFont = True
        Me.TCheque.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCheque.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCheque.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCheque.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCheque.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCheque.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCheque.Size = New System.Drawing.Size(548, 32)
        Me.TCheque.TabIndex = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "*Cheque"
        '
        'PChequeno
        '
        Me.PChequeno.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PChequeno.Controls.Add(Me.TChequeno)
        Me.PChequeno.Controls.Add(Me.label2)
        Me.PChequeno.Dock = System.Windows.Forms.DockStyle.Top
        Me.PChequeno.Location = New System.Drawing.Point(0, 229)
        Me.PChequeno.Name = "PChequeno"
        Me.PChequeno.Size = New System.Drawing.Size(633, 34)
        Me.PChequeno.TabIndex = 44
        '
        'TChequeno
        '
        Me.TChequeno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TChequeno.Location = New System.Drawing.Point(85, 0)
        Me.TChequeno.Name = "TChequeno"
        Me.TChequeno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChequeno.Properties.Appearance.Options.UseFont = True
        Me.TChequeno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TChequeno.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChequeno.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TChequeno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TChequeno.Properties.AppearanceFocused.Options.UseFont = True
        Me.TChequeno.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TChequeno.Size = New System.Drawing.Size(548, 32)
        Me.TChequeno.TabIndex = 0
        '
        'label2
        '
        Me.label2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.label2.Location = New System.Drawing.Point(0, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(85, 34)
        Me.label2.TabIndex = 1
        Me.label2.Text = "ChequeNo"
        '
        'PChequedate
        '
        Me.PChequedate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PChequedate.Controls.Add(Me.TChequedate)
        Me.PChequedate.Controls.Add(Me.LabelControl14)
        Me.PChequedate.Dock = System.Windows.Forms.DockStyle.Top
        Me.PChequedate.Location = New System.Drawing.Point(0, 195)
        Me.PChequedate.Name = "PChequedate"
        Me.PChequedate.Size = New System.Drawing.Size(633, 34)
        Me.PChequedate.TabIndex = 43
        '
        'TChequedate
        '
        Me.TChequedate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TChequedate.EditValue = Nothing
        Me.TChequedate.Location = New System.Drawing.Point(85, 0)
        Me.TChequedate.Name = "TChequedate"
        Me.TChequedate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChequedate.Properties.Appearance.Options.UseFont = True
        Me.TChequedate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TChequedate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChequedate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TChequedate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TChequedate.Properties.AppearanceFocused.Options.UseFont = True
        Me.TChequedate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TChequedate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TChequedate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TChequedate.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.TChequedate.Size = New System.Drawing.Size(548, 32)
        Me.TChequedate.TabIndex = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl14.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "Cheque Date"
        '
        'PUPI
        '
        Me.PUPI.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PUPI.Controls.Add(Me.TUPI)
        Me.PUPI.Controls.Add(Me.LabelControl5)
        Me.PUPI.Dock = System.Windows.Forms.DockStyle.Top
        Me.PUPI.Location = New System.Drawing.Point(0, 161)
        Me.PUPI.Name = "PUPI"
        Me.PUPI.Size = New System.Drawing.Size(633, 34)
        Me.PUPI.TabIndex = 36
        '
        'TUPI
        '
        Me.TUPI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TUPI.Location = New System.Drawing.Point(85, 0)
        Me.TUPI.Name = "TUPI"
        Me.TUPI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUPI.Properties.Appearance.Options.UseFont = True
        Me.TUPI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TUPI.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUPI.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TUPI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TUPI.Properties.AppearanceFocused.Options.UseFont = True
        Me.TUPI.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TUPI.Size = New System.Drawing.Size(548, 32)
        Me.TUPI.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "*UPI"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Status)
        Me.PanelControl1.Controls.Add(Me.Ok_btn)
        Me.PanelControl1.Controls.Add(Me.Cancel_btn)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 567)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(633, 41)
        Me.PanelControl1.TabIndex = 34
        '
        'Status
        '
        Me.Status.Appearance.BackColor = System.Drawing.Color.Lime
        Me.Status.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.Status.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.Appearance.ForeColor = System.Drawing.Color.White
        Me.Status.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Status.Location = New System.Drawing.Point(2, 2)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(381, 37)
        Me.Status.TabIndex = 21
        '
        'Ok_btn
        '
        Me.Ok_btn.BackColor = System.Drawing.Color.Green
        Me.Ok_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ok_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ok_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok_btn.ForeColor = System.Drawing.Color.White
        Me.Ok_btn.Location = New System.Drawing.Point(383, 2)
        Me.Ok_btn.Name = "Ok_btn"
        Me.Ok_btn.Size = New System.Drawing.Size(124, 37)
        Me.Ok_btn.TabIndex = 20
        Me.Ok_btn.Text = "Ok"
        Me.Ok_btn.UseVisualStyleBackColor = False
        '
        'Cancel_btn
        '
        Me.Cancel_btn.BackColor = System.Drawing.Color.Red
        Me.Cancel_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.Cancel_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Cancel_btn.ForeColor = System.Drawing.Color.White
        Me.Cancel_btn.Location = New System.Drawing.Point(507, 2)
        Me.Cancel_btn.Name = "Cancel_btn"
        Me.Cancel_btn.Size = New System.Drawing.Size(124, 37)
        Me.Cancel_btn.TabIndex = 19
        Me.Cancel_btn.Text = "Cancel"
        Me.Cancel_btn.UseVisualStyleBackColor = False
        '
        'PUPIService
        '
        Me.PUPIService.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PUPIService.Controls.Add(Me.TUPIService)
        Me.PUPIService.Controls.Add(Me.LabelControl16)
        Me.PUPIService.Dock = System.Windows.Forms.DockStyle.Top
        Me.PUPIService.Location = New System.Drawing.Point(0, 127)
        Me.PUPIService.Name = "PUPIService"
        Me.PUPIService.Size = New System.Drawing.Size(633, 34)
        Me.PUPIService.TabIndex = 19
        '
        'TUPIService
        '
        Me.TUPIService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TUPIService.Location = New System.Drawing.Point(85, 0)
        Me.TUPIService.Name = "TUPIService"
        Me.TUPIService.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.TUPIService.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUPIService.Properties.Appearance.Options.UseFont = True
        Me.TUPIService.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TUPIService.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUPIService.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TUPIService.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TUPIService.Properties.AppearanceFocused.Options.UseFont = True
        Me.TUPIService.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TUPIService.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TUPIService.Properties.Items.AddRange(New Object() {"Google Pay", "Phone Pay", "Amazon Pay", "Whatsapp Pay", "Others"})
        Me.TUPIService.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TUPIService.Size = New System.Drawing.Size(548, 32)
        Me.TUPIService.TabIndex = 0
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl16.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl16.TabIndex = 1
        Me.LabelControl16.Text = "UPI Service"
        '
        'PBank
        '
        Me.PBank.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PBank.Controls.Add(Me.TBankName)
        Me.PBank.Controls.Add(Me.LabelControl17)
        Me.PBank.Dock = System.Windows.Forms.DockStyle.Top
        Me.PBank.Location = New System.Drawing.Point(0, 93)
        Me.PBank.Name = "PBank"
        Me.PBank.Size = New System.Drawing.Size(633, 34)
        Me.PBank.TabIndex = 18
        '
        'TBankName
        '
        Me.TBankName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBankName.Location = New System.Drawing.Point(85, 0)
        Me.TBankName.Name = "TBankName"
        Me.TBankName.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.TBankName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBankName.Properties.Appearance.Options.UseFont = True
        Me.TBankName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TBankName.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBankName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TBankName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TBankName.Properties.AppearanceFocused.Options.UseFont = True
        Me.TBankName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TBankName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TBankName.Properties.Items.AddRange(New Object() {"Cash", "Bank", "Card", "UPI", "Cheque", "Gold", "Silver"})
        Me.TBankName.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TBankName.Size = New System.Drawing.Size(548, 32)
        Me.TBankName.TabIndex = 0
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl17.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "Bank Name"
        '
        'PanelControl9
        '
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.TMode)
        Me.PanelControl9.Controls.Add(Me.LabelControl18)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(0, 59)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(633, 34)
        Me.PanelControl9.TabIndex = 17
        '
        'TMode
        '
        Me.TMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TMode.EditValue = "Cash"
        Me.TMode.Location = New System.Drawing.Point(85, 0)
        Me.TMode.Name = "TMode"
        Me.TMode.Properties.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.[True]
        Me.TMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMode.Properties.Appearance.Options.UseFont = True
        Me.TMode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TMode.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TMode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TMode.Properties.AppearanceFocused.Options.UseFont = True
        Me.TMode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TMode.Properties.Items.AddRange(New Object() {"Cash", "Card", "Cheque", "UPI", "Credit", "Voucher", "Multipay", "Return Voucher"})
        Me.TMode.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.TMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TMode.Size = New System.Drawing.Size(548, 32)
        Me.TMode.TabIndex = 0
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl18.TabIndex = 1
        Me.LabelControl18.Text = "Mode of Pay"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Panel2.Controls.Add(Me.Titletxt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(633, 59)
        Me.Panel2.TabIndex = 0
        '
        'Titletxt
        '
        Me.Titletxt.Appearance.BackColor = System.Drawing.Color.DarkMagenta
        Me.Titletxt.Appearance.BackColor2 = System.Drawing.Color.Magenta
        Me.Titletxt.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titletxt.Appearance.ForeColor = System.Drawing.Color.White
        Me.Titletxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Titletxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Titletxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Titletxt.Location = New System.Drawing.Point(0, 0)
        Me.Titletxt.Name = "Titletxt"
        Me.Titletxt.Size = New System.Drawing.Size(633, 59)
        Me.Titletxt.TabIndex = 54
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "CustomerName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 156
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Contact"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 83
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 83
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn4.Width = 82
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "CreditRec"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn5.Width = 83
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "PreMonth"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn6.Width = 84
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "CustomerName"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn7.Width = 126
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn8.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "PreMonth"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn8.Width = 76
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn9.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Particular"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 158
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn10.HeaderText = "VNo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 41
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn11.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Particular"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 157
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn12.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 104
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn13.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn13.Width = 154
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn14.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn14.HeaderText = "Particular"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 153
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn15.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 29
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn17.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn17.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ToolTipText = "1"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "MobileNo"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'Notes
        '
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "VNo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn22.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn22.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ToolTipText = "1"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "MobileNo"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "VNo"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn28.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn28.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ToolTipText = "1"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "MobileNo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'frmTENDER
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(643, 618)
        Me.Controls.Add(Me.PTender)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTENDER"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JEWELS"
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.CMS_EditExpenses.ResumeLayout(False)
        Me.PTender.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PVoucher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PVoucher.ResumeLayout(False)
        CType(Me.TRemarks1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVoucher.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCash.ResumeLayout(False)
        CType(Me.TCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCredit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCredit.ResumeLayout(False)
        CType(Me.TCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCard.ResumeLayout(False)
        CType(Me.TCard.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCardType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCardType.ResumeLayout(False)
        CType(Me.TCardType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCheque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCheque.ResumeLayout(False)
        CType(Me.TCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PChequeno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PChequeno.ResumeLayout(False)
        CType(Me.TChequeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PChequedate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PChequedate.ResumeLayout(False)
        CType(Me.TChequedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TChequedate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUPI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PUPI.ResumeLayout(False)
        CType(Me.TUPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PUPIService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PUPIService.ResumeLayout(False)
        CType(Me.TUPIService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBank.ResumeLayout(False)
        CType(Me.TBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.TMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
