Partial Class frmGeneralaccounts
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle23 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle25 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle35 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGeneralaccounts))
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PTender = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LContaBalance = New DevExpress.XtraEditors.LabelControl()
        Me.LAccountbalance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.pstockbalance = New DevExpress.XtraEditors.PanelControl()
        Me.LPcs = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PRemarks = New DevExpress.XtraEditors.PanelControl()
        Me.TRemarks = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PAmount = New DevExpress.XtraEditors.PanelControl()
        Me.TAmount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PRate = New DevExpress.XtraEditors.PanelControl()
        Me.TRate = New DevExpress.XtraEditors.TextEdit()
        Me.PTax = New DevExpress.XtraEditors.PanelControl()
        Me.TRoundoff = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.TTaxamount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.TTax = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LRate = New DevExpress.XtraEditors.LabelControl()
        Me.PNetweight = New DevExpress.XtraEditors.PanelControl()
        Me.TNetweight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ProductIssue = New DevExpress.XtraEditors.PanelControl()
        Me.TCopper = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TMeltloss = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LStock = New DevExpress.XtraEditors.LabelControl()
        Me.PTouch = New DevExpress.XtraEditors.PanelControl()
        Me.TPurity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GTouch = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PGrossweight = New DevExpress.XtraEditors.PanelControl()
        Me.TGrossweight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PCardType = New DevExpress.XtraEditors.PanelControl()
        Me.TCardType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.PChequeno = New DevExpress.XtraEditors.PanelControl()
        Me.TChequeno = New DevExpress.XtraEditors.TextEdit()
        Me.label2 = New DevExpress.XtraEditors.LabelControl()
        Me.PChequedate = New DevExpress.XtraEditors.PanelControl()
        Me.TChequedate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PUPIService = New DevExpress.XtraEditors.PanelControl()
        Me.TUPIService = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.PBank = New DevExpress.XtraEditors.PanelControl()
        Me.TBankName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TProduct = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TQty = New DevExpress.XtraEditors.TextEdit()
        Me.LType = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Status = New DevExpress.XtraEditors.LabelControl()
        Me.Ok_btn = New System.Windows.Forms.Button()
        Me.Cancel_btn = New System.Windows.Forms.Button()
        Me.ModePanel = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl9 = New System.Windows.Forms.Panel()
        Me.TMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ltag = New DevExpress.XtraEditors.LabelControl()
        Me.ttag = New DevExpress.XtraEditors.TextEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TAccount = New DevExpress.XtraEditors.LabelControl()
        Me.LVNo = New DevExpress.XtraEditors.LabelControl()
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
        Me.PTender.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.pstockbalance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pstockbalance.SuspendLayout()
        CType(Me.PRemarks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PRemarks.SuspendLayout()
        CType(Me.TRemarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAmount.SuspendLayout()
        CType(Me.TAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PRate.SuspendLayout()
        CType(Me.TRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PTax.SuspendLayout()
        CType(Me.TRoundoff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTaxamount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNetweight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNetweight.SuspendLayout()
        CType(Me.TNetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductIssue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductIssue.SuspendLayout()
        CType(Me.TCopper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TMeltloss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTouch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PTouch.SuspendLayout()
        CType(Me.TPurity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTouch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PGrossweight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PGrossweight.SuspendLayout()
        CType(Me.TGrossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCardType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCardType.SuspendLayout()
        CType(Me.TCardType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PChequeno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PChequeno.SuspendLayout()
        CType(Me.TChequeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PChequedate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PChequedate.SuspendLayout()
        CType(Me.TChequedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TChequedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUPIService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PUPIService.SuspendLayout()
        CType(Me.TUPIService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBank.SuspendLayout()
        CType(Me.TBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TProduct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ModePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModePanel.SuspendLayout()
        Me.PanelControl9.SuspendLayout()
        CType(Me.TMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ttag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.PTender.Controls.Add(Me.PanelControl3)
        Me.PTender.Controls.Add(Me.pstockbalance)
        Me.PTender.Controls.Add(Me.PRemarks)
        Me.PTender.Controls.Add(Me.PAmount)
        Me.PTender.Controls.Add(Me.PRate)
        Me.PTender.Controls.Add(Me.PNetweight)
        Me.PTender.Controls.Add(Me.ProductIssue)
        Me.PTender.Controls.Add(Me.LStock)
        Me.PTender.Controls.Add(Me.PTouch)
        Me.PTender.Controls.Add(Me.PGrossweight)
        Me.PTender.Controls.Add(Me.PCardType)
        Me.PTender.Controls.Add(Me.PChequeno)
        Me.PTender.Controls.Add(Me.PChequedate)
        Me.PTender.Controls.Add(Me.PUPIService)
        Me.PTender.Controls.Add(Me.PBank)
        Me.PTender.Controls.Add(Me.PanelControl2)
        Me.PTender.Controls.Add(Me.PanelControl1)
        Me.PTender.Controls.Add(Me.ModePanel)
        Me.PTender.Controls.Add(Me.Panel2)
        Me.PTender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PTender.Location = New System.Drawing.Point(5, 5)
        Me.PTender.Name = "PTender"
        Me.PTender.Size = New System.Drawing.Size(633, 659)
        Me.PTender.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LabelControl21)
        Me.PanelControl3.Controls.Add(Me.LContaBalance)
        Me.PanelControl3.Controls.Add(Me.LAccountbalance)
        Me.PanelControl3.Controls.Add(Me.LabelControl24)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 568)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(633, 34)
        Me.PanelControl3.TabIndex = 82
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl21.Location = New System.Drawing.Point(451, 0)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(90, 34)
        Me.LabelControl21.TabIndex = 5
        Me.LabelControl21.Text = "Conta Balance:"
        '
        'LContaBalance
        '
        Me.LContaBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LContaBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LContaBalance.Dock = System.Windows.Forms.DockStyle.Right
        Me.LContaBalance.Location = New System.Drawing.Point(541, 0)
        Me.LContaBalance.Name = "LContaBalance"
        Me.LContaBalance.Size = New System.Drawing.Size(92, 34)
        Me.LContaBalance.TabIndex = 4
        '
        'LAccountbalance
        '
        Me.LAccountbalance.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccountbalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAccountbalance.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAccountbalance.Location = New System.Drawing.Point(103, 0)
        Me.LAccountbalance.Name = "LAccountbalance"
        Me.LAccountbalance.Size = New System.Drawing.Size(92, 34)
        Me.LAccountbalance.TabIndex = 2
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl24.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(103, 34)
        Me.LabelControl24.TabIndex = 1
        Me.LabelControl24.Text = "Account Balance:"
        '
        'pstockbalance
        '
        Me.pstockbalance.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pstockbalance.Controls.Add(Me.LPcs)
        Me.pstockbalance.Controls.Add(Me.LabelControl12)
        Me.pstockbalance.Controls.Add(Me.LWeight)
        Me.pstockbalance.Controls.Add(Me.LabelControl9)
        Me.pstockbalance.Controls.Add(Me.LabelControl4)
        Me.pstockbalance.Dock = System.Windows.Forms.DockStyle.Top
        Me.pstockbalance.Location = New System.Drawing.Point(0, 534)
        Me.pstockbalance.Name = "pstockbalance"
        Me.pstockbalance.Size = New System.Drawing.Size(633, 34)
        Me.pstockbalance.TabIndex = 81
        '
        'LPcs
        '
        Me.LPcs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPcs.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LPcs.Dock = System.Windows.Forms.DockStyle.Left
        Me.LPcs.Location = New System.Drawing.Point(289, 0)
        Me.LPcs.Name = "LPcs"
        Me.LPcs.Size = New System.Drawing.Size(72, 34)
        Me.LPcs.TabIndex = 5
        Me.LPcs.Text = "0.000"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl12.Location = New System.Drawing.Point(249, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(40, 34)
        Me.LabelControl12.TabIndex = 4
        Me.LabelControl12.Text = "   Pcs :"
        '
        'LWeight
        '
        Me.LWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Left
        Me.LWeight.Location = New System.Drawing.Point(177, 0)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Size = New System.Drawing.Size(72, 34)
        Me.LWeight.TabIndex = 3
        Me.LWeight.Text = "0.000"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl9.Location = New System.Drawing.Point(85, 0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(92, 34)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "        Weight:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Stock Balance"
        '
        'PRemarks
        '
        Me.PRemarks.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PRemarks.Controls.Add(Me.TRemarks)
        Me.PRemarks.Controls.Add(Me.LabelControl6)
        Me.PRemarks.Dock = System.Windows.Forms.DockStyle.Top
        Me.PRemarks.Location = New System.Drawing.Point(0, 500)
        Me.PRemarks.Name = "PRemarks"
        Me.PRemarks.Size = New System.Drawing.Size(633, 34)
        Me.PRemarks.TabIndex = 80
        '
        'TRemarks
        '
        Me.TRemarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRemarks.Location = New System.Drawing.Point(85, 0)
        Me.TRemarks.Name = "TRemarks"
        Me.TRemarks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRemarks.Properties.Appearance.Options.UseFont = True
        Me.TRemarks.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TRemarks.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRemarks.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TRemarks.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TRemarks.Properties.AppearanceFocused.Options.UseFont = True
        Me.TRemarks.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TRemarks.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TRemarks.Size = New System.Drawing.Size(548, 32)
        Me.TRemarks.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Remarks"
        '
        'PAmount
        '
        Me.PAmount.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PAmount.Controls.Add(Me.TAmount)
        Me.PAmount.Controls.Add(Me.LabelControl3)
        Me.PAmount.Dock = System.Windows.Forms.DockStyle.Top
        Me.PAmount.Location = New System.Drawing.Point(0, 466)
        Me.PAmount.Name = "PAmount"
        Me.PAmount.Size = New System.Drawing.Size(633, 34)
        Me.PAmount.TabIndex = 79
        '
        'TAmount
        '
        Me.TAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAmount.Location = New System.Drawing.Point(85, 0)
        Me.TAmount.Name = "TAmount"
        Me.TAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAmount.Properties.Appearance.Options.UseFont = True
        Me.TAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TAmount.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAmount.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TAmount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TAmount.Properties.AppearanceFocused.Options.UseFont = True
        Me.TAmount.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TAmount.Size = New System.Drawing.Size(548, 32)
        Me.TAmount.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Amount"
        '
        'PRate
        '
        Me.PRate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PRate.Controls.Add(Me.TRate)
        Me.PRate.Controls.Add(Me.PTax)
        Me.PRate.Controls.Add(Me.LRate)
        Me.PRate.Dock = System.Windows.Forms.DockStyle.Top
        Me.PRate.Location = New System.Drawing.Point(0, 432)
        Me.PRate.Name = "PRate"
        Me.PRate.Size = New System.Drawing.Size(633, 34)
        Me.PRate.TabIndex = 78
        '
        'TRate
        '
        Me.TRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRate.Location = New System.Drawing.Point(85, 0)
        Me.TRate.Name = "TRate"
        Me.TRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRate.Properties.Appearance.Options.UseFont = True
        Me.TRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TRate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TRate.Properties.AppearanceFocused.Options.UseFont = True
        Me.TRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TRate.Size = New System.Drawing.Size(182, 32)
        Me.TRate.TabIndex = 14
        '
        'PTax
        '
        Me.PTax.Controls.Add(Me.TRoundoff)
        Me.PTax.Controls.Add(Me.LabelControl20)
        Me.PTax.Controls.Add(Me.TTaxamount)
        Me.PTax.Controls.Add(Me.LabelControl19)
        Me.PTax.Controls.Add(Me.TTax)
        Me.PTax.Controls.Add(Me.LabelControl10)
        Me.PTax.Dock = System.Windows.Forms.DockStyle.Right
        Me.PTax.Location = New System.Drawing.Point(267, 0)
        Me.PTax.Name = "PTax"
        Me.PTax.Size = New System.Drawing.Size(366, 34)
        Me.PTax.TabIndex = 13
        '
        'TRoundoff
        '
        Me.TRoundoff.Dock = System.Windows.Forms.DockStyle.Left
        Me.TRoundoff.Location = New System.Drawing.Point(298, 2)
        Me.TRoundoff.Name = "TRoundoff"
        Me.TRoundoff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRoundoff.Properties.Appearance.Options.UseFont = True
        Me.TRoundoff.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TRoundoff.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRoundoff.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TRoundoff.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TRoundoff.Properties.AppearanceFocused.Options.UseFont = True
        Me.TRoundoff.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TRoundoff.Size = New System.Drawing.Size(67, 32)
        Me.TRoundoff.TabIndex = 24
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl20.Location = New System.Drawing.Point(238, 2)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(60, 30)
        Me.LabelControl20.TabIndex = 23
        Me.LabelControl20.Text = "Round off"
        '
        'TTaxamount
        '
        Me.TTaxamount.Dock = System.Windows.Forms.DockStyle.Left
        Me.TTaxamount.Location = New System.Drawing.Point(163, 2)
        Me.TTaxamount.Name = "TTaxamount"
        Me.TTaxamount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTaxamount.Properties.Appearance.Options.UseFont = True
        Me.TTaxamount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TTaxamount.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTaxamount.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TTaxamount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TTaxamount.Properties.AppearanceFocused.Options.UseFont = True
        Me.TTaxamount.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TTaxamount.Size = New System.Drawing.Size(75, 32)
        Me.TTaxamount.TabIndex = 22
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl19.Location = New System.Drawing.Point(107, 2)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(56, 30)
        Me.LabelControl19.TabIndex = 21
        Me.LabelControl19.Text = "Tax Amt"
        '
        'TTax
        '
        Me.TTax.Dock = System.Windows.Forms.DockStyle.Left
        Me.TTax.Location = New System.Drawing.Point(40, 2)
        Me.TTax.Name = "TTax"
        Me.TTax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTax.Properties.Appearance.Options.UseFont = True
        Me.TTax.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TTax.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTax.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TTax.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TTax.Properties.AppearanceFocused.Options.UseFont = True
        Me.TTax.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TTax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TTax.Size = New System.Drawing.Size(67, 32)
        Me.TTax.TabIndex = 20
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl10.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(38, 30)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Tax:"
        '
        'LRate
        '
        Me.LRate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LRate.Dock = System.Windows.Forms.DockStyle.Left
        Me.LRate.Location = New System.Drawing.Point(0, 0)
        Me.LRate.Name = "LRate"
        Me.LRate.Size = New System.Drawing.Size(85, 34)
        Me.LRate.TabIndex = 1
        Me.LRate.Text = "Rate"
        '
        'PNetweight
        '
        Me.PNetweight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PNetweight.Controls.Add(Me.TNetweight)
        Me.PNetweight.Controls.Add(Me.LabelControl5)
        Me.PNetweight.Dock = System.Windows.Forms.DockStyle.Top
        Me.PNetweight.Location = New System.Drawing.Point(0, 398)
        Me.PNetweight.Name = "PNetweight"
        Me.PNetweight.Size = New System.Drawing.Size(633, 34)
        Me.PNetweight.TabIndex = 77
        '
        'TNetweight
        '
        Me.TNetweight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TNetweight.Location = New System.Drawing.Point(85, 0)
        Me.TNetweight.Name = "TNetweight"
        Me.TNetweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNetweight.Properties.Appearance.Options.UseFont = True
        Me.TNetweight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TNetweight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNetweight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TNetweight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TNetweight.Properties.AppearanceFocused.Options.UseFont = True
        Me.TNetweight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TNetweight.Size = New System.Drawing.Size(548, 32)
        Me.TNetweight.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "NetWeight"
        '
        'ProductIssue
        '
        Me.ProductIssue.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProductIssue.Controls.Add(Me.TCopper)
        Me.ProductIssue.Controls.Add(Me.LabelControl11)
        Me.ProductIssue.Controls.Add(Me.TMeltloss)
        Me.ProductIssue.Controls.Add(Me.LabelControl13)
        Me.ProductIssue.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProductIssue.Location = New System.Drawing.Point(0, 364)
        Me.ProductIssue.Name = "ProductIssue"
        Me.ProductIssue.Size = New System.Drawing.Size(633, 34)
        Me.ProductIssue.TabIndex = 76
        '
        'TCopper
        '
        Me.TCopper.Dock = System.Windows.Forms.DockStyle.Left
        Me.TCopper.Location = New System.Drawing.Point(396, 0)
        Me.TCopper.Name = "TCopper"
        Me.TCopper.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCopper.Properties.Appearance.Options.UseFont = True
        Me.TCopper.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCopper.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCopper.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCopper.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCopper.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCopper.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCopper.Size = New System.Drawing.Size(237, 32)
        Me.TCopper.TabIndex = 7
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl11.Location = New System.Drawing.Point(337, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(59, 34)
        Me.LabelControl11.TabIndex = 6
        Me.LabelControl11.Text = "Copper"
        '
        'TMeltloss
        '
        Me.TMeltloss.Dock = System.Windows.Forms.DockStyle.Left
        Me.TMeltloss.Location = New System.Drawing.Point(85, 0)
        Me.TMeltloss.Name = "TMeltloss"
        Me.TMeltloss.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMeltloss.Properties.Appearance.Options.UseFont = True
        Me.TMeltloss.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TMeltloss.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMeltloss.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TMeltloss.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TMeltloss.Properties.AppearanceFocused.Options.UseFont = True
        Me.TMeltloss.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TMeltloss.Size = New System.Drawing.Size(252, 32)
        Me.TMeltloss.TabIndex = 2
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Melt Loss"
        '
        'LStock
        '
        Me.LStock.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LStock.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStock.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStock.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LStock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LStock.Location = New System.Drawing.Point(0, 607)
        Me.LStock.Name = "LStock"
        Me.LStock.Size = New System.Drawing.Size(633, 11)
        Me.LStock.TabIndex = 74
        '
        'PTouch
        '
        Me.PTouch.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PTouch.Controls.Add(Me.TPurity)
        Me.PTouch.Controls.Add(Me.GTouch)
        Me.PTouch.Controls.Add(Me.LabelControl7)
        Me.PTouch.Dock = System.Windows.Forms.DockStyle.Top
        Me.PTouch.Location = New System.Drawing.Point(0, 330)
        Me.PTouch.Name = "PTouch"
        Me.PTouch.Size = New System.Drawing.Size(633, 34)
        Me.PTouch.TabIndex = 69
        '
        'TPurity
        '
        Me.TPurity.Dock = System.Windows.Forms.DockStyle.Left
        Me.TPurity.Location = New System.Drawing.Point(463, 0)
        Me.TPurity.Name = "TPurity"
        Me.TPurity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPurity.Properties.Appearance.Options.UseFont = True
        Me.TPurity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TPurity.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPurity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TPurity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TPurity.Properties.AppearanceFocused.Options.UseFont = True
        Me.TPurity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TPurity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TPurity.Size = New System.Drawing.Size(167, 32)
        Me.TPurity.TabIndex = 4
        '
        'GTouch
        '
        Me.GTouch.Dock = System.Windows.Forms.DockStyle.Left
        Me.GTouch.Location = New System.Drawing.Point(85, 0)
        Me.GTouch.Name = "GTouch"
        Me.GTouch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GTouch.Properties.Appearance.Options.UseFont = True
        Me.GTouch.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GTouch.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GTouch.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.GTouch.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GTouch.Properties.AppearanceFocused.Options.UseFont = True
        Me.GTouch.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GTouch.Size = New System.Drawing.Size(378, 32)
        Me.GTouch.TabIndex = 2
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Touch"
        '
        'PGrossweight
        '
        Me.PGrossweight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PGrossweight.Controls.Add(Me.TGrossweight)
        Me.PGrossweight.Controls.Add(Me.LabelControl8)
        Me.PGrossweight.Dock = System.Windows.Forms.DockStyle.Top
        Me.PGrossweight.Location = New System.Drawing.Point(0, 296)
        Me.PGrossweight.Name = "PGrossweight"
        Me.PGrossweight.Size = New System.Drawing.Size(633, 34)
        Me.PGrossweight.TabIndex = 68
        '
        'TGrossweight
        '
        Me.TGrossweight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TGrossweight.Location = New System.Drawing.Point(85, 0)
        Me.TGrossweight.Name = "TGrossweight"
        Me.TGrossweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TGrossweight.Properties.Appearance.Options.UseFont = True
        Me.TGrossweight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TGrossweight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TGrossweight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TGrossweight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TGrossweight.Properties.AppearanceFocused.Options.UseFont = True
        Me.TGrossweight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TGrossweight.Size = New System.Drawing.Size(548, 32)
        Me.TGrossweight.TabIndex = 2
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "Gross Weight"
        '
        'PCardType
        '
        Me.PCardType.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCardType.Controls.Add(Me.TCardType)
        Me.PCardType.Controls.Add(Me.LabelControl15)
        Me.PCardType.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCardType.Location = New System.Drawing.Point(0, 262)
        Me.PCardType.Name = "PCardType"
        Me.PCardType.Size = New System.Drawing.Size(633, 34)
        Me.PCardType.TabIndex = 67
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
        Me.TCardType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TCardType.Size = New System.Drawing.Size(548, 32)
        Me.TCardType.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl15.TabIndex = 1
        Me.LabelControl15.Text = "Card Type"
        '
        'PChequeno
        '
        Me.PChequeno.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PChequeno.Controls.Add(Me.TChequeno)
        Me.PChequeno.Controls.Add(Me.label2)
        Me.PChequeno.Dock = System.Windows.Forms.DockStyle.Top
        Me.PChequeno.Location = New System.Drawing.Point(0, 228)
        Me.PChequeno.Name = "PChequeno"
        Me.PChequeno.Size = New System.Drawing.Size(633, 34)
        Me.PChequeno.TabIndex = 66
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
        Me.label2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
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
        Me.PChequedate.Location = New System.Drawing.Point(0, 194)
        Me.PChequedate.Name = "PChequedate"
        Me.PChequedate.Size = New System.Drawing.Size(633, 34)
        Me.PChequedate.TabIndex = 65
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
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl14.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "Cheque Date"
        '
        'PUPIService
        '
        Me.PUPIService.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PUPIService.Controls.Add(Me.TUPIService)
        Me.PUPIService.Controls.Add(Me.LabelControl16)
        Me.PUPIService.Dock = System.Windows.Forms.DockStyle.Top
        Me.PUPIService.Location = New System.Drawing.Point(0, 160)
        Me.PUPIService.Name = "PUPIService"
        Me.PUPIService.Size = New System.Drawing.Size(633, 34)
        Me.PUPIService.TabIndex = 64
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
        Me.TUPIService.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TUPIService.Size = New System.Drawing.Size(548, 32)
        Me.TUPIService.TabIndex = 0
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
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
        Me.PBank.Location = New System.Drawing.Point(0, 126)
        Me.PBank.Name = "PBank"
        Me.PBank.Size = New System.Drawing.Size(633, 34)
        Me.PBank.TabIndex = 63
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
        Me.TBankName.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TBankName.Size = New System.Drawing.Size(548, 32)
        Me.TBankName.TabIndex = 0
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl17.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "Bank Name"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.TProduct)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.TQty)
        Me.PanelControl2.Controls.Add(Me.LType)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 92)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(633, 34)
        Me.PanelControl2.TabIndex = 62
        '
        'TProduct
        '
        Me.TProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TProduct.Location = New System.Drawing.Point(85, 0)
        Me.TProduct.Name = "TProduct"
        Me.TProduct.Properties.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.[True]
        Me.TProduct.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TProduct.Properties.Appearance.Options.UseFont = True
        Me.TProduct.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TProduct.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TProduct.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TProduct.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TProduct.Properties.AppearanceFocused.Options.UseFont = True
        Me.TProduct.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TProduct.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TProduct.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.TProduct.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TProduct.Size = New System.Drawing.Size(298, 32)
        Me.TProduct.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl1.Location = New System.Drawing.Point(383, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(48, 34)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Pcs:"
        '
        'TQty
        '
        Me.TQty.Dock = System.Windows.Forms.DockStyle.Right
        Me.TQty.Location = New System.Drawing.Point(431, 0)
        Me.TQty.Name = "TQty"
        Me.TQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TQty.Properties.Appearance.Options.UseFont = True
        Me.TQty.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TQty.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TQty.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TQty.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TQty.Properties.AppearanceFocused.Options.UseFont = True
        Me.TQty.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TQty.Size = New System.Drawing.Size(110, 32)
        Me.TQty.TabIndex = 4
        '
        'LType
        '
        Me.LType.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LType.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LType.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.LType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LType.Dock = System.Windows.Forms.DockStyle.Right
        Me.LType.Location = New System.Drawing.Point(541, 0)
        Me.LType.Name = "LType"
        Me.LType.Size = New System.Drawing.Size(92, 34)
        Me.LType.TabIndex = 2
        Me.LType.Text = "Product"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 34)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Product"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Button1)
        Me.PanelControl1.Controls.Add(Me.Status)
        Me.PanelControl1.Controls.Add(Me.Ok_btn)
        Me.PanelControl1.Controls.Add(Me.Cancel_btn)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 618)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(633, 41)
        Me.PanelControl1.TabIndex = 34
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Brown
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(124, 37)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Delete"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Status
        '
        Me.Status.Appearance.BackColor = System.Drawing.Color.Lime
        Me.Status.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.Status.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.Appearance.ForeColor = System.Drawing.Color.White
        Me.Status.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Status.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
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
        Me.Ok_btn.Text = "Save"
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
        'ModePanel
        '
        Me.ModePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ModePanel.Controls.Add(Me.PanelControl9)
        Me.ModePanel.Controls.Add(Me.Panel3)
        Me.ModePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ModePanel.Location = New System.Drawing.Point(0, 59)
        Me.ModePanel.Name = "ModePanel"
        Me.ModePanel.Size = New System.Drawing.Size(633, 33)
        Me.ModePanel.TabIndex = 17
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.TMode)
        Me.PanelControl9.Controls.Add(Me.LabelControl18)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl9.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(383, 33)
        Me.PanelControl9.TabIndex = 11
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
        Me.TMode.Properties.Items.AddRange(New Object() {"Cash", "Bank", "Card", "Cheque", "UPI", "Pure Rec", "Pure Pay", "Amt To Pure Rec", "Amt To Pure Pay", "Pure Melt Pay", "Pure Melt Rec", "Voucher"})
        Me.TMode.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.TMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TMode.Size = New System.Drawing.Size(298, 32)
        Me.TMode.TabIndex = 9
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(85, 33)
        Me.LabelControl18.TabIndex = 2
        Me.LabelControl18.Text = "Mode of Pay"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ltag)
        Me.Panel3.Controls.Add(Me.ttag)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(383, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(250, 33)
        Me.Panel3.TabIndex = 10
        '
        'ltag
        '
        Me.ltag.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ltag.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltag.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ltag.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.ltag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ltag.Dock = System.Windows.Forms.DockStyle.Right
        Me.ltag.Location = New System.Drawing.Point(0, 0)
        Me.ltag.Name = "ltag"
        Me.ltag.Size = New System.Drawing.Size(47, 33)
        Me.ltag.TabIndex = 8
        Me.ltag.Text = "Tag No:"
        '
        'ttag
        '
        Me.ttag.Dock = System.Windows.Forms.DockStyle.Right
        Me.ttag.Location = New System.Drawing.Point(47, 0)
        Me.ttag.Name = "ttag"
        Me.ttag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttag.Properties.Appearance.Options.UseFont = True
        Me.ttag.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ttag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ttag.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ttag.Properties.AppearanceFocused.Options.UseFont = True
        Me.ttag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ttag.Size = New System.Drawing.Size(203, 32)
        Me.ttag.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Panel2.Controls.Add(Me.TAccount)
        Me.Panel2.Controls.Add(Me.LVNo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(633, 59)
        Me.Panel2.TabIndex = 0
        '
        'TAccount
        '
        Me.TAccount.Appearance.BackColor = System.Drawing.Color.DarkMagenta
        Me.TAccount.Appearance.BackColor2 = System.Drawing.Color.Magenta
        Me.TAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAccount.Appearance.ForeColor = System.Drawing.Color.White
        Me.TAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAccount.Location = New System.Drawing.Point(0, 0)
        Me.TAccount.Name = "TAccount"
        Me.TAccount.Size = New System.Drawing.Size(541, 59)
        Me.TAccount.TabIndex = 56
        '
        'LVNo
        '
        Me.LVNo.Appearance.BackColor = System.Drawing.Color.Magenta
        Me.LVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVNo.Appearance.ForeColor = System.Drawing.Color.White
        Me.LVNo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LVNo.Dock = System.Windows.Forms.DockStyle.Right
        Me.LVNo.Location = New System.Drawing.Point(541, 0)
        Me.LVNo.Name = "LVNo"
        Me.LVNo.Size = New System.Drawing.Size(92, 59)
        Me.LVNo.TabIndex = 55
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle6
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
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle8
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle10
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
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle23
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
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle25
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
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle27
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
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle28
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
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle29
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
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle30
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
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn13.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn13.Width = 154
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle32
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
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle33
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
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle34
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
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle35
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
        'frmGeneralaccounts
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(643, 669)
        Me.Controls.Add(Me.PTender)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGeneralaccounts"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JEWELS"
        Me.TopMost = True
        Me.PTender.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.pstockbalance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pstockbalance.ResumeLayout(False)
        CType(Me.PRemarks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PRemarks.ResumeLayout(False)
        CType(Me.TRemarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAmount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAmount.ResumeLayout(False)
        CType(Me.TAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PRate.ResumeLayout(False)
        CType(Me.TRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PTax.ResumeLayout(False)
        CType(Me.TRoundoff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTaxamount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNetweight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNetweight.ResumeLayout(False)
        CType(Me.TNetweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductIssue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductIssue.ResumeLayout(False)
        CType(Me.TCopper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TMeltloss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTouch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PTouch.ResumeLayout(False)
        CType(Me.TPurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTouch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PGrossweight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PGrossweight.ResumeLayout(False)
        CType(Me.TGrossweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCardType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCardType.ResumeLayout(False)
        CType(Me.TCardType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PChequeno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PChequeno.ResumeLayout(False)
        CType(Me.TChequeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PChequedate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PChequedate.ResumeLayout(False)
        CType(Me.TChequedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TChequedate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUPIService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PUPIService.ResumeLayout(False)
        CType(Me.TUPIService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBank.ResumeLayout(False)
        CType(Me.TBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TProduct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ModePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModePanel.ResumeLayout(False)
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.TMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.ttag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
