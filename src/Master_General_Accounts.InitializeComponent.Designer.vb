Partial Class Master_General_Accounts
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim C1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C5 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C7 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C9 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C11 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C13 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C15 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C17 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim R1 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim C2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim C4 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim R2 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim R3 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim R4 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.DGV = New MyDGVSearch()
        Me.Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.VNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Particular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Payments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LAddOLDITems = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.TSalestype = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSearch = New DevExpress.XtraEditors.LabelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNew = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Refresh = New DevExpress.XtraEditors.LabelControl()
        Me.BTNReprint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.FLG = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.TRemarks = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.TPayment = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.TReceipt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.PChequeno = New DevExpress.XtraEditors.PanelControl()
        Me.TChequeno = New DevExpress.XtraEditors.TextEdit()
        Me.label2 = New DevExpress.XtraEditors.LabelControl()
        Me.PRate = New DevExpress.XtraEditors.PanelControl()
        Me.TRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.PPurity = New DevExpress.XtraEditors.PanelControl()
        Me.TPurity = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PWeight = New DevExpress.XtraEditors.PanelControl()
        Me.TWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.PCheque = New DevExpress.XtraEditors.PanelControl()
        Me.TCheque = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PCard = New DevExpress.XtraEditors.PanelControl()
        Me.TCardType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.PUPI = New DevExpress.XtraEditors.PanelControl()
        Me.TUPI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.PBank = New DevExpress.XtraEditors.PanelControl()
        Me.TBankName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.TMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.P3 = New DevExpress.XtraEditors.PanelControl()
        Me.TAccountType = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.TBalance = New DevExpress.XtraEditors.LabelControl()
        Me.P2 = New DevExpress.XtraEditors.PanelControl()
        Me.TCity = New DevExpress.XtraEditors.LabelControl()
        Me.TPhoneNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.P1 = New DevExpress.XtraEditors.PanelControl()
        Me.TAddress1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.TAccount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.TDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TVNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.FLG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.TRemarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.TPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.TReceipt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PChequeno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PChequeno.SuspendLayout()
        CType(Me.TChequeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PRate.SuspendLayout()
        CType(Me.TRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PPurity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PPurity.SuspendLayout()
        CType(Me.TPurity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PWeight.SuspendLayout()
        CType(Me.TWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCheque.SuspendLayout()
        CType(Me.TCheque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCard.SuspendLayout()
        CType(Me.TCardType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUPI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PUPI.SuspendLayout()
        CType(Me.TUPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBank.SuspendLayout()
        CType(Me.TBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.TMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3.SuspendLayout()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P2.SuspendLayout()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl13)
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(50, 171, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1016, 681)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.PanelControl14)
        Me.PanelControl13.Location = New System.Drawing.Point(410, 12)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(594, 627)
        Me.PanelControl13.TabIndex = 5
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.PanelControl15)
        Me.PanelControl14.Controls.Add(Me.PanelControl16)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl14.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(590, 623)
        Me.PanelControl14.TabIndex = 6
        '
        'PanelControl15
        '
        Me.PanelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelControl15.Appearance.Options.UseFont = True
        Me.PanelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl15.Controls.Add(Me.DGV)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl15.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(586, 596)
        Me.PanelControl15.TabIndex = 1
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV.ColumnHeadersHeight = 30
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Edit, Me.VNo, Me.Mode, Me.Account, Me.Particular, Me.Receipt, Me.Payments})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(0, 0)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV.RowTemplate.Height = 20
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV.Size = New System.Drawing.Size(586, 596)
        Me.DGV.TabIndex = 54
        '
        'Edit
        '
        Me.Edit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Edit.HeaderText = "Edit"
        Me.Edit.Name = "Edit"
        Me.Edit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Edit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Edit.Width = 56
        '
        'VNo
        '
        Me.VNo.FillWeight = 15.0!
        Me.VNo.HeaderText = "VNo"
        Me.VNo.Name = "VNo"
        Me.VNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Mode
        '
        Me.Mode.FillWeight = 15.0!
        Me.Mode.HeaderText = "Mode"
        Me.Mode.Name = "Mode"
        '
        'Account
        '
        Me.Account.FillWeight = 15.0!
        Me.Account.HeaderText = "Account"
        Me.Account.Name = "Account"
        '
        'Particular
        '
        Me.Particular.FillWeight = 30.0!
        Me.Particular.HeaderText = "Particular"
        Me.Particular.Name = "Particular"
        '
        'Receipt
        '
        Me.Receipt.FillWeight = 15.0!
        Me.Receipt.HeaderText = "Receipt"
        Me.Receipt.Name = "Receipt"
        '
        'Payments
        '
        Me.Payments.FillWeight = 15.0!
        Me.Payments.HeaderText = "Payments"
        Me.Payments.Name = "Payments"
        '
        'PanelControl16
        '
        Me.PanelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelControl16.Appearance.Options.UseFont = True
        Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl16.Controls.Add(Me.LabelControl3)
        Me.PanelControl16.Controls.Add(Me.LAddOLDITems)
        Me.PanelControl16.Controls.Add(Me.LabelControl5)
        Me.PanelControl16.Controls.Add(Me.LabelControl22)
        Me.PanelControl16.Controls.Add(Me.LabelControl23)
        Me.PanelControl16.Controls.Add(Me.LabelControl24)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(586, 23)
        Me.PanelControl16.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(81, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(190, 23)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "TODAY TRANSACTION"
        '
        'LAddOLDITems
        '
        Me.LAddOLDITems.Appearance.BackColor = System.Drawing.Color.Purple
        Me.LAddOLDITems.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LAddOLDITems.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddOLDITems.Appearance.ForeColor = System.Drawing.Color.White
        Me.LAddOLDITems.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LAddOLDITems.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAddOLDITems.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAddOLDITems.Location = New System.Drawing.Point(0, 0)
        Me.LAddOLDITems.Name = "LAddOLDITems"
        Me.LAddOLDITems.Size = New System.Drawing.Size(81, 23)
        Me.LAddOLDITems.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl5.Location = New System.Drawing.Point(271, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(47, 23)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "Receipt"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl22.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl22.Location = New System.Drawing.Point(318, 0)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(109, 23)
        Me.LabelControl22.TabIndex = 8
        Me.LabelControl22.Text = "0.00"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl23.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl23.Location = New System.Drawing.Point(427, 0)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(64, 23)
        Me.LabelControl23.TabIndex = 7
        Me.LabelControl23.Text = "Payment"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl24.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl24.Location = New System.Drawing.Point(491, 0)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(95, 23)
        Me.LabelControl24.TabIndex = 6
        Me.LabelControl24.Text = "0.00"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LayoutControl3)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 643)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(992, 26)
        Me.PanelControl2.TabIndex = 0
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.TSalestype)
        Me.LayoutControl3.Controls.Add(Me.BTNSearch)
        Me.LayoutControl3.Controls.Add(Me.LStatus)
        Me.LayoutControl3.Controls.Add(Me.BTNNew)
        Me.LayoutControl3.Controls.Add(Me.BTNPrint)
        Me.LayoutControl3.Controls.Add(Me.BTN_Refresh)
        Me.LayoutControl3.Controls.Add(Me.BTNReprint)
        Me.LayoutControl3.Controls.Add(Me.BTNSave)
        Me.LayoutControl3.Controls.Add(Me.BTNDELETE)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.FLG
        Me.LayoutControl3.Size = New System.Drawing.Size(988, 22)
        Me.LayoutControl3.TabIndex = 11
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'TSalestype
        '
        Me.TSalestype.Appearance.BackColor = System.Drawing.Color.Green
        Me.TSalestype.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.TSalestype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSalestype.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.TSalestype.Appearance.ForeColor = System.Drawing.Color.White
        Me.TSalestype.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSalestype.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TSalestype.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TSalestype.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TSalestype.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.TSalestype.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.TSalestype.Location = New System.Drawing.Point(890, 2)
        Me.TSalestype.Name = "TSalestype"
        Me.TSalestype.Size = New System.Drawing.Size(96, 18)
        Me.TSalestype.StyleController = Me.LayoutControl3
        Me.TSalestype.TabIndex = 174
        Me.TSalestype.Tag = "m10*"
        Me.TSalestype.Text = "Accountsentry"
        '
        'BTNSearch
        '
        Me.BTNSearch.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNSearch.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.BTNSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSearch.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSearch.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSearch.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSearch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSearch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSearch.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSearch.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTNSearch.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSearch.Location = New System.Drawing.Point(790, 2)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(96, 18)
        Me.BTNSearch.StyleController = Me.LayoutControl3
        Me.BTNSearch.TabIndex = 173
        Me.BTNSearch.Tag = "m10*"
        Me.BTNSearch.Text = "Searc(H)"
        '
        'LStatus
        '
        Me.LStatus.Appearance.BackColor = System.Drawing.Color.Green
        Me.LStatus.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.White
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LStatus.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStatus.Location = New System.Drawing.Point(422, 2)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(364, 18)
        Me.LStatus.StyleController = Me.LayoutControl3
        Me.LStatus.TabIndex = 174
        Me.LStatus.Text = "Refresh"
        '
        'BTNNew
        '
        Me.BTNNew.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNNew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNew.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNNew.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNNew.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNNew.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNNew.AutoEllipsis = True
        Me.BTNNew.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNew.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNNew.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNNew.LineVisible = True
        Me.BTNNew.Location = New System.Drawing.Point(2, 2)
        Me.BTNNew.Name = "BTNNew"
        Me.BTNNew.Size = New System.Drawing.Size(66, 18)
        Me.BTNNew.StyleController = Me.LayoutControl3
        Me.BTNNew.TabIndex = 167
        Me.BTNNew.Text = "(N)ew  "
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
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNPrint.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNPrint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNPrint.LineVisible = True
        Me.BTNPrint.Location = New System.Drawing.Point(282, 2)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(66, 18)
        Me.BTNPrint.StyleController = Me.LayoutControl3
        Me.BTNPrint.TabIndex = 170
        Me.BTNPrint.Tag = "m3*"
        Me.BTNPrint.Text = "  (P)rint  "
        '
        'BTN_Refresh
        '
        Me.BTN_Refresh.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTN_Refresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Refresh.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTN_Refresh.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Refresh.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Refresh.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Refresh.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTN_Refresh.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Refresh.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTN_Refresh.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTN_Refresh.LineVisible = True
        Me.BTN_Refresh.Location = New System.Drawing.Point(352, 2)
        Me.BTN_Refresh.Name = "BTN_Refresh"
        Me.BTN_Refresh.Size = New System.Drawing.Size(66, 18)
        Me.BTN_Refresh.StyleController = Me.LayoutControl3
        Me.BTN_Refresh.TabIndex = 172
        Me.BTN_Refresh.Text = "Refresh"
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
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNReprint.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNReprint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNReprint.LineVisible = True
        Me.BTNReprint.Location = New System.Drawing.Point(212, 2)
        Me.BTNReprint.Name = "BTNReprint"
        Me.BTNReprint.Size = New System.Drawing.Size(66, 18)
        Me.BTNReprint.StyleController = Me.LayoutControl3
        Me.BTNReprint.TabIndex = 169
        Me.BTNReprint.Tag = "m3*"
        Me.BTNReprint.Text = "(R)ePrint"
        Me.BTNReprint.Visible = False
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
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNSave.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSave.LineVisible = True
        Me.BTNSave.Location = New System.Drawing.Point(72, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(66, 18)
        Me.BTNSave.StyleController = Me.LayoutControl3
        Me.BTNSave.TabIndex = 167
        Me.BTNSave.Tag = "m1*"
        Me.BTNSave.Text = "(S)ave    "
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNDELETE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDELETE.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNDELETE.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNDELETE.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDELETE.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNDELETE.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNDELETE.LineVisible = True
        Me.BTNDELETE.Location = New System.Drawing.Point(142, 2)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(66, 18)
        Me.BTNDELETE.StyleController = Me.LayoutControl3
        Me.BTNDELETE.TabIndex = 168
        Me.BTNDELETE.Tag = "m2*"
        Me.BTNDELETE.Text = "(D)elete"
        Me.BTNDELETE.Visible = False
        '
        'FLG
        '
        Me.FLG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.FLG.GroupBordersVisible = False
        Me.FLG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem4})
        Me.FLG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.FLG.Location = New System.Drawing.Point(0, 0)
        Me.FLG.Name = "FLG"
        C1.SizeType = System.Windows.Forms.SizeType.Absolute
        C1.Width = 70.0R
        C3.SizeType = System.Windows.Forms.SizeType.Absolute
        C3.Width = 70.0R
        C5.SizeType = System.Windows.Forms.SizeType.Absolute
        C5.Width = 70.0R
        C7.SizeType = System.Windows.Forms.SizeType.Absolute
        C7.Width = 70.0R
        C9.SizeType = System.Windows.Forms.SizeType.Absolute
        C9.Width = 70.0R
        C11.SizeType = System.Windows.Forms.SizeType.Absolute
        C11.Width = 70.0R
        C13.SizeType = System.Windows.Forms.SizeType.Percent
        C13.Width = 100.0R
        C15.SizeType = System.Windows.Forms.SizeType.Absolute
        C15.Width = 100.0R
        C17.SizeType = System.Windows.Forms.SizeType.Absolute
        C17.Width = 100.0R
        Me.FLG.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {C1, C3, C5, C7, C9, C11, C13, C15, C17})
        R1.Height = 100.0R
        R1.SizeType = System.Windows.Forms.SizeType.Percent
        Me.FLG.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {R1})
        Me.FLG.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.FLG.Size = New System.Drawing.Size(988, 22)
        Me.FLG.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.BTNNew
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(70, 22)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.BTNSave
        Me.LayoutControlItem10.Location = New System.Drawing.Point(70, 0)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem10.Size = New System.Drawing.Size(70, 22)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.BTNDELETE
        Me.LayoutControlItem11.Location = New System.Drawing.Point(140, 0)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem11.Size = New System.Drawing.Size(70, 22)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.BTNReprint
        Me.LayoutControlItem12.Location = New System.Drawing.Point(210, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem12.Size = New System.Drawing.Size(70, 22)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.BTNPrint
        Me.LayoutControlItem13.Location = New System.Drawing.Point(280, 0)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.OptionsTableLayoutItem.ColumnIndex = 4
        Me.LayoutControlItem13.Size = New System.Drawing.Size(70, 22)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.BTN_Refresh
        Me.LayoutControlItem14.Location = New System.Drawing.Point(350, 0)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.OptionsTableLayoutItem.ColumnIndex = 5
        Me.LayoutControlItem14.Size = New System.Drawing.Size(70, 22)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.LStatus
        Me.LayoutControlItem15.Location = New System.Drawing.Point(420, 0)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(17, 16)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.OptionsTableLayoutItem.ColumnIndex = 6
        Me.LayoutControlItem15.Size = New System.Drawing.Size(368, 22)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.BTNSearch
        Me.LayoutControlItem16.Location = New System.Drawing.Point(788, 0)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.OptionsTableLayoutItem.ColumnIndex = 7
        Me.LayoutControlItem16.Size = New System.Drawing.Size(100, 22)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.TSalestype
        Me.LayoutControlItem4.Location = New System.Drawing.Point(888, 0)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(16, 18)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.OptionsTableLayoutItem.ColumnIndex = 8
        Me.LayoutControlItem4.Size = New System.Drawing.Size(100, 22)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(394, 627)
        Me.PanelControl1.TabIndex = 4
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl2.AppearanceCaption.BackColor2 = System.Drawing.Color.Fuchsia
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl2.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GroupControl2.Controls.Add(Me.PanelControl12)
        Me.GroupControl2.Controls.Add(Me.PanelControl11)
        Me.GroupControl2.Controls.Add(Me.PanelControl10)
        Me.GroupControl2.Controls.Add(Me.PChequeno)
        Me.GroupControl2.Controls.Add(Me.PRate)
        Me.GroupControl2.Controls.Add(Me.PPurity)
        Me.GroupControl2.Controls.Add(Me.PWeight)
        Me.GroupControl2.Controls.Add(Me.PCheque)
        Me.GroupControl2.Controls.Add(Me.PCard)
        Me.GroupControl2.Controls.Add(Me.PUPI)
        Me.GroupControl2.Controls.Add(Me.PBank)
        Me.GroupControl2.Controls.Add(Me.PanelControl9)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 167)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(390, 458)
        Me.GroupControl2.TabIndex = 32
        Me.GroupControl2.Text = "Accounts information"
        '
        'PanelControl12
        '
        Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl12.Controls.Add(Me.TRemarks)
        Me.PanelControl12.Controls.Add(Me.LabelControl21)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 350)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(386, 30)
        Me.PanelControl12.TabIndex = 44
        '
        'TRemarks
        '
        Me.TRemarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRemarks.Location = New System.Drawing.Point(85, 0)
        Me.TRemarks.Name = "TRemarks"
        Me.TRemarks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRemarks.Properties.Appearance.Options.UseFont = True
        Me.TRemarks.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TRemarks.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRemarks.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TRemarks.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TRemarks.Properties.AppearanceFocused.Options.UseFont = True
        Me.TRemarks.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TRemarks.Size = New System.Drawing.Size(301, 26)
        Me.TRemarks.TabIndex = 0
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl21.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl21.TabIndex = 1
        Me.LabelControl21.Text = "Remarks"
        '
        'PanelControl11
        '
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl11.Controls.Add(Me.TPayment)
        Me.PanelControl11.Controls.Add(Me.LabelControl20)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(2, 320)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(386, 30)
        Me.PanelControl11.TabIndex = 43
        '
        'TPayment
        '
        Me.TPayment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TPayment.Location = New System.Drawing.Point(85, 0)
        Me.TPayment.Name = "TPayment"
        Me.TPayment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPayment.Properties.Appearance.Options.UseFont = True
        Me.TPayment.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TPayment.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPayment.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TPayment.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TPayment.Properties.AppearanceFocused.Options.UseFont = True
        Me.TPayment.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TPayment.Size = New System.Drawing.Size(301, 26)
        Me.TPayment.TabIndex = 0
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl20.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl20.TabIndex = 1
        Me.LabelControl20.Text = "Payment"
        '
        'PanelControl10
        '
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.TReceipt)
        Me.PanelControl10.Controls.Add(Me.LabelControl19)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 290)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(386, 30)
        Me.PanelControl10.TabIndex = 42
        '
        'TReceipt
        '
        Me.TReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TReceipt.Location = New System.Drawing.Point(85, 0)
        Me.TReceipt.Name = "TReceipt"
        Me.TReceipt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TReceipt.Properties.Appearance.Options.UseFont = True
        Me.TReceipt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TReceipt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TReceipt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TReceipt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TReceipt.Properties.AppearanceFocused.Options.UseFont = True
        Me.TReceipt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TReceipt.Size = New System.Drawing.Size(301, 26)
        Me.TReceipt.TabIndex = 0
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl19.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl19.TabIndex = 1
        Me.LabelControl19.Text = "Receipt"
        '
        'PChequeno
        '
        Me.PChequeno.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PChequeno.Controls.Add(Me.TChequeno)
        Me.PChequeno.Controls.Add(Me.label2)
        Me.PChequeno.Dock = System.Windows.Forms.DockStyle.Top
        Me.PChequeno.Location = New System.Drawing.Point(2, 260)
        Me.PChequeno.Name = "PChequeno"
        Me.PChequeno.Size = New System.Drawing.Size(386, 30)
        Me.PChequeno.TabIndex = 41
        '
        'TChequeno
        '
        Me.TChequeno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TChequeno.Location = New System.Drawing.Point(85, 0)
        Me.TChequeno.Name = "TChequeno"
        Me.TChequeno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChequeno.Properties.Appearance.Options.UseFont = True
        Me.TChequeno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TChequeno.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChequeno.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TChequeno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TChequeno.Properties.AppearanceFocused.Options.UseFont = True
        Me.TChequeno.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TChequeno.Size = New System.Drawing.Size(301, 26)
        Me.TChequeno.TabIndex = 0
        '
        'label2
        '
        Me.label2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.label2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.label2.Location = New System.Drawing.Point(0, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(85, 30)
        Me.label2.TabIndex = 1
        Me.label2.Text = "ChequeNo"
        '
        'PRate
        '
        Me.PRate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PRate.Controls.Add(Me.TRate)
        Me.PRate.Controls.Add(Me.LabelControl10)
        Me.PRate.Dock = System.Windows.Forms.DockStyle.Top
        Me.PRate.Location = New System.Drawing.Point(2, 230)
        Me.PRate.Name = "PRate"
        Me.PRate.Size = New System.Drawing.Size(386, 30)
        Me.PRate.TabIndex = 40
        '
        'TRate
        '
        Me.TRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRate.Location = New System.Drawing.Point(85, 0)
        Me.TRate.Name = "TRate"
        Me.TRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRate.Properties.Appearance.Options.UseFont = True
        Me.TRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TRate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TRate.Properties.AppearanceFocused.Options.UseFont = True
        Me.TRate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TRate.Size = New System.Drawing.Size(301, 26)
        Me.TRate.TabIndex = 0
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl10.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl10.TabIndex = 1
        Me.LabelControl10.Text = "Rate"
        '
        'PPurity
        '
        Me.PPurity.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PPurity.Controls.Add(Me.TPurity)
        Me.PPurity.Controls.Add(Me.LabelControl12)
        Me.PPurity.Dock = System.Windows.Forms.DockStyle.Top
        Me.PPurity.Location = New System.Drawing.Point(2, 200)
        Me.PPurity.Name = "PPurity"
        Me.PPurity.Size = New System.Drawing.Size(386, 30)
        Me.PPurity.TabIndex = 39
        '
        'TPurity
        '
        Me.TPurity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TPurity.Location = New System.Drawing.Point(85, 0)
        Me.TPurity.Name = "TPurity"
        Me.TPurity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPurity.Properties.Appearance.Options.UseFont = True
        Me.TPurity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TPurity.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPurity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TPurity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TPurity.Properties.AppearanceFocused.Options.UseFont = True
        Me.TPurity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TPurity.Size = New System.Drawing.Size(301, 26)
        Me.TPurity.TabIndex = 0
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl12.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "Purity"
        '
        'PWeight
        '
        Me.PWeight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PWeight.Controls.Add(Me.TWeight)
        Me.PWeight.Controls.Add(Me.LabelControl13)
        Me.PWeight.Dock = System.Windows.Forms.DockStyle.Top
        Me.PWeight.Location = New System.Drawing.Point(2, 170)
        Me.PWeight.Name = "PWeight"
        Me.PWeight.Size = New System.Drawing.Size(386, 30)
        Me.PWeight.TabIndex = 38
        '
        'TWeight
        '
        Me.TWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TWeight.Location = New System.Drawing.Point(85, 0)
        Me.TWeight.Name = "TWeight"
        Me.TWeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWeight.Properties.Appearance.Options.UseFont = True
        Me.TWeight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TWeight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWeight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TWeight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TWeight.Properties.AppearanceFocused.Options.UseFont = True
        Me.TWeight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TWeight.Size = New System.Drawing.Size(301, 26)
        Me.TWeight.TabIndex = 0
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Weight"
        '
        'PCheque
        '
        Me.PCheque.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCheque.Controls.Add(Me.TCheque)
        Me.PCheque.Controls.Add(Me.LabelControl14)
        Me.PCheque.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCheque.Location = New System.Drawing.Point(2, 140)
        Me.PCheque.Name = "PCheque"
        Me.PCheque.Size = New System.Drawing.Size(386, 30)
        Me.PCheque.TabIndex = 37
        '
        'TCheque
        '
        Me.TCheque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCheque.EditValue = Nothing
        Me.TCheque.Location = New System.Drawing.Point(85, 0)
        Me.TCheque.Name = "TCheque"
        Me.TCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCheque.Properties.Appearance.Options.UseFont = True
        Me.TCheque.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TCheque.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCheque.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCheque.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCheque.Properties.AppearanceFocused.Options.UseFont = True
        Me.TCheque.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TCheque.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TCheque.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.TCheque.Size = New System.Drawing.Size(301, 26)
        Me.TCheque.TabIndex = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl14.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "Cheque Date"
        '
        'PCard
        '
        Me.PCard.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PCard.Controls.Add(Me.TCardType)
        Me.PCard.Controls.Add(Me.LabelControl15)
        Me.PCard.Dock = System.Windows.Forms.DockStyle.Top
        Me.PCard.Location = New System.Drawing.Point(2, 110)
        Me.PCard.Name = "PCard"
        Me.PCard.Size = New System.Drawing.Size(386, 30)
        Me.PCard.TabIndex = 36
        '
        'TCardType
        '
        Me.TCardType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCardType.Location = New System.Drawing.Point(85, 0)
        Me.TCardType.Name = "TCardType"
        Me.TCardType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.TCardType.Size = New System.Drawing.Size(301, 26)
        Me.TCardType.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl15.TabIndex = 1
        Me.LabelControl15.Text = "Card Type"
        '
        'PUPI
        '
        Me.PUPI.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PUPI.Controls.Add(Me.TUPI)
        Me.PUPI.Controls.Add(Me.LabelControl16)
        Me.PUPI.Dock = System.Windows.Forms.DockStyle.Top
        Me.PUPI.Location = New System.Drawing.Point(2, 80)
        Me.PUPI.Name = "PUPI"
        Me.PUPI.Size = New System.Drawing.Size(386, 30)
        Me.PUPI.TabIndex = 35
        '
        'TUPI
        '
        Me.TUPI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TUPI.Location = New System.Drawing.Point(85, 0)
        Me.TUPI.Name = "TUPI"
        Me.TUPI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUPI.Properties.Appearance.Options.UseFont = True
        Me.TUPI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TUPI.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUPI.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TUPI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TUPI.Properties.AppearanceFocused.Options.UseFont = True
        Me.TUPI.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TUPI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TUPI.Properties.Items.AddRange(New Object() {"Google Pay", "Phone Pay", "Amazon Pay", "Whatsapp Pay", "Others"})
        Me.TUPI.Size = New System.Drawing.Size(301, 26)
        Me.TUPI.TabIndex = 0
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl16.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl16.TabIndex = 1
        Me.LabelControl16.Text = "UPI Service"
        '
        'PBank
        '
        Me.PBank.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PBank.Controls.Add(Me.TBankName)
        Me.PBank.Controls.Add(Me.LabelControl17)
        Me.PBank.Dock = System.Windows.Forms.DockStyle.Top
        Me.PBank.Location = New System.Drawing.Point(2, 50)
        Me.PBank.Name = "PBank"
        Me.PBank.Size = New System.Drawing.Size(386, 30)
        Me.PBank.TabIndex = 34
        '
        'TBankName
        '
        Me.TBankName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBankName.Location = New System.Drawing.Point(85, 0)
        Me.TBankName.Name = "TBankName"
        Me.TBankName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBankName.Properties.Appearance.Options.UseFont = True
        Me.TBankName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TBankName.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBankName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TBankName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TBankName.Properties.AppearanceFocused.Options.UseFont = True
        Me.TBankName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TBankName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TBankName.Properties.Items.AddRange(New Object() {"Cash", "Bank", "Card", "UPI", "Cheque", "Gold", "Silver"})
        Me.TBankName.Size = New System.Drawing.Size(301, 26)
        Me.TBankName.TabIndex = 0
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl17.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "Bank Name"
        '
        'PanelControl9
        '
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.TMode)
        Me.PanelControl9.Controls.Add(Me.LabelControl18)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(386, 30)
        Me.PanelControl9.TabIndex = 33
        '
        'TMode
        '
        Me.TMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TMode.Location = New System.Drawing.Point(85, 0)
        Me.TMode.Name = "TMode"
        Me.TMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMode.Properties.Appearance.Options.UseFont = True
        Me.TMode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TMode.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TMode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TMode.Properties.AppearanceFocused.Options.UseFont = True
        Me.TMode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TMode.Properties.Items.AddRange(New Object() {"Cash", "Bank", "Card", "UPI", "Cheque", "Gold Receipt", "Gold Payment", "Silver Receipt", "Silver Payment"})
        Me.TMode.Size = New System.Drawing.Size(301, 26)
        Me.TMode.TabIndex = 0
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl18.TabIndex = 1
        Me.LabelControl18.Text = "Mode of Pay"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl1.AppearanceCaption.BackColor2 = System.Drawing.Color.Fuchsia
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl1.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GroupControl1.AutoSize = True
        Me.GroupControl1.Controls.Add(Me.P3)
        Me.GroupControl1.Controls.Add(Me.P2)
        Me.GroupControl1.Controls.Add(Me.P1)
        Me.GroupControl1.Controls.Add(Me.PanelControl3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 32)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(390, 135)
        Me.GroupControl1.TabIndex = 18
        Me.GroupControl1.Text = "F5.Account Search"
        '
        'P3
        '
        Me.P3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.P3.Controls.Add(Me.TAccountType)
        Me.P3.Controls.Add(Me.LabelControl28)
        Me.P3.Controls.Add(Me.TBalance)
        Me.P3.Dock = System.Windows.Forms.DockStyle.Top
        Me.P3.Location = New System.Drawing.Point(2, 107)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(386, 26)
        Me.P3.TabIndex = 7
        '
        'TAccountType
        '
        Me.TAccountType.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAccountType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TAccountType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAccountType.Location = New System.Drawing.Point(0, 0)
        Me.TAccountType.Name = "TAccountType"
        Me.TAccountType.Size = New System.Drawing.Size(226, 26)
        Me.TAccountType.TabIndex = 65
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl28.Location = New System.Drawing.Point(226, 0)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(51, 26)
        Me.LabelControl28.TabIndex = 64
        Me.LabelControl28.Text = "Balance:"
        '
        'TBalance
        '
        Me.TBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TBalance.Dock = System.Windows.Forms.DockStyle.Right
        Me.TBalance.Location = New System.Drawing.Point(277, 0)
        Me.TBalance.Name = "TBalance"
        Me.TBalance.Size = New System.Drawing.Size(109, 26)
        Me.TBalance.TabIndex = 63
        Me.TBalance.Text = "0.00"
        '
        'P2
        '
        Me.P2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.P2.Controls.Add(Me.TCity)
        Me.P2.Controls.Add(Me.TPhoneNo)
        Me.P2.Controls.Add(Me.LabelControl7)
        Me.P2.Dock = System.Windows.Forms.DockStyle.Top
        Me.P2.Location = New System.Drawing.Point(2, 78)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(386, 29)
        Me.P2.TabIndex = 6
        '
        'TCity
        '
        Me.TCity.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TCity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCity.Location = New System.Drawing.Point(85, 0)
        Me.TCity.Name = "TCity"
        Me.TCity.Size = New System.Drawing.Size(195, 29)
        Me.TCity.TabIndex = 70
        '
        'TPhoneNo
        '
        Me.TPhoneNo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPhoneNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TPhoneNo.Dock = System.Windows.Forms.DockStyle.Right
        Me.TPhoneNo.Location = New System.Drawing.Point(280, 0)
        Me.TPhoneNo.Name = "TPhoneNo"
        Me.TPhoneNo.Size = New System.Drawing.Size(106, 29)
        Me.TPhoneNo.TabIndex = 66
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(85, 29)
        Me.LabelControl7.TabIndex = 7
        Me.LabelControl7.Text = "City"
        '
        'P1
        '
        Me.P1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.P1.Controls.Add(Me.TAddress1)
        Me.P1.Controls.Add(Me.LabelControl6)
        Me.P1.Dock = System.Windows.Forms.DockStyle.Top
        Me.P1.Location = New System.Drawing.Point(2, 49)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(386, 29)
        Me.P1.TabIndex = 5
        '
        'TAddress1
        '
        Me.TAddress1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAddress1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TAddress1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAddress1.Location = New System.Drawing.Point(85, 0)
        Me.TAddress1.Name = "TAddress1"
        Me.TAddress1.Size = New System.Drawing.Size(301, 29)
        Me.TAddress1.TabIndex = 56
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(85, 29)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "Address"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.TAccount)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(386, 29)
        Me.PanelControl3.TabIndex = 4
        '
        'TAccount
        '
        Me.TAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAccount.Location = New System.Drawing.Point(85, 0)
        Me.TAccount.Name = "TAccount"
        Me.TAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAccount.Properties.Appearance.Options.UseFont = True
        Me.TAccount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TAccount.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAccount.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TAccount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TAccount.Properties.AppearanceFocused.Options.UseFont = True
        Me.TAccount.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TAccount.Properties.ReadOnly = True
        Me.TAccount.Size = New System.Drawing.Size(301, 26)
        Me.TAccount.StyleController = Me.LayoutControl1
        Me.TAccount.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(85, 29)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Account"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.TDate)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.TVNo)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(390, 30)
        Me.PanelControl4.TabIndex = 1
        '
        'TDate
        '
        Me.TDate.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDate.Location = New System.Drawing.Point(257, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(133, 30)
        Me.TDate.TabIndex = 10
        Me.TDate.Text = "16/04/2021"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(196, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(61, 30)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "(F2) Date:"
        '
        'TVNo
        '
        Me.TVNo.Appearance.BackColor = System.Drawing.Color.Fuchsia
        Me.TVNo.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TVNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.TVNo.Location = New System.Drawing.Point(85, 0)
        Me.TVNo.Name = "TVNo"
        Me.TVNo.Size = New System.Drawing.Size(111, 30)
        Me.TVNo.TabIndex = 8
        Me.TVNo.Text = "VNo"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Fuchsia
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 30)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "VNo:"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        C2.SizeType = System.Windows.Forms.SizeType.Percent
        C2.Width = 40.0R
        C4.SizeType = System.Windows.Forms.SizeType.Percent
        C4.Width = 60.0R
        Me.LayoutControlGroup1.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {C2, C4})
        R2.Height = 50.0R
        R2.SizeType = System.Windows.Forms.SizeType.Percent
        R3.Height = 50.0R
        R3.SizeType = System.Windows.Forms.SizeType.Percent
        R4.Height = 30.0R
        R4.SizeType = System.Windows.Forms.SizeType.Absolute
        Me.LayoutControlGroup1.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {R2, R3, R4})
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1016, 681)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PanelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.OptionsTableLayoutItem.RowSpan = 2
        Me.LayoutControlItem1.Size = New System.Drawing.Size(398, 631)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 631)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.OptionsTableLayoutItem.ColumnSpan = 2
        Me.LayoutControlItem2.OptionsTableLayoutItem.RowIndex = 2
        Me.LayoutControlItem2.Size = New System.Drawing.Size(996, 30)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl13
        Me.LayoutControlItem3.Location = New System.Drawing.Point(398, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem3.OptionsTableLayoutItem.RowSpan = 2
        Me.LayoutControlItem3.Size = New System.Drawing.Size(598, 631)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'Master_General_Accounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 681)
        Me.Controls.Add(Me.LayoutControl1)
        Me.KeyPreview = True
        Me.Name = "Master_General_Accounts"
        Me.Text = "Master_General_Accounts"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.FLG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.TRemarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.TPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.TReceipt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PChequeno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PChequeno.ResumeLayout(False)
        CType(Me.TChequeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PRate.ResumeLayout(False)
        CType(Me.TRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PPurity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PPurity.ResumeLayout(False)
        CType(Me.TPurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PWeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PWeight.ResumeLayout(False)
        CType(Me.TWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCheque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCheque.ResumeLayout(False)
        CType(Me.TCheque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCard.ResumeLayout(False)
        CType(Me.TCardType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUPI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PUPI.ResumeLayout(False)
        CType(Me.TUPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBank.ResumeLayout(False)
        CType(Me.TBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.TMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3.ResumeLayout(False)
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P2.ResumeLayout(False)
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
