Partial Class frmSTOCKTally
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSTOCKTally))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Show = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_EditExpenses = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.cp = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.V_Qty = New DevExpress.XtraEditors.LabelControl()
        Me.V_Weight = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.A_Weight = New DevExpress.XtraEditors.LabelControl()
        Me.A_Qty = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.P_Qty = New DevExpress.XtraEditors.LabelControl()
        Me.P_Weight = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BTNResetALL = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNResetLocation = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNResetType = New DevExpress.XtraEditors.SimpleButton()
        Me.SubItem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Itemtype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTNProductLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Itemcategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Itemname = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Add = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SSection = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TCode = New DevExpress.XtraEditors.ButtonEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Titletxt = New DevExpress.XtraEditors.LabelControl()
        Me.Manual = New SelnoNix.MyDataGridView()
        Me.MProduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MStyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTagno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MHuid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPcs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Del = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Actual = New SelnoNix.MyDataGridView()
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
        Me.Product = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SStyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tagno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHuid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPcs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.CMS_EditExpenses.SuspendLayout()
        Me.cp.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SubItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Manual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Actual, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cp.Size = New System.Drawing.Size(1006, 643)
        Me.cp.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl6)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.BTNSave)
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 42)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1006, 601)
        Me.PanelControl3.TabIndex = 36
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LabelControl2)
        Me.GroupControl6.Controls.Add(Me.LabelControl6)
        Me.GroupControl6.Controls.Add(Me.V_Qty)
        Me.GroupControl6.Controls.Add(Me.V_Weight)
        Me.GroupControl6.Location = New System.Drawing.Point(651, 483)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(272, 49)
        Me.GroupControl6.TabIndex = 51
        Me.GroupControl6.Text = "Verified Stock"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(167, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl2.TabIndex = 43
        Me.LabelControl2.Text = "Weight:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl6.TabIndex = 41
        Me.LabelControl6.Text = "Pcs:"
        '
        'V_Qty
        '
        Me.V_Qty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Qty.Appearance.ForeColor = System.Drawing.Color.Black
        Me.V_Qty.Location = New System.Drawing.Point(36, 24)
        Me.V_Qty.Name = "V_Qty"
        Me.V_Qty.Size = New System.Drawing.Size(25, 14)
        Me.V_Qty.TabIndex = 46
        Me.V_Qty.Text = "0.00"
        '
        'V_Weight
        '
        Me.V_Weight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Weight.Appearance.ForeColor = System.Drawing.Color.Black
        Me.V_Weight.Location = New System.Drawing.Point(217, 24)
        Me.V_Weight.Name = "V_Weight"
        Me.V_Weight.Size = New System.Drawing.Size(25, 14)
        Me.V_Weight.TabIndex = 48
        Me.V_Weight.Text = "0.00"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LabelControl4)
        Me.GroupControl5.Controls.Add(Me.LabelControl7)
        Me.GroupControl5.Controls.Add(Me.A_Weight)
        Me.GroupControl5.Controls.Add(Me.A_Qty)
        Me.GroupControl5.Location = New System.Drawing.Point(347, 481)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(272, 49)
        Me.GroupControl5.TabIndex = 50
        Me.GroupControl5.Text = "Actual Stock"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Location = New System.Drawing.Point(168, 24)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl4.TabIndex = 43
        Me.LabelControl4.Text = "Weight:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl7.TabIndex = 41
        Me.LabelControl7.Text = "Pcs:"
        '
        'A_Weight
        '
        Me.A_Weight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Weight.Appearance.ForeColor = System.Drawing.Color.Black
        Me.A_Weight.Location = New System.Drawing.Point(218, 23)
        Me.A_Weight.Name = "A_Weight"
        Me.A_Weight.Size = New System.Drawing.Size(25, 14)
        Me.A_Weight.TabIndex = 40
        Me.A_Weight.Text = "0.00"
        '
        'A_Qty
        '
        Me.A_Qty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Qty.Appearance.ForeColor = System.Drawing.Color.Black
        Me.A_Qty.Location = New System.Drawing.Point(47, 24)
        Me.A_Qty.Name = "A_Qty"
        Me.A_Qty.Size = New System.Drawing.Size(25, 14)
        Me.A_Qty.TabIndex = 38
        Me.A_Qty.Text = "0.00"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.P_Qty)
        Me.GroupControl4.Controls.Add(Me.P_Weight)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 480)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(319, 48)
        Me.GroupControl4.TabIndex = 49
        Me.GroupControl4.Text = "Pending to Verify"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Location = New System.Drawing.Point(179, 24)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl8.TabIndex = 43
        Me.LabelControl8.Text = "Weight:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl10.TabIndex = 41
        Me.LabelControl10.Text = "Pcs:"
        '
        'P_Qty
        '
        Me.P_Qty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_Qty.Appearance.ForeColor = System.Drawing.Color.Black
        Me.P_Qty.Location = New System.Drawing.Point(46, 24)
        Me.P_Qty.Name = "P_Qty"
        Me.P_Qty.Size = New System.Drawing.Size(25, 14)
        Me.P_Qty.TabIndex = 42
        Me.P_Qty.Text = "0.00"
        '
        'P_Weight
        '
        Me.P_Weight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_Weight.Appearance.ForeColor = System.Drawing.Color.Black
        Me.P_Weight.Location = New System.Drawing.Point(234, 24)
        Me.P_Weight.Name = "P_Weight"
        Me.P_Weight.Size = New System.Drawing.Size(25, 14)
        Me.P_Weight.TabIndex = 44
        Me.P_Weight.Text = "0.00"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(477, 538)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(101, 32)
        Me.SimpleButton2.TabIndex = 36
        Me.SimpleButton2.Text = "Cancel"
        '
        'BTNSave
        '
        Me.BTNSave.Image = CType(resources.GetObject("BTNSave.Image"), System.Drawing.Image)
        Me.BTNSave.Location = New System.Drawing.Point(370, 538)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(101, 32)
        Me.BTNSave.TabIndex = 35
        Me.BTNSave.Text = "Save"
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.Appearance.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.Manual)
        Me.GroupControl3.Location = New System.Drawing.Point(515, 92)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(486, 379)
        Me.GroupControl3.TabIndex = 10
        Me.GroupControl3.Text = "Verified Stock"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.Appearance.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.Actual)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 92)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(506, 379)
        Me.GroupControl2.TabIndex = 9
        Me.GroupControl2.Text = "Actual Stock"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BTNResetALL)
        Me.GroupControl1.Controls.Add(Me.BTNResetLocation)
        Me.GroupControl1.Controls.Add(Me.BTNResetType)
        Me.GroupControl1.Controls.Add(Me.SubItem)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.Itemtype)
        Me.GroupControl1.Controls.Add(Me.BTNProductLoad)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.Itemcategory)
        Me.GroupControl1.Controls.Add(Me.Itemname)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.BTN_Add)
        Me.GroupControl1.Controls.Add(Me.BTNLoad)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.SSection)
        Me.GroupControl1.Controls.Add(Me.SLocation)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.TCode)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(994, 86)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "General"
        '
        'BTNResetALL
        '
        Me.BTNResetALL.Location = New System.Drawing.Point(924, 20)
        Me.BTNResetALL.Name = "BTNResetALL"
        Me.BTNResetALL.Size = New System.Drawing.Size(69, 23)
        Me.BTNResetALL.TabIndex = 54
        Me.BTNResetALL.Text = "Reset ALL"
        '
        'BTNResetLocation
        '
        Me.BTNResetLocation.Location = New System.Drawing.Point(602, 25)
        Me.BTNResetLocation.Name = "BTNResetLocation"
        Me.BTNResetLocation.Size = New System.Drawing.Size(51, 23)
        Me.BTNResetLocation.TabIndex = 53
        Me.BTNResetLocation.Text = "Reset"
        '
        'BTNResetType
        '
        Me.BTNResetType.Location = New System.Drawing.Point(602, 61)
        Me.BTNResetType.Name = "BTNResetType"
        Me.BTNResetType.Size = New System.Drawing.Size(51, 23)
        Me.BTNResetType.TabIndex = 52
        Me.BTNResetType.Text = "Reset"
        '
        'SubItem
        '
        Me.SubItem.EditValue = ""
        Me.SubItem.Location = New System.Drawing.Point(363, 62)
        Me.SubItem.Name = "SubItem"
        Me.SubItem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubItem.Properties.Appearance.Options.UseFont = True
        Me.SubItem.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SubItem.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubItem.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SubItem.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SubItem.Properties.AppearanceFocused.Options.UseFont = True
        Me.SubItem.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SubItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SubItem.Size = New System.Drawing.Size(173, 20)
        Me.SubItem.TabIndex = 45
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Location = New System.Drawing.Point(363, 43)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(51, 14)
        Me.LabelControl13.TabIndex = 46
        Me.LabelControl13.Text = "Sub Item"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Location = New System.Drawing.Point(8, 43)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl12.TabIndex = 43
        Me.LabelControl12.Text = "Type"
        '
        'Itemtype
        '
        Me.Itemtype.EditValue = ""
        Me.Itemtype.Location = New System.Drawing.Point(8, 61)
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
        Me.Itemtype.Properties.Items.AddRange(New Object() {"Gold", "Silver"})
        Me.Itemtype.Size = New System.Drawing.Size(74, 20)
        Me.Itemtype.TabIndex = 44
        '
        'BTNProductLoad
        '
        Me.BTNProductLoad.Location = New System.Drawing.Point(542, 61)
        Me.BTNProductLoad.Name = "BTNProductLoad"
        Me.BTNProductLoad.Size = New System.Drawing.Size(54, 23)
        Me.BTNProductLoad.TabIndex = 42
        Me.BTNProductLoad.Text = "Load"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(88, 43)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(53, 14)
        Me.LabelControl9.TabIndex = 38
        Me.LabelControl9.Text = "Category:"
        '
        'Itemcategory
        '
        Me.Itemcategory.EditValue = ""
        Me.Itemcategory.Location = New System.Drawing.Point(88, 62)
        Me.Itemcategory.Name = "Itemcategory"
        Me.Itemcategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemcategory.Properties.Appearance.Options.UseFont = True
        Me.Itemcategory.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Itemcategory.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemcategory.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Itemcategory.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Itemcategory.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemcategory.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Itemcategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemcategory.Size = New System.Drawing.Size(135, 20)
        Me.Itemcategory.TabIndex = 39
        '
        'Itemname
        '
        Me.Itemname.EditValue = ""
        Me.Itemname.Location = New System.Drawing.Point(229, 62)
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
        Me.Itemname.Size = New System.Drawing.Size(128, 20)
        Me.Itemname.TabIndex = 40
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Location = New System.Drawing.Point(229, 43)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl11.TabIndex = 41
        Me.LabelControl11.Text = "Item:"
        '
        'BTN_Add
        '
        Me.BTN_Add.Location = New System.Drawing.Point(924, 62)
        Me.BTN_Add.Name = "BTN_Add"
        Me.BTN_Add.Size = New System.Drawing.Size(70, 23)
        Me.BTN_Add.TabIndex = 37
        Me.BTN_Add.Text = "Add"
        '
        'BTNLoad
        '
        Me.BTNLoad.Location = New System.Drawing.Point(545, 24)
        Me.BTNLoad.Name = "BTNLoad"
        Me.BTNLoad.Size = New System.Drawing.Size(51, 23)
        Me.BTNLoad.TabIndex = 36
        Me.BTNLoad.Text = "Load"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Location = New System.Drawing.Point(662, 65)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "Scan Code:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(10, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Section:"
        '
        'SSection
        '
        Me.SSection.EditValue = ""
        Me.SSection.Location = New System.Drawing.Point(61, 22)
        Me.SSection.Name = "SSection"
        Me.SSection.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSection.Properties.Appearance.Options.UseFont = True
        Me.SSection.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSection.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSection.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SSection.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SSection.Properties.AppearanceFocused.Options.UseFont = True
        Me.SSection.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SSection.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SSection.Properties.Items.AddRange(New Object() {"REGULAR", "PURCHASE", "ORDER", "REPAIR", "TRANSFER"})
        Me.SSection.Size = New System.Drawing.Size(162, 20)
        Me.SSection.TabIndex = 0
        '
        'SLocation
        '
        Me.SLocation.EditValue = ""
        Me.SLocation.Location = New System.Drawing.Point(285, 23)
        Me.SLocation.Name = "SLocation"
        Me.SLocation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLocation.Properties.Appearance.Options.UseFont = True
        Me.SLocation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SLocation.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLocation.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SLocation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SLocation.Properties.AppearanceFocused.Options.UseFont = True
        Me.SLocation.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SLocation.Properties.Items.AddRange(New Object() {"MANUFACTURE", "PURCHASE"})
        Me.SLocation.Size = New System.Drawing.Size(251, 20)
        Me.SLocation.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(229, 26)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Location:"
        '
        'TCode
        '
        Me.TCode.Location = New System.Drawing.Point(727, 64)
        Me.TCode.Name = "TCode"
        Me.TCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCode.Properties.Appearance.Options.UseFont = True
        Me.TCode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCode.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCode.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TCode.Size = New System.Drawing.Size(191, 20)
        Me.TCode.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Panel2.Controls.Add(Me.Titletxt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1006, 42)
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
        Me.Titletxt.Size = New System.Drawing.Size(1006, 42)
        Me.Titletxt.TabIndex = 54
        Me.Titletxt.Text = "STOCK TALLY"
        '
        'Manual
        '
        Me.Manual.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Manual.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.Manual.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Manual.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Manual.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Manual.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Manual.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Manual.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Manual.ColumnHeadersHeight = 33
        Me.Manual.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Manual.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MProduct, Me.MStyle, Me.MTagno, Me.MType, Me.MHuid, Me.MPcs, Me.MWeight, Me.Del})
        Me.Manual.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Manual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Manual.GridColor = System.Drawing.Color.SteelBlue
        Me.Manual.Location = New System.Drawing.Point(2, 20)
        Me.Manual.Name = "Manual"
        Me.Manual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Manual.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Manual.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Manual.RowHeadersWidth = 50
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manual.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Manual.RowTemplate.Height = 30
        Me.Manual.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Manual.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Manual.Size = New System.Drawing.Size(482, 357)
        Me.Manual.TabIndex = 184
        '
        'MProduct
        '
        Me.MProduct.FillWeight = 30.0!
        Me.MProduct.HeaderText = "Product"
        Me.MProduct.Name = "MProduct"
        '
        'MStyle
        '
        Me.MStyle.FillWeight = 15.0!
        Me.MStyle.HeaderText = "Style"
        Me.MStyle.Name = "MStyle"
        '
        'MTagno
        '
        Me.MTagno.FillWeight = 25.0!
        Me.MTagno.HeaderText = "Tagno"
        Me.MTagno.Name = "MTagno"
        '
        'MType
        '
        Me.MType.FillWeight = 15.0!
        Me.MType.HeaderText = "Type"
        Me.MType.Name = "MType"
        '
        'MHuid
        '
        Me.MHuid.FillWeight = 15.0!
        Me.MHuid.HeaderText = "Huid"
        Me.MHuid.Name = "MHuid"
        '
        'MPcs
        '
        Me.MPcs.FillWeight = 20.0!
        Me.MPcs.HeaderText = "Pcs"
        Me.MPcs.Name = "MPcs"
        '
        'MWeight
        '
        Me.MWeight.FillWeight = 20.0!
        Me.MWeight.HeaderText = "Weight"
        Me.MWeight.Name = "MWeight"
        '
        'Del
        '
        Me.Del.FillWeight = 10.0!
        Me.Del.HeaderText = "Del"
        Me.Del.Name = "Del"
        Me.Del.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Del.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Actual
        '
        Me.Actual.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Actual.AllowUserToAddRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightYellow
        Me.Actual.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Actual.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Actual.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Actual.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Actual.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Actual.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Actual.ColumnHeadersHeight = 33
        Me.Actual.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Actual.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Product, Me.SStyle, Me.Tagno, Me.SType, Me.SHuid, Me.SPcs, Me.SWeight})
        Me.Actual.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Actual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Actual.GridColor = System.Drawing.Color.SteelBlue
        Me.Actual.Location = New System.Drawing.Point(2, 20)
        Me.Actual.Name = "Actual"
        Me.Actual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Actual.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Actual.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Actual.RowHeadersWidth = 50
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Actual.RowTemplate.Height = 30
        Me.Actual.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Actual.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Actual.Size = New System.Drawing.Size(502, 357)
        Me.Actual.TabIndex = 183
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn2.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Contact"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 83
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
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
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle12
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
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle13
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
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle14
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
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle15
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
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle16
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
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle17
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
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle18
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
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle19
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
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle20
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
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn13.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.ToolTipText = "1"
        Me.DataGridViewTextBoxColumn13.Width = 154
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle22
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
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle23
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
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle24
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
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle25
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
        'Product
        '
        Me.Product.FillWeight = 30.0!
        Me.Product.HeaderText = "Product"
        Me.Product.Name = "Product"
        '
        'SStyle
        '
        Me.SStyle.FillWeight = 15.0!
        Me.SStyle.HeaderText = "Style"
        Me.SStyle.Name = "SStyle"
        '
        'Tagno
        '
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tagno.DefaultCellStyle = DataGridViewCellStyle26
        Me.Tagno.FillWeight = 25.0!
        Me.Tagno.HeaderText = "Tagno"
        Me.Tagno.Name = "Tagno"
        '
        'SType
        '
        Me.SType.FillWeight = 15.0!
        Me.SType.HeaderText = "Type"
        Me.SType.Name = "SType"
        '
        'SHuid
        '
        Me.SHuid.FillWeight = 15.0!
        Me.SHuid.HeaderText = "Huid"
        Me.SHuid.Name = "SHuid"
        '
        'SPcs
        '
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SPcs.DefaultCellStyle = DataGridViewCellStyle27
        Me.SPcs.FillWeight = 20.0!
        Me.SPcs.HeaderText = "Pcs"
        Me.SPcs.Name = "SPcs"
        '
        'SWeight
        '
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SWeight.DefaultCellStyle = DataGridViewCellStyle28
        Me.SWeight.FillWeight = 20.0!
        Me.SWeight.HeaderText = "Weight"
        Me.SWeight.Name = "SWeight"
        '
        'frmSTOCKTally
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1026, 653)
        Me.Controls.Add(Me.cp)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSTOCKTally"
        Me.Padding = New System.Windows.Forms.Padding(10, 0, 10, 10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JEWELS"
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.CMS_EditExpenses.ResumeLayout(False)
        Me.cp.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.SubItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Manual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Actual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
