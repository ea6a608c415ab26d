Partial Class frmLOTENTRY
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLOTENTRY))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Show = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_EditExpenses = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.cp = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.Purchasevalue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.PWastagesRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.PPurity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PTouch = New DevExpress.XtraEditors.TextEdit()
        Me.BTNDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.TWeightrate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.VAType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.OtherCharges = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.MakingCharge = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.WastagesRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Purity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Touch = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DdUnit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.DdWT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.DdPcs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.StUnit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.StWt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.StPcs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LPricetype = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TagPrint = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.Itemcategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Itemtype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LotNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.Location = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.GrsWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.TagNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Pcs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.EntryType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TDate = New DevExpress.XtraEditors.DateEdit()
        Me.Designer = New DevExpress.XtraEditors.ButtonEdit()
        Me.CostCenter = New DevExpress.XtraEditors.ButtonEdit()
        Me.BillNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.Itemname = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.OrderNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.Netweight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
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
        Me.cp.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.Purchasevalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PWastagesRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PPurity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTouch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TWeightrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MakingCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WastagesRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Touch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DdUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DdWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DdPcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.StUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StPcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TagPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Location.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrsWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Designer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostCenter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Netweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'cp
        '
        Me.cp.Controls.Add(Me.PanelControl3)
        Me.cp.Controls.Add(Me.Panel2)
        Me.cp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cp.Location = New System.Drawing.Point(10, 0)
        Me.cp.Name = "cp"
        Me.cp.Size = New System.Drawing.Size(739, 566)
        Me.cp.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Controls.Add(Me.BTNDelete)
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.BTNSave)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Controls.Add(Me.Netweight)
        Me.PanelControl3.Controls.Add(Me.LabelControl24)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 42)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(739, 524)
        Me.PanelControl3.TabIndex = 36
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LabelControl8)
        Me.GroupControl5.Controls.Add(Me.LabelControl33)
        Me.GroupControl5.Controls.Add(Me.Purchasevalue)
        Me.GroupControl5.Controls.Add(Me.LabelControl30)
        Me.GroupControl5.Controls.Add(Me.PWastagesRate)
        Me.GroupControl5.Controls.Add(Me.LabelControl35)
        Me.GroupControl5.Controls.Add(Me.PPurity)
        Me.GroupControl5.Controls.Add(Me.PTouch)
        Me.GroupControl5.Location = New System.Drawing.Point(5, 379)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(466, 84)
        Me.GroupControl5.TabIndex = 38
        Me.GroupControl5.Text = "Purchase Value"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Location = New System.Drawing.Point(44, 26)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl8.TabIndex = 34
        Me.LabelControl8.Text = "Purity"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl33.Location = New System.Drawing.Point(255, 22)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(35, 14)
        Me.LabelControl33.TabIndex = 30
        Me.LabelControl33.Text = "Touch"
        '
        'Purchasevalue
        '
        Me.Purchasevalue.Location = New System.Drawing.Point(303, 50)
        Me.Purchasevalue.Name = "Purchasevalue"
        Me.Purchasevalue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purchasevalue.Properties.Appearance.Options.UseFont = True
        Me.Purchasevalue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Purchasevalue.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purchasevalue.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Purchasevalue.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Purchasevalue.Properties.AppearanceFocused.Options.UseFont = True
        Me.Purchasevalue.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Purchasevalue.Size = New System.Drawing.Size(146, 20)
        Me.Purchasevalue.TabIndex = 15
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl30.Location = New System.Drawing.Point(242, 50)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(49, 14)
        Me.LabelControl30.TabIndex = 52
        Me.LabelControl30.Text = "Purchase"
        '
        'PWastagesRate
        '
        Me.PWastagesRate.Location = New System.Drawing.Point(82, 49)
        Me.PWastagesRate.Name = "PWastagesRate"
        Me.PWastagesRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWastagesRate.Properties.Appearance.Options.UseFont = True
        Me.PWastagesRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PWastagesRate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWastagesRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PWastagesRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PWastagesRate.Properties.AppearanceFocused.Options.UseFont = True
        Me.PWastagesRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PWastagesRate.Size = New System.Drawing.Size(141, 20)
        Me.PWastagesRate.TabIndex = 1
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl35.Location = New System.Drawing.Point(6, 52)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl35.TabIndex = 26
        Me.LabelControl35.Text = "Wastages%"
        '
        'PPurity
        '
        Me.PPurity.Location = New System.Drawing.Point(82, 23)
        Me.PPurity.Name = "PPurity"
        Me.PPurity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPurity.Properties.Appearance.Options.UseFont = True
        Me.PPurity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PPurity.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPurity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PPurity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PPurity.Properties.AppearanceFocused.Options.UseFont = True
        Me.PPurity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PPurity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PPurity.Size = New System.Drawing.Size(141, 20)
        Me.PPurity.TabIndex = 4
        '
        'PTouch
        '
        Me.PTouch.Location = New System.Drawing.Point(302, 23)
        Me.PTouch.Name = "PTouch"
        Me.PTouch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTouch.Properties.Appearance.Options.UseFont = True
        Me.PTouch.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PTouch.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTouch.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PTouch.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PTouch.Properties.AppearanceFocused.Options.UseFont = True
        Me.PTouch.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PTouch.Size = New System.Drawing.Size(147, 20)
        Me.PTouch.TabIndex = 0
        '
        'BTNDelete
        '
        Me.BTNDelete.Image = CType(resources.GetObject("BTNDelete.Image"), System.Drawing.Image)
        Me.BTNDelete.Location = New System.Drawing.Point(5, 473)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(101, 32)
        Me.BTNDelete.TabIndex = 37
        Me.BTNDelete.Text = "Delete"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(629, 472)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(101, 32)
        Me.SimpleButton2.TabIndex = 36
        Me.SimpleButton2.Text = "Cancel"
        '
        'BTNSave
        '
        Me.BTNSave.Image = CType(resources.GetObject("BTNSave.Image"), System.Drawing.Image)
        Me.BTNSave.Location = New System.Drawing.Point(511, 473)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(101, 32)
        Me.BTNSave.TabIndex = 35
        Me.BTNSave.Text = "Save"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.TWeightrate)
        Me.GroupControl4.Controls.Add(Me.LabelControl32)
        Me.GroupControl4.Controls.Add(Me.VAType)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.OtherCharges)
        Me.GroupControl4.Controls.Add(Me.LabelControl26)
        Me.GroupControl4.Controls.Add(Me.LabelControl25)
        Me.GroupControl4.Controls.Add(Me.MakingCharge)
        Me.GroupControl4.Controls.Add(Me.LabelControl23)
        Me.GroupControl4.Controls.Add(Me.WastagesRate)
        Me.GroupControl4.Controls.Add(Me.LabelControl22)
        Me.GroupControl4.Controls.Add(Me.Purity)
        Me.GroupControl4.Controls.Add(Me.Touch)
        Me.GroupControl4.Location = New System.Drawing.Point(477, 246)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(253, 215)
        Me.GroupControl4.TabIndex = 11
        Me.GroupControl4.Text = "Lot Default Touch"
        '
        'TWeightrate
        '
        Me.TWeightrate.Location = New System.Drawing.Point(98, 176)
        Me.TWeightrate.Name = "TWeightrate"
        Me.TWeightrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWeightrate.Properties.Appearance.Options.UseFont = True
        Me.TWeightrate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TWeightrate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWeightrate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TWeightrate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TWeightrate.Properties.AppearanceFocused.Options.UseFont = True
        Me.TWeightrate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TWeightrate.Size = New System.Drawing.Size(144, 20)
        Me.TWeightrate.TabIndex = 57
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl32.Location = New System.Drawing.Point(8, 180)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl32.TabIndex = 58
        Me.LabelControl32.Text = "Wt Rate (Piece)"
        '
        'VAType
        '
        Me.VAType.EditValue = "ITEM"
        Me.VAType.Location = New System.Drawing.Point(98, 23)
        Me.VAType.Name = "VAType"
        Me.VAType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VAType.Properties.Appearance.Options.UseFont = True
        Me.VAType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VAType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VAType.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.VAType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.VAType.Properties.AppearanceFocused.Options.UseFont = True
        Me.VAType.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.VAType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.VAType.Properties.Items.AddRange(New Object() {"ITEM", "TABLE", "CATEGORY"})
        Me.VAType.Size = New System.Drawing.Size(144, 20)
        Me.VAType.TabIndex = 55
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(39, 23)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl3.TabIndex = 56
        Me.LabelControl3.Text = "VA Type"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Location = New System.Drawing.Point(57, 50)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl10.TabIndex = 34
        Me.LabelControl10.Text = "Purity"
        '
        'OtherCharges
        '
        Me.OtherCharges.Location = New System.Drawing.Point(98, 151)
        Me.OtherCharges.Name = "OtherCharges"
        Me.OtherCharges.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherCharges.Properties.Appearance.Options.UseFont = True
        Me.OtherCharges.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OtherCharges.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherCharges.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.OtherCharges.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.OtherCharges.Properties.AppearanceFocused.Options.UseFont = True
        Me.OtherCharges.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.OtherCharges.Size = New System.Drawing.Size(144, 20)
        Me.OtherCharges.TabIndex = 3
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl26.Location = New System.Drawing.Point(8, 154)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(79, 14)
        Me.LabelControl26.TabIndex = 32
        Me.LabelControl26.Text = "Other Charges"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Location = New System.Drawing.Point(52, 77)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(35, 14)
        Me.LabelControl25.TabIndex = 30
        Me.LabelControl25.Text = "Touch"
        '
        'MakingCharge
        '
        Me.MakingCharge.Location = New System.Drawing.Point(98, 126)
        Me.MakingCharge.Name = "MakingCharge"
        Me.MakingCharge.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakingCharge.Properties.Appearance.Options.UseFont = True
        Me.MakingCharge.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MakingCharge.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakingCharge.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.MakingCharge.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MakingCharge.Properties.AppearanceFocused.Options.UseFont = True
        Me.MakingCharge.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MakingCharge.Size = New System.Drawing.Size(144, 20)
        Me.MakingCharge.TabIndex = 2
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Location = New System.Drawing.Point(27, 127)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl23.TabIndex = 28
        Me.LabelControl23.Text = "Making/Gm"
        '
        'WastagesRate
        '
        Me.WastagesRate.Location = New System.Drawing.Point(98, 100)
        Me.WastagesRate.Name = "WastagesRate"
        Me.WastagesRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WastagesRate.Properties.Appearance.Options.UseFont = True
        Me.WastagesRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WastagesRate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WastagesRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.WastagesRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.WastagesRate.Properties.AppearanceFocused.Options.UseFont = True
        Me.WastagesRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.WastagesRate.Size = New System.Drawing.Size(144, 20)
        Me.WastagesRate.TabIndex = 1
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Location = New System.Drawing.Point(22, 101)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl22.TabIndex = 26
        Me.LabelControl22.Text = "Wastages%"
        '
        'Purity
        '
        Me.Purity.Location = New System.Drawing.Point(98, 48)
        Me.Purity.Name = "Purity"
        Me.Purity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purity.Properties.Appearance.Options.UseFont = True
        Me.Purity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Purity.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Purity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Purity.Properties.AppearanceFocused.Options.UseFont = True
        Me.Purity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Purity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Purity.Size = New System.Drawing.Size(144, 20)
        Me.Purity.TabIndex = 4
        '
        'Touch
        '
        Me.Touch.Location = New System.Drawing.Point(98, 74)
        Me.Touch.Name = "Touch"
        Me.Touch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Touch.Properties.Appearance.Options.UseFont = True
        Me.Touch.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Touch.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Touch.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Touch.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Touch.Properties.AppearanceFocused.Options.UseFont = True
        Me.Touch.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Touch.Size = New System.Drawing.Size(144, 20)
        Me.Touch.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.DdUnit)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.DdWT)
        Me.GroupControl3.Controls.Add(Me.LabelControl20)
        Me.GroupControl3.Controls.Add(Me.DdPcs)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Location = New System.Drawing.Point(477, 105)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(253, 98)
        Me.GroupControl3.TabIndex = 10
        Me.GroupControl3.Text = "Diamond"
        '
        'DdUnit
        '
        Me.DdUnit.EditValue = "CARAT"
        Me.DdUnit.Location = New System.Drawing.Point(98, 69)
        Me.DdUnit.Name = "DdUnit"
        Me.DdUnit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdUnit.Properties.Appearance.Options.UseFont = True
        Me.DdUnit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdUnit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdUnit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdUnit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdUnit.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdUnit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DdUnit.Properties.Items.AddRange(New Object() {"CARAT"})
        Me.DdUnit.Size = New System.Drawing.Size(144, 20)
        Me.DdUnit.TabIndex = 2
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl17.Location = New System.Drawing.Point(65, 74)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl17.TabIndex = 30
        Me.LabelControl17.Text = "Unit"
        '
        'DdWT
        '
        Me.DdWT.Location = New System.Drawing.Point(98, 45)
        Me.DdWT.Name = "DdWT"
        Me.DdWT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdWT.Properties.Appearance.Options.UseFont = True
        Me.DdWT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdWT.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdWT.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdWT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdWT.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdWT.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdWT.Size = New System.Drawing.Size(144, 20)
        Me.DdWT.TabIndex = 1
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Location = New System.Drawing.Point(47, 47)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl20.TabIndex = 26
        Me.LabelControl20.Text = "Weight"
        '
        'DdPcs
        '
        Me.DdPcs.Location = New System.Drawing.Point(98, 20)
        Me.DdPcs.Name = "DdPcs"
        Me.DdPcs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdPcs.Properties.Appearance.Options.UseFont = True
        Me.DdPcs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdPcs.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdPcs.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdPcs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdPcs.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdPcs.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdPcs.Size = New System.Drawing.Size(144, 20)
        Me.DdPcs.TabIndex = 0
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Location = New System.Drawing.Point(35, 22)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl21.TabIndex = 24
        Me.LabelControl21.Text = "No of Pcs"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.StUnit)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.StWt)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.StPcs)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Location = New System.Drawing.Point(477, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(253, 93)
        Me.GroupControl2.TabIndex = 9
        Me.GroupControl2.Text = "Stone"
        '
        'StUnit
        '
        Me.StUnit.EditValue = "CARAT"
        Me.StUnit.Location = New System.Drawing.Point(98, 65)
        Me.StUnit.Name = "StUnit"
        Me.StUnit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StUnit.Properties.Appearance.Options.UseFont = True
        Me.StUnit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StUnit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StUnit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StUnit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StUnit.Properties.AppearanceFocused.Options.UseFont = True
        Me.StUnit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StUnit.Properties.Items.AddRange(New Object() {"CARAT"})
        Me.StUnit.Size = New System.Drawing.Size(144, 20)
        Me.StUnit.TabIndex = 2
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Location = New System.Drawing.Point(65, 68)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl16.TabIndex = 30
        Me.LabelControl16.Text = "Unit"
        '
        'StWt
        '
        Me.StWt.Location = New System.Drawing.Point(98, 43)
        Me.StWt.Name = "StWt"
        Me.StWt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StWt.Properties.Appearance.Options.UseFont = True
        Me.StWt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StWt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StWt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StWt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StWt.Properties.AppearanceFocused.Options.UseFont = True
        Me.StWt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StWt.Size = New System.Drawing.Size(144, 20)
        Me.StWt.TabIndex = 1
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.Location = New System.Drawing.Point(47, 45)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl18.TabIndex = 26
        Me.LabelControl18.Text = "Weight"
        '
        'StPcs
        '
        Me.StPcs.Location = New System.Drawing.Point(98, 20)
        Me.StPcs.Name = "StPcs"
        Me.StPcs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StPcs.Properties.Appearance.Options.UseFont = True
        Me.StPcs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StPcs.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StPcs.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StPcs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StPcs.Properties.AppearanceFocused.Options.UseFont = True
        Me.StPcs.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StPcs.Size = New System.Drawing.Size(144, 20)
        Me.StPcs.TabIndex = 0
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Location = New System.Drawing.Point(35, 23)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl19.TabIndex = 24
        Me.LabelControl19.Text = "No of Pcs"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LPricetype)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TagPrint)
        Me.GroupControl1.Controls.Add(Me.LabelControl31)
        Me.GroupControl1.Controls.Add(Me.LabelControl28)
        Me.GroupControl1.Controls.Add(Me.Itemcategory)
        Me.GroupControl1.Controls.Add(Me.Itemtype)
        Me.GroupControl1.Controls.Add(Me.LabelControl29)
        Me.GroupControl1.Controls.Add(Me.LotNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl27)
        Me.GroupControl1.Controls.Add(Me.Location)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.GrsWeight)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.TagNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.Pcs)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.EntryType)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TDate)
        Me.GroupControl1.Controls.Add(Me.Designer)
        Me.GroupControl1.Controls.Add(Me.CostCenter)
        Me.GroupControl1.Controls.Add(Me.BillNo)
        Me.GroupControl1.Controls.Add(Me.Itemname)
        Me.GroupControl1.Controls.Add(Me.OrderNo)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(468, 367)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "General"
        '
        'LPricetype
        '
        Me.LPricetype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPricetype.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LPricetype.Location = New System.Drawing.Point(298, 38)
        Me.LPricetype.Name = "LPricetype"
        Me.LPricetype.Size = New System.Drawing.Size(28, 14)
        Me.LPricetype.TabIndex = 56
        Me.LPricetype.Text = "Type"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Location = New System.Drawing.Point(250, 39)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(32, 14)
        Me.LabelControl5.TabIndex = 55
        Me.LabelControl5.Text = "Type:"
        '
        'TagPrint
        '
        Me.TagPrint.EditValue = "REGULAR"
        Me.TagPrint.Location = New System.Drawing.Point(298, 340)
        Me.TagPrint.Name = "TagPrint"
        Me.TagPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagPrint.Properties.Appearance.Options.UseFont = True
        Me.TagPrint.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TagPrint.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagPrint.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TagPrint.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TagPrint.Properties.AppearanceFocused.Options.UseFont = True
        Me.TagPrint.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TagPrint.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TagPrint.Properties.Items.AddRange(New Object() {"REGULAR"})
        Me.TagPrint.Size = New System.Drawing.Size(146, 20)
        Me.TagPrint.TabIndex = 16
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Location = New System.Drawing.Point(241, 340)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl31.TabIndex = 54
        Me.LabelControl31.Text = "Tag Print"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl28.Location = New System.Drawing.Point(242, 207)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(49, 14)
        Me.LabelControl28.TabIndex = 50
        Me.LabelControl28.Text = "Category"
        '
        'Itemcategory
        '
        Me.Itemcategory.Location = New System.Drawing.Point(298, 207)
        Me.Itemcategory.Name = "Itemcategory"
        Me.Itemcategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemcategory.Properties.Appearance.Options.UseFont = True
        Me.Itemcategory.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Itemcategory.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemcategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemcategory.Properties.DisplayFormat.FormatString = "d"
        Me.Itemcategory.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemcategory.Properties.EditFormat.FormatString = "d"
        Me.Itemcategory.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemcategory.Size = New System.Drawing.Size(146, 20)
        Me.Itemcategory.TabIndex = 9
        '
        'Itemtype
        '
        Me.Itemtype.EditValue = ""
        Me.Itemtype.Location = New System.Drawing.Point(78, 207)
        Me.Itemtype.Name = "Itemtype"
        Me.Itemtype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemtype.Properties.Appearance.Options.UseFont = True
        Me.Itemtype.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Itemtype.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemtype.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Itemtype.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Itemtype.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemtype.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Itemtype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemtype.Properties.Items.AddRange(New Object() {"GOLD", "SILVER", "OTHERS"})
        Me.Itemtype.Size = New System.Drawing.Size(146, 20)
        Me.Itemtype.TabIndex = 8
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Location = New System.Drawing.Point(39, 207)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(32, 14)
        Me.LabelControl29.TabIndex = 36
        Me.LabelControl29.Text = "Type:"
        '
        'LotNo
        '
        Me.LotNo.Location = New System.Drawing.Point(298, 80)
        Me.LotNo.Name = "LotNo"
        Me.LotNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LotNo.Properties.Appearance.Options.UseFont = True
        Me.LotNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LotNo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LotNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.LotNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LotNo.Properties.AppearanceFocused.Options.UseFont = True
        Me.LotNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LotNo.Properties.ReadOnly = True
        Me.LotNo.Size = New System.Drawing.Size(146, 20)
        Me.LotNo.TabIndex = 2
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl27.Location = New System.Drawing.Point(250, 80)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(41, 14)
        Me.LabelControl27.TabIndex = 32
        Me.LabelControl27.Text = "Lot No."
        '
        'Location
        '
        Me.Location.EditValue = "REGULAR"
        Me.Location.Location = New System.Drawing.Point(77, 338)
        Me.Location.Name = "Location"
        Me.Location.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location.Properties.Appearance.Options.UseFont = True
        Me.Location.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Location.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Location.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Location.Properties.AppearanceFocused.Options.UseFont = True
        Me.Location.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Location.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Location.Properties.Items.AddRange(New Object() {"REGULAR"})
        Me.Location.Size = New System.Drawing.Size(146, 20)
        Me.Location.TabIndex = 14
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Location = New System.Drawing.Point(24, 340)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl14.TabIndex = 30
        Me.LabelControl14.Text = "Counter"
        '
        'GrsWeight
        '
        Me.GrsWeight.Location = New System.Drawing.Point(78, 306)
        Me.GrsWeight.Name = "GrsWeight"
        Me.GrsWeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrsWeight.Properties.Appearance.Options.UseFont = True
        Me.GrsWeight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GrsWeight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrsWeight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.GrsWeight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GrsWeight.Properties.AppearanceFocused.Options.UseFont = True
        Me.GrsWeight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GrsWeight.Size = New System.Drawing.Size(366, 20)
        Me.GrsWeight.TabIndex = 13
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Location = New System.Drawing.Point(10, 306)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl15.TabIndex = 28
        Me.LabelControl15.Text = "Grs Weight"
        '
        'TagNo
        '
        Me.TagNo.Location = New System.Drawing.Point(298, 269)
        Me.TagNo.Name = "TagNo"
        Me.TagNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagNo.Properties.Appearance.Options.UseFont = True
        Me.TagNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TagNo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TagNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TagNo.Properties.AppearanceFocused.Options.UseFont = True
        Me.TagNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TagNo.Size = New System.Drawing.Size(146, 20)
        Me.TagNo.TabIndex = 12
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Location = New System.Drawing.Point(231, 270)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl13.TabIndex = 26
        Me.LabelControl13.Text = "No of Tags"
        '
        'Pcs
        '
        Me.Pcs.Location = New System.Drawing.Point(78, 269)
        Me.Pcs.Name = "Pcs"
        Me.Pcs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pcs.Properties.Appearance.Options.UseFont = True
        Me.Pcs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Pcs.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pcs.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Pcs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Pcs.Properties.AppearanceFocused.Options.UseFont = True
        Me.Pcs.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Pcs.Size = New System.Drawing.Size(146, 20)
        Me.Pcs.TabIndex = 11
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Location = New System.Drawing.Point(19, 270)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "No of Pcs"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Location = New System.Drawing.Point(6, 240)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "Item Name:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(6, 177)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl9.TabIndex = 18
        Me.LabelControl9.Text = "Cost Center"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Location = New System.Drawing.Point(237, 143)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Order No:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Location = New System.Drawing.Point(39, 142)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(32, 14)
        Me.LabelControl6.TabIndex = 8
        Me.LabelControl6.Text = "Bill No"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(10, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Entry Type"
        '
        'EntryType
        '
        Me.EntryType.EditValue = "REGULAR"
        Me.EntryType.Location = New System.Drawing.Point(78, 36)
        Me.EntryType.Name = "EntryType"
        Me.EntryType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryType.Properties.Appearance.Options.UseFont = True
        Me.EntryType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EntryType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryType.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.EntryType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EntryType.Properties.AppearanceFocused.Options.UseFont = True
        Me.EntryType.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.EntryType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EntryType.Properties.Items.AddRange(New Object() {"REGULAR", "MANUFACTURE", "PURCHASE", "ORDER", "REPAIR", "TRANSFER", "Un Tag", "WHOLESALE PURCHASE"})
        Me.EntryType.Size = New System.Drawing.Size(146, 20)
        Me.EntryType.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Location = New System.Drawing.Point(20, 113)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 14)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Designer:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(41, 81)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Date:"
        '
        'TDate
        '
        Me.TDate.EditValue = New Date(2022, 2, 4, 17, 32, 47, 906)
        Me.TDate.Location = New System.Drawing.Point(78, 77)
        Me.TDate.Name = "TDate"
        Me.TDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Properties.Appearance.Options.UseFont = True
        Me.TDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TDate.Size = New System.Drawing.Size(146, 20)
        Me.TDate.TabIndex = 1
        '
        'Designer
        '
        Me.Designer.EditValue = ""
        Me.Designer.Location = New System.Drawing.Point(78, 109)
        Me.Designer.Name = "Designer"
        Me.Designer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designer.Properties.Appearance.Options.UseFont = True
        Me.Designer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Designer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designer.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Designer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Designer.Properties.AppearanceFocused.Options.UseFont = True
        Me.Designer.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Designer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Designer.Size = New System.Drawing.Size(366, 20)
        Me.Designer.TabIndex = 3
        '
        'CostCenter
        '
        Me.CostCenter.EditValue = ""
        Me.CostCenter.Location = New System.Drawing.Point(78, 175)
        Me.CostCenter.Name = "CostCenter"
        Me.CostCenter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostCenter.Properties.Appearance.Options.UseFont = True
        Me.CostCenter.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CostCenter.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostCenter.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.CostCenter.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CostCenter.Properties.AppearanceFocused.Options.UseFont = True
        Me.CostCenter.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CostCenter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CostCenter.Size = New System.Drawing.Size(366, 20)
        Me.CostCenter.TabIndex = 7
        '
        'BillNo
        '
        Me.BillNo.Location = New System.Drawing.Point(78, 142)
        Me.BillNo.Name = "BillNo"
        Me.BillNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BillNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillNo.Properties.Appearance.Options.UseBackColor = True
        Me.BillNo.Properties.Appearance.Options.UseFont = True
        Me.BillNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BillNo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.BillNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.BillNo.Properties.AppearanceFocused.Options.UseFont = True
        Me.BillNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.BillNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.BillNo.Properties.ReadOnly = True
        Me.BillNo.Size = New System.Drawing.Size(146, 20)
        Me.BillNo.TabIndex = 4
        '
        'Itemname
        '
        Me.Itemname.EditValue = ""
        Me.Itemname.Location = New System.Drawing.Point(78, 237)
        Me.Itemname.Name = "Itemname"
        Me.Itemname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemname.Properties.Appearance.Options.UseFont = True
        Me.Itemname.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Itemname.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemname.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Itemname.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Itemname.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemname.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Itemname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemname.Size = New System.Drawing.Size(366, 20)
        Me.Itemname.TabIndex = 10
        '
        'OrderNo
        '
        Me.OrderNo.Location = New System.Drawing.Point(298, 142)
        Me.OrderNo.Name = "OrderNo"
        Me.OrderNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.OrderNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderNo.Properties.Appearance.Options.UseBackColor = True
        Me.OrderNo.Properties.Appearance.Options.UseFont = True
        Me.OrderNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OrderNo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.OrderNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.OrderNo.Properties.AppearanceFocused.Options.UseFont = True
        Me.OrderNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.OrderNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.OrderNo.Properties.ReadOnly = True
        Me.OrderNo.Size = New System.Drawing.Size(146, 20)
        Me.OrderNo.TabIndex = 6
        '
        'Netweight
        '
        Me.Netweight.Location = New System.Drawing.Point(575, 213)
        Me.Netweight.Name = "Netweight"
        Me.Netweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Netweight.Properties.Appearance.Options.UseFont = True
        Me.Netweight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Netweight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Netweight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Netweight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Netweight.Properties.AppearanceFocused.Options.UseFont = True
        Me.Netweight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Netweight.Properties.ReadOnly = True
        Me.Netweight.Size = New System.Drawing.Size(144, 20)
        Me.Netweight.TabIndex = 0
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Location = New System.Drawing.Point(500, 216)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(64, 14)
        Me.LabelControl24.TabIndex = 24
        Me.LabelControl24.Text = "Net Weight"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Panel2.Controls.Add(Me.Titletxt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(739, 42)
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
        Me.Titletxt.Size = New System.Drawing.Size(739, 42)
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Contact"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 83
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle14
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
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle15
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
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle16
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
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle17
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
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle18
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
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle19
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
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle20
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle2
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle3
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle4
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
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn13.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn13.Width = 154
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle6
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
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle8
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
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle21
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
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle9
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
        'frmLOTENTRY
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(759, 576)
        Me.Controls.Add(Me.cp)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLOTENTRY"
        Me.Padding = New System.Windows.Forms.Padding(10, 0, 10, 10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JEWELS"
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.CMS_EditExpenses.ResumeLayout(False)
        Me.cp.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.Purchasevalue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PWastagesRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PPurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTouch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.TWeightrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MakingCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WastagesRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Touch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.DdUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DdWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DdPcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.StUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StPcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TagPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Location.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrsWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Designer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostCenter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Netweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
