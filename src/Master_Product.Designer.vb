<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Master_Product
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Master_Product))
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Grid_Save_Template = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.MPName = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Table = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_TYPE = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_Style = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_Size = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_Refresh = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_Searchproduct = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_Newproduct = New DevExpress.XtraEditors.SimpleButton()
        Me.MPGroup = New DevExpress.XtraEditors.SimpleButton()
        Me.MPID = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Tax = New DevExpress.XtraEditors.SimpleButton()
        Me.BPanel = New DevExpress.XtraEditors.PanelControl()
        Me.DGV = New SelnoNix.MyDataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Nosil = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Batch = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Product = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSNCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.BPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BPanel.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Grid_Save_Template})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(180, 26)
        '
        'Grid_Save_Template
        '
        Me.Grid_Save_Template.Name = "Grid_Save_Template"
        Me.Grid_Save_Template.Size = New System.Drawing.Size(179, 22)
        Me.Grid_Save_Template.Text = "Grid_Save_Template"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(108, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(208, 24)
        Me.ComboBox1.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Benefit Name"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(108, 3)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(208, 24)
        Me.ComboBox2.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 16)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Location"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.MPName)
        Me.PanelControl1.Controls.Add(Me.BTN_Table)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.BTN_TYPE)
        Me.PanelControl1.Controls.Add(Me.BTN_Style)
        Me.PanelControl1.Controls.Add(Me.BTN_Size)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.BTN_Refresh)
        Me.PanelControl1.Controls.Add(Me.BTN_Searchproduct)
        Me.PanelControl1.Controls.Add(Me.BTN_Newproduct)
        Me.PanelControl1.Controls.Add(Me.MPGroup)
        Me.PanelControl1.Controls.Add(Me.MPID)
        Me.PanelControl1.Controls.Add(Me.BTN_Tax)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1030, 34)
        Me.PanelControl1.TabIndex = 5
        '
        'MPName
        '
        Me.MPName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.MPName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MPName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.MPName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MPName.Location = New System.Drawing.Point(352, 0)
        Me.MPName.Name = "MPName"
        Me.MPName.Size = New System.Drawing.Size(129, 34)
        Me.MPName.TabIndex = 40
        Me.MPName.Text = "PRODUCT NAME"
        '
        'BTN_Table
        '
        Me.BTN_Table.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Table.Appearance.Options.UseFont = True
        Me.BTN_Table.Appearance.Options.UseTextOptions = True
        Me.BTN_Table.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Table.AutoSize = True
        Me.BTN_Table.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Table.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Table.Image = CType(resources.GetObject("BTN_Table.Image"), System.Drawing.Image)
        Me.BTN_Table.Location = New System.Drawing.Point(274, 0)
        Me.BTN_Table.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.BTN_Table.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_Table.Name = "BTN_Table"
        Me.BTN_Table.Size = New System.Drawing.Size(78, 38)
        Me.BTN_Table.TabIndex = 39
        Me.BTN_Table.Text = "VA/MC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SimpleButton2.AutoSize = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(195, 0)
        Me.SimpleButton2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.SimpleButton2.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(79, 38)
        Me.SimpleButton2.TabIndex = 38
        Me.SimpleButton2.Text = "Search" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Tag"
        '
        'BTN_TYPE
        '
        Me.BTN_TYPE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_TYPE.Appearance.Options.UseFont = True
        Me.BTN_TYPE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_TYPE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_TYPE.Image = CType(resources.GetObject("BTN_TYPE.Image"), System.Drawing.Image)
        Me.BTN_TYPE.Location = New System.Drawing.Point(481, 0)
        Me.BTN_TYPE.LookAndFeel.SkinMaskColor = System.Drawing.Color.Brown
        Me.BTN_TYPE.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_TYPE.Name = "BTN_TYPE"
        Me.BTN_TYPE.Size = New System.Drawing.Size(75, 34)
        Me.BTN_TYPE.TabIndex = 36
        Me.BTN_TYPE.Text = "Gold"
        '
        'BTN_Style
        '
        Me.BTN_Style.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Style.Appearance.Options.UseFont = True
        Me.BTN_Style.Appearance.Options.UseTextOptions = True
        Me.BTN_Style.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Style.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Style.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Style.Image = CType(resources.GetObject("BTN_Style.Image"), System.Drawing.Image)
        Me.BTN_Style.Location = New System.Drawing.Point(556, 0)
        Me.BTN_Style.LookAndFeel.SkinMaskColor = System.Drawing.Color.Brown
        Me.BTN_Style.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_Style.Name = "BTN_Style"
        Me.BTN_Style.Size = New System.Drawing.Size(71, 34)
        Me.BTN_Style.TabIndex = 34
        Me.BTN_Style.Text = "Style"
        '
        'BTN_Size
        '
        Me.BTN_Size.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Size.Appearance.Options.UseFont = True
        Me.BTN_Size.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Size.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Size.Image = CType(resources.GetObject("BTN_Size.Image"), System.Drawing.Image)
        Me.BTN_Size.Location = New System.Drawing.Point(627, 0)
        Me.BTN_Size.LookAndFeel.SkinMaskColor = System.Drawing.Color.Brown
        Me.BTN_Size.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_Size.Name = "BTN_Size"
        Me.BTN_Size.Size = New System.Drawing.Size(75, 34)
        Me.BTN_Size.TabIndex = 31
        Me.BTN_Size.Text = "Size"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.AutoSize = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(702, 0)
        Me.SimpleButton1.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.SimpleButton1.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(65, 38)
        Me.SimpleButton1.TabIndex = 29
        Me.SimpleButton1.Text = "Unit"
        '
        'BTN_Refresh
        '
        Me.BTN_Refresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Refresh.Appearance.Options.UseFont = True
        Me.BTN_Refresh.AutoSize = True
        Me.BTN_Refresh.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Refresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Refresh.Image = CType(resources.GetObject("BTN_Refresh.Image"), System.Drawing.Image)
        Me.BTN_Refresh.Location = New System.Drawing.Point(111, 0)
        Me.BTN_Refresh.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.BTN_Refresh.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_Refresh.Name = "BTN_Refresh"
        Me.BTN_Refresh.Size = New System.Drawing.Size(84, 38)
        Me.BTN_Refresh.TabIndex = 27
        Me.BTN_Refresh.Text = "Refresh"
        '
        'BTN_Searchproduct
        '
        Me.BTN_Searchproduct.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Searchproduct.Appearance.Options.UseFont = True
        Me.BTN_Searchproduct.Appearance.Options.UseTextOptions = True
        Me.BTN_Searchproduct.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Searchproduct.AutoSize = True
        Me.BTN_Searchproduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Searchproduct.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_Searchproduct.Image = CType(resources.GetObject("BTN_Searchproduct.Image"), System.Drawing.Image)
        Me.BTN_Searchproduct.Location = New System.Drawing.Point(28, 0)
        Me.BTN_Searchproduct.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.BTN_Searchproduct.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_Searchproduct.Name = "BTN_Searchproduct"
        Me.BTN_Searchproduct.Size = New System.Drawing.Size(83, 38)
        Me.BTN_Searchproduct.TabIndex = 20
        Me.BTN_Searchproduct.Text = "Search" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Product"
        '
        'BTN_Newproduct
        '
        Me.BTN_Newproduct.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Newproduct.Appearance.Options.UseFont = True
        Me.BTN_Newproduct.Appearance.Options.UseTextOptions = True
        Me.BTN_Newproduct.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Newproduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Newproduct.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Newproduct.Image = CType(resources.GetObject("BTN_Newproduct.Image"), System.Drawing.Image)
        Me.BTN_Newproduct.Location = New System.Drawing.Point(767, 0)
        Me.BTN_Newproduct.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.BTN_Newproduct.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_Newproduct.Name = "BTN_Newproduct"
        Me.BTN_Newproduct.Size = New System.Drawing.Size(83, 34)
        Me.BTN_Newproduct.TabIndex = 18
        Me.BTN_Newproduct.Text = "New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Product"
        '
        'MPGroup
        '
        Me.MPGroup.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPGroup.Appearance.Options.UseFont = True
        Me.MPGroup.Appearance.Options.UseTextOptions = True
        Me.MPGroup.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPGroup.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.MPGroup.Dock = System.Windows.Forms.DockStyle.Right
        Me.MPGroup.Image = CType(resources.GetObject("MPGroup.Image"), System.Drawing.Image)
        Me.MPGroup.Location = New System.Drawing.Point(850, 0)
        Me.MPGroup.LookAndFeel.SkinMaskColor = System.Drawing.Color.Brown
        Me.MPGroup.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.MPGroup.Name = "MPGroup"
        Me.MPGroup.Size = New System.Drawing.Size(114, 34)
        Me.MPGroup.TabIndex = 17
        Me.MPGroup.Text = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Group Product"
        '
        'MPID
        '
        Me.MPID.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPID.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.MPID.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPID.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MPID.Dock = System.Windows.Forms.DockStyle.Left
        Me.MPID.Location = New System.Drawing.Point(0, 0)
        Me.MPID.Name = "MPID"
        Me.MPID.Size = New System.Drawing.Size(28, 33)
        Me.MPID.TabIndex = 15
        Me.MPID.Text = "ID"
        '
        'BTN_Tax
        '
        Me.BTN_Tax.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Tax.Appearance.Options.UseFont = True
        Me.BTN_Tax.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.BTN_Tax.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Tax.Image = CType(resources.GetObject("BTN_Tax.Image"), System.Drawing.Image)
        Me.BTN_Tax.Location = New System.Drawing.Point(964, 0)
        Me.BTN_Tax.LookAndFeel.SkinMaskColor = System.Drawing.Color.Brown
        Me.BTN_Tax.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Orange
        Me.BTN_Tax.Name = "BTN_Tax"
        Me.BTN_Tax.Size = New System.Drawing.Size(66, 34)
        Me.BTN_Tax.TabIndex = 14
        Me.BTN_Tax.Text = "Tax"
        '
        'BPanel
        '
        Me.BPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BPanel.Controls.Add(Me.DGV)
        Me.BPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BPanel.Location = New System.Drawing.Point(0, 34)
        Me.BPanel.Name = "BPanel"
        Me.BPanel.Size = New System.Drawing.Size(1030, 714)
        Me.BPanel.TabIndex = 6
        '
        'DGV
        '
        Me.DGV.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.Cornsilk
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeight = 33
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Barcode, Me.Product, Me.HSNCode, Me.Tax, Me.Prefix, Me.Type, Me.Category, Me.Stock, Me.TotalStock, Me.Nosil, Me.Batch})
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
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV.RowTemplate.Height = 20
        Me.DGV.RowTemplate.ReadOnly = True
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(1030, 714)
        Me.DGV.TabIndex = 4
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.FillWeight = 30.89497!
        Me.DataGridViewButtonColumn1.HeaderText = "Product"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.FillWeight = 30.89497!
        Me.DataGridViewButtonColumn2.HeaderText = "Batch"
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Nosil
        '
        Me.Nosil.FillWeight = 10.0!
        Me.Nosil.HeaderText = "Product"
        Me.Nosil.Name = "Nosil"
        Me.Nosil.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Batch
        '
        Me.Batch.FillWeight = 10.0!
        Me.Batch.HeaderText = "Batch"
        Me.Batch.Name = "Batch"
        Me.Batch.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.FillWeight = 64.62899!
        Me.DataGridViewTextBoxColumn1.HeaderText = "UNIT"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.FillWeight = 17.59403!
        Me.DataGridViewTextBoxColumn2.HeaderText = "QTY"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn3.FillWeight = 30.89497!
        Me.DataGridViewTextBoxColumn3.HeaderText = "BASEUNIT"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn4.FillWeight = 21.08102!
        Me.DataGridViewTextBoxColumn4.HeaderText = "UNITQTY"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn5.FillWeight = 17.36022!
        Me.DataGridViewTextBoxColumn5.HeaderText = "PRATE"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn6.FillWeight = 16.66896!
        Me.DataGridViewTextBoxColumn6.HeaderText = "MAR%"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn7.FillWeight = 15.21895!
        Me.DataGridViewTextBoxColumn7.HeaderText = "MAR(RS)"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.FillWeight = 14.10276!
        Me.DataGridViewTextBoxColumn8.HeaderText = "DISC"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.FillWeight = 13.24514!
        Me.DataGridViewTextBoxColumn9.HeaderText = "SRATE"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Barcode
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Barcode.DefaultCellStyle = DataGridViewCellStyle12
        Me.Barcode.FillWeight = 10.0!
        Me.Barcode.HeaderText = "Code"
        Me.Barcode.Name = "Barcode"
        Me.Barcode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Product
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.Product.DefaultCellStyle = DataGridViewCellStyle13
        Me.Product.FillWeight = 32.0!
        Me.Product.HeaderText = "Product"
        Me.Product.Name = "Product"
        Me.Product.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'HSNCode
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.HSNCode.DefaultCellStyle = DataGridViewCellStyle14
        Me.HSNCode.FillWeight = 10.0!
        Me.HSNCode.HeaderText = "HSNCode"
        Me.HSNCode.Name = "HSNCode"
        Me.HSNCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Tax
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.Tax.DefaultCellStyle = DataGridViewCellStyle15
        Me.Tax.FillWeight = 7.0!
        Me.Tax.HeaderText = "Tax"
        Me.Tax.Name = "Tax"
        Me.Tax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Prefix
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.Prefix.DefaultCellStyle = DataGridViewCellStyle16
        Me.Prefix.FillWeight = 7.0!
        Me.Prefix.HeaderText = "Tag Prefix"
        Me.Prefix.Name = "Prefix"
        Me.Prefix.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Type
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.Type.DefaultCellStyle = DataGridViewCellStyle17
        Me.Type.FillWeight = 10.0!
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Category
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.Category.DefaultCellStyle = DataGridViewCellStyle18
        Me.Category.FillWeight = 14.58497!
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Stock
        '
        Me.Stock.FillWeight = 12.0!
        Me.Stock.HeaderText = "Stock"
        Me.Stock.Name = "Stock"
        Me.Stock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TotalStock
        '
        Me.TotalStock.FillWeight = 10.0!
        Me.TotalStock.HeaderText = "Total Stock"
        Me.TotalStock.Name = "TotalStock"
        Me.TotalStock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'Master_Product
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1030, 748)
        Me.Controls.Add(Me.BPanel)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Master_Product"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MASTER PRODUCT"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.BPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BPanel.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Grid_Save_Template As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BPanel As DevExpress.XtraEditors.PanelControl
    Private WithEvents DGV As MyDataGridView
    Friend WithEvents MPID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Tax As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_Newproduct As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MPGroup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_Searchproduct As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_Refresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_Size As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_Style As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_TYPE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Product As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HSNCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prefix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nosil As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Batch As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MPName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Table As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn2 As System.Windows.Forms.DataGridViewButtonColumn
End Class
