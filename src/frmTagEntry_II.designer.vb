Partial Class frmTagEntry_II
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTagEntry_II))
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle45 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle46 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle47 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle48 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle49 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle29 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle30 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle18 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle19 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle20 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle21 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle31 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.BTN_Show = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_EditExpenses = New System.Windows.Forms.ContextMenuStrip()
        Me.EditExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.cp = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GC = New DevExpress.XtraEditors.GroupControl()
        Me.GV = New SelnoNix.MyDataGridView()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.TImage = New System.Windows.Forms.PictureBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DdInfo = New DevExpress.XtraEditors.TextEdit()
        Me.Dio = New DevExpress.XtraEditors.LabelControl()
        Me.DdCost = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.DdUnit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.DdWt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.DdPcs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNSave = New DevExpress.XtraEditors.SimpleButton()
        Me.VAType = New DevExpress.XtraEditors.GroupControl()
        Me.PurchaseTouch = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.OVNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.PVNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.PurchaseRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.Tax = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.MinWa = New DevExpress.XtraEditors.TextEdit()
        Me.OtherCharges = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.MinMC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.MaxMc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.MaxWastagesRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.StInfo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.StCost = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.StUnit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.StWt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.StPcs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Pricetype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.Productname = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TTouch = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LType = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.Description = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.Salesvalue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Pieces = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SalesRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Size = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Location = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TagNo = New DevExpress.XtraEditors.TextEdit()
        Me.Style = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LTag = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.GrsWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.HUID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Purity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LessWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.NetWeight = New DevExpress.XtraEditors.TextEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LID = New DevExpress.XtraEditors.LabelControl()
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
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.DeleteButton = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.CMS_EditExpenses.SuspendLayout()
        Me.cp.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC.SuspendLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DdInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DdCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DdUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DdWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DdPcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VAType.SuspendLayout()
        CType(Me.PurchaseTouch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinWa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxMc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxWastagesRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.StInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StPcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Pricetype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Productname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Salesvalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pieces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Location.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Style.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrsWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HUID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LessWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cp.Size = New System.Drawing.Size(1133, 640)
        Me.cp.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GC)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.BTNDelete)
        Me.PanelControl3.Controls.Add(Me.BTNSave)
        Me.PanelControl3.Controls.Add(Me.VAType)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Controls.Add(Me.LessWeight)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.NetWeight)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 42)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1133, 598)
        Me.PanelControl3.TabIndex = 36
        '
        'GC
        '
        Me.GC.Controls.Add(Me.GV)
        Me.GC.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Add Stone", Nothing)})
        Me.GC.Location = New System.Drawing.Point(289, 289)
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(448, 197)
        Me.GC.TabIndex = 39
        '
        'GV
        '
        Me.GV.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GV.AllowUserToAddRows = False
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.LightYellow
        Me.GV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.GV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.GV.ColumnHeadersHeight = 33
        Me.GV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DeleteButton, Me.SType, Me.SWeight, Me.SSize, Me.SAmount, Me.SDescription})
        Me.GV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GV.GridColor = System.Drawing.Color.SteelBlue
        Me.GV.Location = New System.Drawing.Point(2, 26)
        Me.GV.Name = "GV"
        Me.GV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GV.RowHeadersVisible = False
        Me.GV.RowHeadersWidth = 50
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.GV.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GV.RowTemplate.Height = 20
        Me.GV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.GV.Size = New System.Drawing.Size(444, 169)
        Me.GV.TabIndex = 136
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.TImage)
        Me.GroupControl5.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Add", Nothing, "AddNewDataSource"), New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Remove", Nothing, "Close")})
        Me.GroupControl5.Location = New System.Drawing.Point(516, 6)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(221, 180)
        Me.GroupControl5.TabIndex = 38
        '
        'TImage
        '
        Me.TImage.InitialImage = Global.SelnoNix.My.Resources.Resources._new1
        Me.TImage.Location = New System.Drawing.Point(2, 46)
        Me.TImage.Name = "TImage"
        Me.TImage.Size = New System.Drawing.Size(215, 131)
        Me.TImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TImage.TabIndex = 21
        Me.TImage.TabStop = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.DdInfo)
        Me.GroupControl3.Controls.Add(Me.Dio)
        Me.GroupControl3.Controls.Add(Me.DdCost)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.DdUnit)
        Me.GroupControl3.Controls.Add(Me.LabelControl20)
        Me.GroupControl3.Controls.Add(Me.DdWt)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Controls.Add(Me.DdPcs)
        Me.GroupControl3.Controls.Add(Me.LabelControl25)
        Me.GroupControl3.Location = New System.Drawing.Point(776, 63)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(221, 197)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Diamond"
        '
        'DdInfo
        '
        Me.DdInfo.Location = New System.Drawing.Point(74, 27)
        Me.DdInfo.Name = "DdInfo"
        Me.DdInfo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdInfo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdInfo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdInfo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdInfo.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdInfo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdInfo.Size = New System.Drawing.Size(130, 20)
        Me.DdInfo.TabIndex = 0
        '
        'Dio
        '
        Me.Dio.Location = New System.Drawing.Point(9, 34)
        Me.Dio.Name = "Dio"
        Me.Dio.Size = New System.Drawing.Size(64, 13)
        Me.Dio.TabIndex = 34
        Me.Dio.Text = "Diamond Info"
        '
        'DdCost
        '
        Me.DdCost.Location = New System.Drawing.Point(74, 121)
        Me.DdCost.Name = "DdCost"
        Me.DdCost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdCost.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdCost.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdCost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdCost.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdCost.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdCost.Size = New System.Drawing.Size(130, 20)
        Me.DdCost.TabIndex = 3
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(9, 128)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl17.TabIndex = 32
        Me.LabelControl17.Text = "St Cost"
        '
        'DdUnit
        '
        Me.DdUnit.EditValue = "CARAT"
        Me.DdUnit.Location = New System.Drawing.Point(74, 152)
        Me.DdUnit.Name = "DdUnit"
        Me.DdUnit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdUnit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdUnit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdUnit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdUnit.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdUnit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DdUnit.Properties.Items.AddRange(New Object() {"CARAT"})
        Me.DdUnit.Size = New System.Drawing.Size(130, 20)
        Me.DdUnit.TabIndex = 4
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(9, 159)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl20.TabIndex = 30
        Me.LabelControl20.Text = "Unit"
        '
        'DdWt
        '
        Me.DdWt.Location = New System.Drawing.Point(74, 87)
        Me.DdWt.Name = "DdWt"
        Me.DdWt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdWt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdWt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdWt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdWt.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdWt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdWt.Size = New System.Drawing.Size(130, 20)
        Me.DdWt.TabIndex = 2
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(9, 94)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl21.TabIndex = 26
        Me.LabelControl21.Text = "Weight"
        '
        'DdPcs
        '
        Me.DdPcs.Location = New System.Drawing.Point(74, 57)
        Me.DdPcs.Name = "DdPcs"
        Me.DdPcs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DdPcs.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DdPcs.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.DdPcs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DdPcs.Properties.AppearanceFocused.Options.UseFont = True
        Me.DdPcs.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.DdPcs.Size = New System.Drawing.Size(130, 20)
        Me.DdPcs.TabIndex = 1
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(9, 64)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl25.TabIndex = 24
        Me.LabelControl25.Text = "No of Pcs"
        '
        'BTNDelete
        '
        Me.BTNDelete.Image = CType(resources.GetObject("BTNDelete.Image"), System.Drawing.Image)
        Me.BTNDelete.Location = New System.Drawing.Point(634, 248)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(101, 32)
        Me.BTNDelete.TabIndex = 36
        Me.BTNDelete.Text = "(D)elete"
        '
        'BTNSave
        '
        Me.BTNSave.Image = CType(resources.GetObject("BTNSave.Image"), System.Drawing.Image)
        Me.BTNSave.Location = New System.Drawing.Point(520, 249)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(101, 32)
        Me.BTNSave.TabIndex = 35
        Me.BTNSave.Text = "(S)ave"
        '
        'VAType
        '
        Me.VAType.Controls.Add(Me.PurchaseTouch)
        Me.VAType.Controls.Add(Me.LabelControl27)
        Me.VAType.Controls.Add(Me.OVNo)
        Me.VAType.Controls.Add(Me.LabelControl36)
        Me.VAType.Controls.Add(Me.PVNo)
        Me.VAType.Controls.Add(Me.LabelControl34)
        Me.VAType.Controls.Add(Me.PurchaseRate)
        Me.VAType.Controls.Add(Me.LabelControl30)
        Me.VAType.Controls.Add(Me.Tax)
        Me.VAType.Controls.Add(Me.LabelControl13)
        Me.VAType.Controls.Add(Me.MinWa)
        Me.VAType.Controls.Add(Me.OtherCharges)
        Me.VAType.Controls.Add(Me.LabelControl8)
        Me.VAType.Controls.Add(Me.LabelControl26)
        Me.VAType.Controls.Add(Me.MinMC)
        Me.VAType.Controls.Add(Me.LabelControl23)
        Me.VAType.Controls.Add(Me.MaxMc)
        Me.VAType.Controls.Add(Me.LabelControl24)
        Me.VAType.Controls.Add(Me.MaxWastagesRate)
        Me.VAType.Controls.Add(Me.LabelControl22)
        Me.VAType.Location = New System.Drawing.Point(287, 6)
        Me.VAType.Name = "VAType"
        Me.VAType.Size = New System.Drawing.Size(223, 278)
        Me.VAType.TabIndex = 1
        Me.VAType.Text = "Other Charges"
        '
        'PurchaseTouch
        '
        Me.PurchaseTouch.Location = New System.Drawing.Point(82, 207)
        Me.PurchaseTouch.Name = "PurchaseTouch"
        Me.PurchaseTouch.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PurchaseTouch.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseTouch.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PurchaseTouch.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PurchaseTouch.Properties.AppearanceFocused.Options.UseFont = True
        Me.PurchaseTouch.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PurchaseTouch.Size = New System.Drawing.Size(130, 20)
        Me.PurchaseTouch.TabIndex = 58
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(4, 210)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl27.TabIndex = 59
        Me.LabelControl27.Text = "Purchase Touch"
        '
        'OVNo
        '
        Me.OVNo.Location = New System.Drawing.Point(82, 254)
        Me.OVNo.Name = "OVNo"
        Me.OVNo.Size = New System.Drawing.Size(28, 13)
        Me.OVNo.TabIndex = 57
        Me.OVNo.Text = "Bill No"
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(30, 254)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl36.TabIndex = 56
        Me.LabelControl36.Text = "Order Bill:"
        '
        'PVNo
        '
        Me.PVNo.Location = New System.Drawing.Point(82, 234)
        Me.PVNo.Name = "PVNo"
        Me.PVNo.Size = New System.Drawing.Size(28, 13)
        Me.PVNo.TabIndex = 55
        Me.PVNo.Text = "Bill No"
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(14, 233)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl34.TabIndex = 54
        Me.LabelControl34.Text = "Purchase Bill:"
        '
        'PurchaseRate
        '
        Me.PurchaseRate.Location = New System.Drawing.Point(82, 182)
        Me.PurchaseRate.Name = "PurchaseRate"
        Me.PurchaseRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PurchaseRate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PurchaseRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PurchaseRate.Properties.AppearanceFocused.Options.UseFont = True
        Me.PurchaseRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PurchaseRate.Size = New System.Drawing.Size(130, 20)
        Me.PurchaseRate.TabIndex = 6
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(4, 185)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl30.TabIndex = 53
        Me.LabelControl30.Text = "Purchase Value"
        '
        'Tax
        '
        Me.Tax.EditValue = ""
        Me.Tax.Location = New System.Drawing.Point(82, 157)
        Me.Tax.Name = "Tax"
        Me.Tax.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tax.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tax.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Tax.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Tax.Properties.AppearanceFocused.Options.UseFont = True
        Me.Tax.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Tax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Tax.Size = New System.Drawing.Size(130, 20)
        Me.Tax.TabIndex = 5
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(4, 160)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl13.TabIndex = 50
        Me.LabelControl13.Text = "Tax"
        '
        'MinWa
        '
        Me.MinWa.Location = New System.Drawing.Point(82, 51)
        Me.MinWa.Name = "MinWa"
        Me.MinWa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MinWa.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinWa.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.MinWa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MinWa.Properties.AppearanceFocused.Options.UseFont = True
        Me.MinWa.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MinWa.Size = New System.Drawing.Size(130, 20)
        Me.MinWa.TabIndex = 1
        '
        'OtherCharges
        '
        Me.OtherCharges.Location = New System.Drawing.Point(82, 130)
        Me.OtherCharges.Name = "OtherCharges"
        Me.OtherCharges.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OtherCharges.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherCharges.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.OtherCharges.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.OtherCharges.Properties.AppearanceFocused.Options.UseFont = True
        Me.OtherCharges.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.OtherCharges.Size = New System.Drawing.Size(130, 20)
        Me.OtherCharges.TabIndex = 4
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(4, 52)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl8.TabIndex = 48
        Me.LabelControl8.Text = "Min Waste% "
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(4, 133)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl26.TabIndex = 32
        Me.LabelControl26.Text = "Other Charges"
        '
        'MinMC
        '
        Me.MinMC.Location = New System.Drawing.Point(82, 103)
        Me.MinMC.Name = "MinMC"
        Me.MinMC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MinMC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.MinMC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MinMC.Properties.AppearanceFocused.Options.UseFont = True
        Me.MinMC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MinMC.Size = New System.Drawing.Size(130, 20)
        Me.MinMC.TabIndex = 3
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(4, 104)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl23.TabIndex = 28
        Me.LabelControl23.Text = "Min MC"
        '
        'MaxMc
        '
        Me.MaxMc.Location = New System.Drawing.Point(82, 78)
        Me.MaxMc.Name = "MaxMc"
        Me.MaxMc.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaxMc.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxMc.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.MaxMc.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MaxMc.Properties.AppearanceFocused.Options.UseFont = True
        Me.MaxMc.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MaxMc.Size = New System.Drawing.Size(130, 20)
        Me.MaxMc.TabIndex = 2
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(4, 82)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl24.TabIndex = 24
        Me.LabelControl24.Text = "Max Mc"
        '
        'MaxWastagesRate
        '
        Me.MaxWastagesRate.Location = New System.Drawing.Point(82, 23)
        Me.MaxWastagesRate.Name = "MaxWastagesRate"
        Me.MaxWastagesRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaxWastagesRate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxWastagesRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.MaxWastagesRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MaxWastagesRate.Properties.AppearanceFocused.Options.UseFont = True
        Me.MaxWastagesRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MaxWastagesRate.Size = New System.Drawing.Size(130, 20)
        Me.MaxWastagesRate.TabIndex = 0
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(4, 24)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl22.TabIndex = 26
        Me.LabelControl22.Text = "Max Waste% "
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.StInfo)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.StCost)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.StUnit)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.StWt)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.StPcs)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Location = New System.Drawing.Point(774, 276)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(223, 195)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Stone"
        '
        'StInfo
        '
        Me.StInfo.Location = New System.Drawing.Point(80, 32)
        Me.StInfo.Name = "StInfo"
        Me.StInfo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StInfo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StInfo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StInfo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StInfo.Properties.AppearanceFocused.Options.UseFont = True
        Me.StInfo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StInfo.Size = New System.Drawing.Size(130, 20)
        Me.StInfo.TabIndex = 0
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(7, 39)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl11.TabIndex = 34
        Me.LabelControl11.Text = "Stone Info"
        '
        'StCost
        '
        Me.StCost.Location = New System.Drawing.Point(80, 129)
        Me.StCost.Name = "StCost"
        Me.StCost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StCost.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StCost.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StCost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StCost.Properties.AppearanceFocused.Options.UseFont = True
        Me.StCost.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StCost.Size = New System.Drawing.Size(130, 20)
        Me.StCost.TabIndex = 3
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(7, 136)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl10.TabIndex = 32
        Me.LabelControl10.Text = "St Cost"
        '
        'StUnit
        '
        Me.StUnit.EditValue = "CARAT"
        Me.StUnit.Location = New System.Drawing.Point(80, 160)
        Me.StUnit.Name = "StUnit"
        Me.StUnit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StUnit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StUnit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StUnit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StUnit.Properties.AppearanceFocused.Options.UseFont = True
        Me.StUnit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StUnit.Properties.Items.AddRange(New Object() {"CARAT"})
        Me.StUnit.Size = New System.Drawing.Size(130, 20)
        Me.StUnit.TabIndex = 4
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(7, 167)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl16.TabIndex = 30
        Me.LabelControl16.Text = "Unit"
        '
        'StWt
        '
        Me.StWt.Location = New System.Drawing.Point(80, 96)
        Me.StWt.Name = "StWt"
        Me.StWt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StWt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StWt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StWt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StWt.Properties.AppearanceFocused.Options.UseFont = True
        Me.StWt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StWt.Size = New System.Drawing.Size(130, 20)
        Me.StWt.TabIndex = 2
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(7, 103)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl18.TabIndex = 26
        Me.LabelControl18.Text = "Weight"
        '
        'StPcs
        '
        Me.StPcs.Location = New System.Drawing.Point(80, 65)
        Me.StPcs.Name = "StPcs"
        Me.StPcs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StPcs.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StPcs.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.StPcs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.StPcs.Properties.AppearanceFocused.Options.UseFont = True
        Me.StPcs.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.StPcs.Size = New System.Drawing.Size(130, 20)
        Me.StPcs.TabIndex = 1
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(7, 72)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl19.TabIndex = 24
        Me.LabelControl19.Text = "No of Pcs"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Pricetype)
        Me.GroupControl1.Controls.Add(Me.LabelControl33)
        Me.GroupControl1.Controls.Add(Me.LabelControl32)
        Me.GroupControl1.Controls.Add(Me.Productname)
        Me.GroupControl1.Controls.Add(Me.TTouch)
        Me.GroupControl1.Controls.Add(Me.LabelControl31)
        Me.GroupControl1.Controls.Add(Me.LType)
        Me.GroupControl1.Controls.Add(Me.LabelControl28)
        Me.GroupControl1.Controls.Add(Me.Description)
        Me.GroupControl1.Controls.Add(Me.LabelControl29)
        Me.GroupControl1.Controls.Add(Me.Salesvalue)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.Pieces)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.SalesRate)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.Size)
        Me.GroupControl1.Controls.Add(Me.Location)
        Me.GroupControl1.Controls.Add(Me.TagNo)
        Me.GroupControl1.Controls.Add(Me.Style)
        Me.GroupControl1.Controls.Add(Me.LTag)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.GrsWeight)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.HUID)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.Purity)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(280, 478)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "General"
        '
        'Pricetype
        '
        Me.Pricetype.EditValue = ""
        Me.Pricetype.Location = New System.Drawing.Point(78, 256)
        Me.Pricetype.Name = "Pricetype"
        Me.Pricetype.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Pricetype.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pricetype.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Pricetype.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Pricetype.Properties.AppearanceFocused.Options.UseFont = True
        Me.Pricetype.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Pricetype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Pricetype.Properties.ReadOnly = True
        Me.Pricetype.Size = New System.Drawing.Size(185, 20)
        Me.Pricetype.TabIndex = 8
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(10, 259)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl33.TabIndex = 60
        Me.LabelControl33.Text = "Price type"
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(8, 85)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl32.TabIndex = 58
        Me.LabelControl32.Text = "Item Name"
        '
        'Productname
        '
        Me.Productname.EditValue = ""
        Me.Productname.Location = New System.Drawing.Point(78, 82)
        Me.Productname.Name = "Productname"
        Me.Productname.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Productname.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Productname.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Productname.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Productname.Properties.AppearanceFocused.Options.UseFont = True
        Me.Productname.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Productname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Productname.Properties.Items.AddRange(New Object() {"916 BIS HM", "22 CT", "24 CT", "925", "70", "75", "Others"})
        Me.Productname.Size = New System.Drawing.Size(185, 20)
        Me.Productname.TabIndex = 2
        '
        'TTouch
        '
        Me.TTouch.Location = New System.Drawing.Point(78, 140)
        Me.TTouch.Name = "TTouch"
        Me.TTouch.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TTouch.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTouch.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TTouch.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TTouch.Properties.AppearanceFocused.Options.UseFont = True
        Me.TTouch.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TTouch.Size = New System.Drawing.Size(185, 20)
        Me.TTouch.TabIndex = 4
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(29, 289)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl31.TabIndex = 56
        Me.LabelControl31.Text = "Pieces"
        '
        'LType
        '
        Me.LType.Location = New System.Drawing.Point(78, 54)
        Me.LType.Name = "LType"
        Me.LType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LType.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.LType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LType.Properties.AppearanceFocused.Options.UseFont = True
        Me.LType.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LType.Properties.ReadOnly = True
        Me.LType.Size = New System.Drawing.Size(185, 20)
        Me.LType.TabIndex = 1
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(35, 57)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl28.TabIndex = 54
        Me.LabelControl28.Text = "Type"
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(78, 445)
        Me.Description.Name = "Description"
        Me.Description.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Description.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Description.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Description.Properties.AppearanceFocused.Options.UseFont = True
        Me.Description.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Description.Size = New System.Drawing.Size(185, 20)
        Me.Description.TabIndex = 14
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(14, 451)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl29.TabIndex = 52
        Me.LabelControl29.Text = "Narration"
        '
        'Salesvalue
        '
        Me.Salesvalue.Location = New System.Drawing.Point(78, 416)
        Me.Salesvalue.Name = "Salesvalue"
        Me.Salesvalue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Salesvalue.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salesvalue.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Salesvalue.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Salesvalue.Properties.AppearanceFocused.Options.UseFont = True
        Me.Salesvalue.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Salesvalue.Properties.ReadOnly = True
        Me.Salesvalue.Size = New System.Drawing.Size(185, 20)
        Me.Salesvalue.TabIndex = 13
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(5, 419)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl9.TabIndex = 50
        Me.LabelControl9.Text = "Sales Value"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(35, 203)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl7.TabIndex = 46
        Me.LabelControl7.Text = "Style"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(31, 114)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl5.TabIndex = 42
        Me.LabelControl5.Text = "Purity"
        '
        'Pieces
        '
        Me.Pieces.Location = New System.Drawing.Point(78, 286)
        Me.Pieces.Name = "Pieces"
        Me.Pieces.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Pieces.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pieces.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Pieces.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Pieces.Properties.AppearanceFocused.Options.UseFont = True
        Me.Pieces.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Pieces.Size = New System.Drawing.Size(185, 20)
        Me.Pieces.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(40, 172)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl6.TabIndex = 44
        Me.LabelControl6.Text = "Size"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(34, 318)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl4.TabIndex = 40
        Me.LabelControl4.Text = "HUID"
        '
        'SalesRate
        '
        Me.SalesRate.Location = New System.Drawing.Point(78, 383)
        Me.SalesRate.Name = "SalesRate"
        Me.SalesRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SalesRate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SalesRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SalesRate.Properties.AppearanceFocused.Options.UseFont = True
        Me.SalesRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SalesRate.Size = New System.Drawing.Size(185, 20)
        Me.SalesRate.TabIndex = 12
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(8, 386)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl3.TabIndex = 38
        Me.LabelControl3.Text = "Sales Rate"
        '
        'Size
        '
        Me.Size.EditValue = ""
        Me.Size.Location = New System.Drawing.Point(78, 169)
        Me.Size.Name = "Size"
        Me.Size.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Size.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Size.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Size.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Size.Properties.AppearanceFocused.Options.UseFont = True
        Me.Size.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Size.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Size.Size = New System.Drawing.Size(185, 20)
        Me.Size.TabIndex = 5
        '
        'Location
        '
        Me.Location.EditValue = ""
        Me.Location.Location = New System.Drawing.Point(78, 228)
        Me.Location.Name = "Location"
        Me.Location.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Location.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Location.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Location.Properties.AppearanceFocused.Options.UseFont = True
        Me.Location.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Location.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Location.Size = New System.Drawing.Size(185, 20)
        Me.Location.TabIndex = 7
        '
        'TagNo
        '
        Me.TagNo.Location = New System.Drawing.Point(78, 28)
        Me.TagNo.Name = "TagNo"
        Me.TagNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TagNo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TagNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TagNo.Properties.AppearanceFocused.Options.UseFont = True
        Me.TagNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TagNo.Properties.ReadOnly = True
        Me.TagNo.Size = New System.Drawing.Size(185, 20)
        Me.TagNo.TabIndex = 0
        '
        'Style
        '
        Me.Style.EditValue = ""
        Me.Style.Location = New System.Drawing.Point(78, 200)
        Me.Style.Name = "Style"
        Me.Style.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Style.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Style.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Style.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Style.Properties.AppearanceFocused.Options.UseFont = True
        Me.Style.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Style.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Style.Size = New System.Drawing.Size(185, 20)
        Me.Style.TabIndex = 6
        '
        'LTag
        '
        Me.LTag.Location = New System.Drawing.Point(25, 31)
        Me.LTag.Name = "LTag"
        Me.LTag.Size = New System.Drawing.Size(42, 13)
        Me.LTag.TabIndex = 32
        Me.LTag.Text = "(T)ag No"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(19, 231)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl14.TabIndex = 30
        Me.LabelControl14.Text = "Location"
        '
        'GrsWeight
        '
        Me.GrsWeight.Location = New System.Drawing.Point(78, 350)
        Me.GrsWeight.Name = "GrsWeight"
        Me.GrsWeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrsWeight.Properties.Appearance.Options.UseFont = True
        Me.GrsWeight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GrsWeight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrsWeight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.GrsWeight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GrsWeight.Properties.AppearanceFocused.Options.UseFont = True
        Me.GrsWeight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GrsWeight.Size = New System.Drawing.Size(185, 22)
        Me.GrsWeight.TabIndex = 11
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(6, 351)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl15.TabIndex = 28
        Me.LabelControl15.Text = "Grs Weight"
        '
        'HUID
        '
        Me.HUID.Location = New System.Drawing.Point(78, 318)
        Me.HUID.Name = "HUID"
        Me.HUID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HUID.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HUID.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.HUID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.HUID.Properties.AppearanceFocused.Options.UseFont = True
        Me.HUID.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.HUID.Size = New System.Drawing.Size(185, 20)
        Me.HUID.TabIndex = 10
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(30, 143)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "Touch"
        '
        'Purity
        '
        Me.Purity.EditValue = ""
        Me.Purity.Location = New System.Drawing.Point(78, 111)
        Me.Purity.Name = "Purity"
        Me.Purity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Purity.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Purity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Purity.Properties.AppearanceFocused.Options.UseFont = True
        Me.Purity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Purity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Purity.Properties.Items.AddRange(New Object() {"916 BIS HM", "22 CT", "24 CT", "925", "70", "75", "Others"})
        Me.Purity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Purity.Size = New System.Drawing.Size(185, 20)
        Me.Purity.TabIndex = 3
        '
        'LessWeight
        '
        Me.LessWeight.Location = New System.Drawing.Point(603, 192)
        Me.LessWeight.Name = "LessWeight"
        Me.LessWeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LessWeight.Properties.Appearance.Options.UseFont = True
        Me.LessWeight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessWeight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessWeight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.LessWeight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LessWeight.Properties.AppearanceFocused.Options.UseFont = True
        Me.LessWeight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LessWeight.Properties.ReadOnly = True
        Me.LessWeight.Size = New System.Drawing.Size(130, 22)
        Me.LessWeight.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(535, 193)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl1.TabIndex = 34
        Me.LabelControl1.Text = "Less Weight"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(535, 221)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl2.TabIndex = 36
        Me.LabelControl2.Text = "Net Weight"
        '
        'NetWeight
        '
        Me.NetWeight.Location = New System.Drawing.Point(603, 220)
        Me.NetWeight.Name = "NetWeight"
        Me.NetWeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NetWeight.Properties.Appearance.Options.UseFont = True
        Me.NetWeight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NetWeight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetWeight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.NetWeight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NetWeight.Properties.AppearanceFocused.Options.UseFont = True
        Me.NetWeight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.NetWeight.Properties.ReadOnly = True
        Me.NetWeight.Size = New System.Drawing.Size(130, 22)
        Me.NetWeight.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkMagenta
        Me.Panel2.Controls.Add(Me.SimpleButton1)
        Me.Panel2.Controls.Add(Me.LID)
        Me.Panel2.Controls.Add(Me.Titletxt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1133, 42)
        Me.Panel2.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(638, 13)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(105, 23)
        Me.SimpleButton1.TabIndex = 56
        Me.SimpleButton1.Text = "Add Stone Details"
        '
        'LID
        '
        Me.LID.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LID.Appearance.ForeColor = System.Drawing.Color.White
        Me.LID.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LID.Dock = System.Windows.Forms.DockStyle.Left
        Me.LID.Location = New System.Drawing.Point(0, 0)
        Me.LID.Name = "LID"
        Me.LID.Size = New System.Drawing.Size(57, 42)
        Me.LID.TabIndex = 55
        '
        'Titletxt
        '
        Me.Titletxt.Appearance.BackColor = System.Drawing.Color.DarkMagenta
        Me.Titletxt.Appearance.BackColor2 = System.Drawing.Color.Magenta
        Me.Titletxt.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titletxt.Appearance.ForeColor = System.Drawing.Color.White
        Me.Titletxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Titletxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.Titletxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Titletxt.Location = New System.Drawing.Point(0, 0)
        Me.Titletxt.Name = "Titletxt"
        Me.Titletxt.Size = New System.Drawing.Size(1133, 42)
        Me.Titletxt.TabIndex = 54
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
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
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn2.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Contact"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 83
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle46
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
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle47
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
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle48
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
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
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
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle49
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle6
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle3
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle7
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
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn13.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn13.Width = 154
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle19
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
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle20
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
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle31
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
        'DeleteButton
        '
        Me.DeleteButton.FillWeight = 10.0!
        Me.DeleteButton.HeaderText = "Delete"
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DeleteButton.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'SType
        '
        Me.SType.FillWeight = 20.0!
        Me.SType.HeaderText = "Type"
        Me.SType.Name = "SType"
        '
        'SWeight
        '
        Me.SWeight.FillWeight = 20.0!
        Me.SWeight.HeaderText = "Weight"
        Me.SWeight.Name = "SWeight"
        '
        'SSize
        '
        Me.SSize.FillWeight = 15.0!
        Me.SSize.HeaderText = "Size"
        Me.SSize.Name = "SSize"
        '
        'SAmount
        '
        Me.SAmount.FillWeight = 20.0!
        Me.SAmount.HeaderText = "Amount"
        Me.SAmount.Name = "SAmount"
        '
        'SDescription
        '
        Me.SDescription.FillWeight = 20.0!
        Me.SDescription.HeaderText = "SDesc"
        Me.SDescription.Name = "SDescription"
        '
        'frmTagEntry_II
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1153, 650)
        Me.Controls.Add(Me.cp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTagEntry_II"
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
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC.ResumeLayout(False)
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.DdInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DdCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DdUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DdWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DdPcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VAType.ResumeLayout(False)
        Me.VAType.PerformLayout()
        CType(Me.PurchaseTouch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinWa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxMc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxWastagesRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.StInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StPcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.Pricetype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Productname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Salesvalue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pieces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Size.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Location.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Style.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrsWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HUID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LessWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
