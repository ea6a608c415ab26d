<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvertBILL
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColumnDefinition1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition1 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.ODGV = New SelnoNix.MyDGVSearch()
        Me.OVNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OTerm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TOAmount = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Move_To_Estimate = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_MoveTo_Original = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.EDGV = New SelnoNix.MyDGVSearch()
        Me.EVNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ETerm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LAddOLDITems = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.TEAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ODGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.EDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl3)
        Me.LayoutControl1.Controls.Add(Me.PanelControl2)
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(838, 471)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ODGV)
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Location = New System.Drawing.Point(471, 12)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(355, 447)
        Me.PanelControl3.TabIndex = 0
        '
        'ODGV
        '
        Me.ODGV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.ODGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ODGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ODGV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ODGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ODGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ODGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ODGV.ColumnHeadersHeight = 30
        Me.ODGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ODGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OVNo, Me.OTerm, Me.OAccount, Me.OAmount})
        Me.ODGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ODGV.GridColor = System.Drawing.Color.SteelBlue
        Me.ODGV.Location = New System.Drawing.Point(2, 25)
        Me.ODGV.Name = "ODGV"
        Me.ODGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ODGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ODGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ODGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.ODGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ODGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODGV.RowTemplate.Height = 20
        Me.ODGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ODGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ODGV.Size = New System.Drawing.Size(351, 420)
        Me.ODGV.TabIndex = 56
        '
        'OVNo
        '
        Me.OVNo.FillWeight = 25.0!
        Me.OVNo.HeaderText = "VNo"
        Me.OVNo.Name = "OVNo"
        Me.OVNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OVNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OTerm
        '
        Me.OTerm.FillWeight = 10.0!
        Me.OTerm.HeaderText = "Term"
        Me.OTerm.Name = "OTerm"
        '
        'OAccount
        '
        Me.OAccount.FillWeight = 30.0!
        Me.OAccount.HeaderText = "Account"
        Me.OAccount.Name = "OAccount"
        '
        'OAmount
        '
        Me.OAmount.FillWeight = 20.0!
        Me.OAmount.HeaderText = "Amount"
        Me.OAmount.Name = "OAmount"
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelControl4.Appearance.Options.UseFont = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LabelControl1)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Controls.Add(Me.TOAmount)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(351, 23)
        Me.PanelControl4.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(81, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(111, 23)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "SALES"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Purple
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 23)
        Me.LabelControl2.TabIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl7.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl7.Location = New System.Drawing.Point(192, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(64, 23)
        Me.LabelControl7.TabIndex = 7
        Me.LabelControl7.Text = "Amount"
        '
        'TOAmount
        '
        Me.TOAmount.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TOAmount.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TOAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOAmount.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.TOAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TOAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.TOAmount.Dock = System.Windows.Forms.DockStyle.Right
        Me.TOAmount.Location = New System.Drawing.Point(256, 0)
        Me.TOAmount.Name = "TOAmount"
        Me.TOAmount.Size = New System.Drawing.Size(95, 23)
        Me.TOAmount.TabIndex = 6
        Me.TOAmount.Text = "0.00"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BTN_Move_To_Estimate)
        Me.PanelControl2.Controls.Add(Me.BTN_MoveTo_Original)
        Me.PanelControl2.Location = New System.Drawing.Point(371, 12)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(96, 447)
        Me.PanelControl2.TabIndex = 5
        '
        'BTN_Move_To_Estimate
        '
        Me.BTN_Move_To_Estimate.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_Move_To_Estimate.Location = New System.Drawing.Point(2, 61)
        Me.BTN_Move_To_Estimate.Name = "BTN_Move_To_Estimate"
        Me.BTN_Move_To_Estimate.Size = New System.Drawing.Size(92, 59)
        Me.BTN_Move_To_Estimate.TabIndex = 1
        Me.BTN_Move_To_Estimate.Text = "<<" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move To " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Estimate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<<"
        '
        'BTN_MoveTo_Original
        '
        Me.BTN_MoveTo_Original.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_MoveTo_Original.Location = New System.Drawing.Point(2, 2)
        Me.BTN_MoveTo_Original.Name = "BTN_MoveTo_Original"
        Me.BTN_MoveTo_Original.Size = New System.Drawing.Size(92, 59)
        Me.BTN_MoveTo_Original.TabIndex = 0
        Me.BTN_MoveTo_Original.Text = ">>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move To" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Original" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">>"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.EDGV)
        Me.PanelControl1.Controls.Add(Me.PanelControl16)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(355, 447)
        Me.PanelControl1.TabIndex = 4
        '
        'EDGV
        '
        Me.EDGV.AllowUserToAddRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightYellow
        Me.EDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.EDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.EDGV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.EDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Brown
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.EDGV.ColumnHeadersHeight = 30
        Me.EDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.EDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EVNo, Me.ETerm, Me.EAccount, Me.EAmount})
        Me.EDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EDGV.GridColor = System.Drawing.Color.SteelBlue
        Me.EDGV.Location = New System.Drawing.Point(2, 25)
        Me.EDGV.Name = "EDGV"
        Me.EDGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.EDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.EDGV.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.EDGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EDGV.RowTemplate.Height = 20
        Me.EDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EDGV.Size = New System.Drawing.Size(351, 420)
        Me.EDGV.TabIndex = 55
        '
        'EVNo
        '
        Me.EVNo.FillWeight = 25.0!
        Me.EVNo.HeaderText = "VNo"
        Me.EVNo.Name = "EVNo"
        Me.EVNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EVNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ETerm
        '
        Me.ETerm.FillWeight = 10.0!
        Me.ETerm.HeaderText = "Term"
        Me.ETerm.Name = "ETerm"
        '
        'EAccount
        '
        Me.EAccount.FillWeight = 30.0!
        Me.EAccount.HeaderText = "Account"
        Me.EAccount.Name = "EAccount"
        '
        'EAmount
        '
        Me.EAmount.FillWeight = 20.0!
        Me.EAmount.HeaderText = "Amount"
        Me.EAmount.Name = "EAmount"
        '
        'PanelControl16
        '
        Me.PanelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelControl16.Appearance.Options.UseFont = True
        Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl16.Controls.Add(Me.LabelControl3)
        Me.PanelControl16.Controls.Add(Me.LAddOLDITems)
        Me.PanelControl16.Controls.Add(Me.LabelControl23)
        Me.PanelControl16.Controls.Add(Me.TEAmount)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(351, 23)
        Me.PanelControl16.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(81, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(111, 23)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "ESTIMATION IN SALES"
        '
        'LAddOLDITems
        '
        Me.LAddOLDITems.Appearance.BackColor = System.Drawing.Color.Purple
        Me.LAddOLDITems.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LAddOLDITems.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddOLDITems.Appearance.ForeColor = System.Drawing.Color.White
        Me.LAddOLDITems.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LAddOLDITems.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LAddOLDITems.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAddOLDITems.Location = New System.Drawing.Point(0, 0)
        Me.LAddOLDITems.Name = "LAddOLDITems"
        Me.LAddOLDITems.Size = New System.Drawing.Size(81, 23)
        Me.LAddOLDITems.TabIndex = 11
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl23.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl23.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl23.Location = New System.Drawing.Point(192, 0)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(64, 23)
        Me.LabelControl23.TabIndex = 7
        Me.LabelControl23.Text = "Amount"
        '
        'TEAmount
        '
        Me.TEAmount.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TEAmount.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TEAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEAmount.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.TEAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TEAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.TEAmount.Dock = System.Windows.Forms.DockStyle.Right
        Me.TEAmount.Location = New System.Drawing.Point(256, 0)
        Me.TEAmount.Name = "TEAmount"
        Me.TEAmount.Size = New System.Drawing.Size(95, 23)
        Me.TEAmount.TabIndex = 6
        Me.TEAmount.Text = "0.00"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        ColumnDefinition1.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition1.Width = 50.0R
        ColumnDefinition2.SizeType = System.Windows.Forms.SizeType.Absolute
        ColumnDefinition2.Width = 100.0R
        ColumnDefinition3.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition3.Width = 50.0R
        Me.LayoutControlGroup1.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition1, ColumnDefinition2, ColumnDefinition3})
        RowDefinition1.Height = 100.0R
        RowDefinition1.SizeType = System.Windows.Forms.SizeType.Percent
        Me.LayoutControlGroup1.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition1})
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(838, 471)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PanelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(359, 451)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PanelControl2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(359, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem2.Size = New System.Drawing.Size(100, 451)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PanelControl3
        Me.LayoutControlItem3.Location = New System.Drawing.Point(459, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem3.Size = New System.Drawing.Size(359, 451)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'frmConvertBILL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(838, 471)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frmConvertBILL"
        Me.Text = "frmConvertBILL"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ODGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.EDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_Move_To_Estimate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_MoveTo_Original As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAddOLDITems As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TEAmount As DevExpress.XtraEditors.LabelControl
    Public WithEvents ODGV As SelnoNix.MyDGVSearch
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TOAmount As DevExpress.XtraEditors.LabelControl
    Public WithEvents EDGV As SelnoNix.MyDGVSearch
    Friend WithEvents OVNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OTerm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EVNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ETerm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EAmount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
