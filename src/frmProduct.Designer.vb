Partial Class frmProduct
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProduct))
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupNameTxt = New DevExpress.XtraEditors.LabelControl()
        Me.IDTxt = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNEW = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNEDIT = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.BTNCANCEL = New DevExpress.XtraEditors.LabelControl()
        Me.Wholesalechk = New DevExpress.XtraEditors.CheckEdit()
        Me.Shortnametxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.UnitTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PrefixTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.BarcodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.NameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.TaxTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Pricetypetxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.HSNCodetxt = New DevExpress.XtraEditors.TextEdit()
        Me.Stocklocationtxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PurityTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TypeTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CategoryTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label20 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.VATypeCMB = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.ActiveCHK = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.CalNetGrs = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.VATableTxt = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.WastagesTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.MakingChargetxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Sizestockchk = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.AssortedCHK = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.TaxInclusiveChk = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Zeropcschk = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CHKSubItems = New DevExpress.XtraEditors.CheckEdit()
        Me.DescriptionTxt = New SelnoNix.Tamiltxt()
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.Wholesalechk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shortnametxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrefixTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarcodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pricetypetxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSNCodetxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stocklocationtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATypeCMB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveCHK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalNetGrs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATableTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WastagesTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MakingChargetxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sizestockchk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssortedCHK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxInclusiveChk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zeropcschk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHKSubItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'CMS_LOADSERVER
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        'Panel6
        Me.Panel6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Panel6.Appearance.Options.UseBackColor = True
        Me.Panel6.Appearance.Options.UseForeColor = True
        Me.Panel6.Controls.Add(Me.GroupNameTxt)
        Me.Panel6.Controls.Add(Me.IDTxt)
        Me.Panel6.Controls.Add(Me.BTNNEW)
        Me.Panel6.Controls.Add(Me.BTNSave)
        Me.Panel6.Controls.Add(Me.BTNEDIT)
        Me.Panel6.Controls.Add(Me.BTNDELETE)
        Me.Panel6.Controls.Add(Me.BTNCANCEL)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(555, 52)
        Me.Panel6.TabIndex = 36
        'GroupNameTxt
        Me.GroupNameTxt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupNameTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupNameTxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GroupNameTxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupNameTxt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.GroupNameTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GroupNameTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupNameTxt.Location = New System.Drawing.Point(16, 2)
        Me.GroupNameTxt.Name = "GroupNameTxt"
        Me.GroupNameTxt.Size = New System.Drawing.Size(270, 48)
        Me.GroupNameTxt.TabIndex = 13
        Me.GroupNameTxt.Text = "Group"
        'IDTxt
        Me.IDTxt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.IDTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDTxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IDTxt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.IDTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IDTxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.IDTxt.Location = New System.Drawing.Point(2, 2)
        Me.IDTxt.Name = "IDTxt"
        Me.IDTxt.Size = New System.Drawing.Size(14, 48)
        Me.IDTxt.TabIndex = 12
        Me.IDTxt.Text = "ID"
        'BTNNEW
        Me.BTNNEW.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNNEW.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNEW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNNEW.Appearance.Image = CType(resources.GetObject("BTNNEW.Appearance.Image"), System.Drawing.Image)
        Me.BTNNEW.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNNEW.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNNEW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNNEW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNEW.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNNEW.Location = New System.Drawing.Point(286, 2)
        Me.BTNNEW.Name = "BTNNEW"
        Me.BTNNEW.Size = New System.Drawing.Size(47, 48)
        Me.BTNNEW.TabIndex = 11
        Me.BTNNEW.Text = "New"
        'BTNSave
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNSave.Appearance.Image = CType(resources.GetObject("BTNSave.Appearance.Image"), System.Drawing.Image)
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.Location = New System.Drawing.Point(333, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(52, 48)
        Me.BTNSave.TabIndex = 10
        Me.BTNSave.Text = "Save"
        'BTNEDIT
        Me.BTNEDIT.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNEDIT.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNEDIT.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNEDIT.Appearance.Image = CType(resources.GetObject("BTNEDIT.Appearance.Image"), System.Drawing.Image)
        Me.BTNEDIT.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNEDIT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNEDIT.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNEDIT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNEDIT.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNEDIT.Location = New System.Drawing.Point(385, 2)
        Me.BTNEDIT.Name = "BTNEDIT"
        Me.BTNEDIT.Size = New System.Drawing.Size(44, 48)
        Me.BTNEDIT.TabIndex = 9
        Me.BTNEDIT.Text = "Edit"
        'BTNDELETE
        Me.BTNDELETE.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNDELETE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDELETE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNDELETE.Appearance.Image = CType(resources.GetObject("BTNDELETE.Appearance.Image"), System.Drawing.Image)
        Me.BTNDELETE.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDELETE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNDELETE.Location = New System.Drawing.Point(429, 2)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(62, 48)
        Me.BTNDELETE.TabIndex = 8
        Me.BTNDELETE.Text = "Delete"
        'BTNCANCEL
        Me.BTNCANCEL.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCANCEL.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNCANCEL.Appearance.Image = CType(resources.GetObject("BTNCANCEL.Appearance.Image"), System.Drawing.Image)
        Me.BTNCANCEL.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNCANCEL.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNCANCEL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNCANCEL.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNCANCEL.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNCANCEL.Location = New System.Drawing.Point(491, 2)
        Me.BTNCANCEL.Name = "BTNCANCEL"
        Me.BTNCANCEL.Size = New System.Drawing.Size(62, 48)
        Me.BTNCANCEL.TabIndex = 6
        Me.BTNCANCEL.Text = "Cancel"
        'Wholesalechk
        Me.Wholesalechk.Location = New System.Drawing.Point(361, 388)
        Me.Wholesalechk.Name = "Wholesalechk"
        Me.Wholesalechk.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wholesalechk.Properties.Appearance.Options.UseFont = True
        Me.Wholesalechk.Properties.Caption = "This is a Whole Sale Item!"
        Me.Wholesalechk.Size = New System.Drawing.Size(185, 19)
        Me.Wholesalechk.TabIndex = 22
        'Shortnametxt
        Me.Shortnametxt.EnterMoveNextControl = True
        Me.Shortnametxt.Location = New System.Drawing.Point(100, 200)
        Me.Shortnametxt.Name = "Shortnametxt"
        Me.Shortnametxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Shortnametxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shortnametxt.Properties.Appearance.Options.UseBackColor = True
        Me.Shortnametxt.Properties.Appearance.Options.UseFont = True
        Me.Shortnametxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Shortnametxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Shortnametxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Shortnametxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Shortnametxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.Shortnametxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Shortnametxt.Size = New System.Drawing.Size(179, 24)
        Me.Shortnametxt.TabIndex = 5
        'LabelControl13
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Location = New System.Drawing.Point(30, 200)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl13.TabIndex = 44
        Me.LabelControl13.Text = "Shortname"
        'UnitTxt
        Me.UnitTxt.Location = New System.Drawing.Point(360, 170)
        Me.UnitTxt.Name = "UnitTxt"
        Me.UnitTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTxt.Properties.Appearance.Options.UseFont = True
        Me.UnitTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.UnitTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.UnitTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.UnitTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.UnitTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.UnitTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.UnitTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.UnitTxt.Size = New System.Drawing.Size(179, 24)
        Me.UnitTxt.TabIndex = 14
        'LabelControl12
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.Location = New System.Drawing.Point(332, 175)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(22, 16)
        Me.LabelControl12.TabIndex = 44
        Me.LabelControl12.Text = "Unit"
        'PrefixTxt
        Me.PrefixTxt.EnterMoveNextControl = True
        Me.PrefixTxt.Location = New System.Drawing.Point(100, 170)
        Me.PrefixTxt.Name = "PrefixTxt"
        Me.PrefixTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.PrefixTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixTxt.Properties.Appearance.Options.UseBackColor = True
        Me.PrefixTxt.Properties.Appearance.Options.UseFont = True
        Me.PrefixTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PrefixTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.PrefixTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PrefixTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PrefixTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.PrefixTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PrefixTxt.Size = New System.Drawing.Size(179, 24)
        Me.PrefixTxt.TabIndex = 4
        'LabelControl11
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Location = New System.Drawing.Point(34, 170)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl11.TabIndex = 43
        Me.LabelControl11.Text = "Tag Prefix"
        'LabelControl7
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Location = New System.Drawing.Point(65, 140)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl7.TabIndex = 42
        Me.LabelControl7.Text = "Code"
        'BarcodeTxt
        Me.BarcodeTxt.EnterMoveNextControl = True
        Me.BarcodeTxt.Location = New System.Drawing.Point(100, 140)
        Me.BarcodeTxt.Name = "BarcodeTxt"
        Me.BarcodeTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.BarcodeTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeTxt.Properties.Appearance.Options.UseBackColor = True
        Me.BarcodeTxt.Properties.Appearance.Options.UseFont = True
        Me.BarcodeTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.BarcodeTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.BarcodeTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.BarcodeTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.BarcodeTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.BarcodeTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.BarcodeTxt.Size = New System.Drawing.Size(179, 24)
        Me.BarcodeTxt.TabIndex = 3
        'NameTxt
        Me.NameTxt.EnterMoveNextControl = True
        Me.NameTxt.Location = New System.Drawing.Point(100, 109)
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.NameTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTxt.Properties.Appearance.Options.UseBackColor = True
        Me.NameTxt.Properties.Appearance.Options.UseFont = True
        Me.NameTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.NameTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.NameTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.NameTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NameTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.NameTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.NameTxt.Size = New System.Drawing.Size(439, 24)
        Me.NameTxt.TabIndex = 2
        'TaxTxt
        Me.TaxTxt.EditValue = ""
        Me.TaxTxt.Location = New System.Drawing.Point(360, 199)
        Me.TaxTxt.Name = "TaxTxt"
        Me.TaxTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxTxt.Properties.Appearance.Options.UseFont = True
        Me.TaxTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TaxTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TaxTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TaxTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TaxTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.TaxTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TaxTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TaxTxt.Properties.Items.AddRange(New Object() {"Weight Wise Rate", "Piece Wise Rate"})
        Me.TaxTxt.Size = New System.Drawing.Size(179, 24)
        Me.TaxTxt.TabIndex = 15
        'LabelControl10
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Location = New System.Drawing.Point(332, 202)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(22, 16)
        Me.LabelControl10.TabIndex = 44
        Me.LabelControl10.Text = "Tax"
        'Pricetypetxt
        Me.Pricetypetxt.EditValue = "Weight Wise Rate"
        Me.Pricetypetxt.Location = New System.Drawing.Point(360, 139)
        Me.Pricetypetxt.Name = "Pricetypetxt"
        Me.Pricetypetxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pricetypetxt.Properties.Appearance.Options.UseFont = True
        Me.Pricetypetxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Pricetypetxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Pricetypetxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Pricetypetxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Pricetypetxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.Pricetypetxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Pricetypetxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Pricetypetxt.Properties.Items.AddRange(New Object() {"Weight Wise Rate", "Piece Wise Rate", "BOTH", "FIXED"})
        Me.Pricetypetxt.Size = New System.Drawing.Size(179, 24)
        Me.Pricetypetxt.TabIndex = 13
        'HSNCodetxt
        Me.HSNCodetxt.EnterMoveNextControl = True
        Me.HSNCodetxt.Location = New System.Drawing.Point(98, 419)
        Me.HSNCodetxt.Name = "HSNCodetxt"
        Me.HSNCodetxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.HSNCodetxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSNCodetxt.Properties.Appearance.Options.UseBackColor = True
        Me.HSNCodetxt.Properties.Appearance.Options.UseFont = True
        Me.HSNCodetxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.HSNCodetxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.HSNCodetxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.HSNCodetxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.HSNCodetxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.HSNCodetxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.HSNCodetxt.Size = New System.Drawing.Size(179, 24)
        Me.HSNCodetxt.TabIndex = 12
        'Stocklocationtxt
        Me.Stocklocationtxt.Location = New System.Drawing.Point(100, 260)
        Me.Stocklocationtxt.Name = "Stocklocationtxt"
        Me.Stocklocationtxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stocklocationtxt.Properties.Appearance.Options.UseFont = True
        Me.Stocklocationtxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Stocklocationtxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Stocklocationtxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Stocklocationtxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Stocklocationtxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.Stocklocationtxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Stocklocationtxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Stocklocationtxt.Size = New System.Drawing.Size(179, 24)
        Me.Stocklocationtxt.TabIndex = 7
        'PurityTxt
        Me.PurityTxt.Location = New System.Drawing.Point(100, 231)
        Me.PurityTxt.Name = "PurityTxt"
        Me.PurityTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurityTxt.Properties.Appearance.Options.UseFont = True
        Me.PurityTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PurityTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.PurityTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PurityTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PurityTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.PurityTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PurityTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PurityTxt.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.PurityTxt.Size = New System.Drawing.Size(179, 24)
        Me.PurityTxt.TabIndex = 6
        'TypeTxt
        Me.TypeTxt.EditValue = "Gold"
        Me.TypeTxt.Location = New System.Drawing.Point(100, 74)
        Me.TypeTxt.Name = "TypeTxt"
        Me.TypeTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeTxt.Properties.Appearance.Options.UseFont = True
        Me.TypeTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TypeTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TypeTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TypeTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TypeTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.TypeTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TypeTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TypeTxt.Properties.Items.AddRange(New Object() {"Gold", "Silver", "Diamond", "Platinum", "Others"})
        Me.TypeTxt.Size = New System.Drawing.Size(179, 24)
        Me.TypeTxt.TabIndex = 0
        'CategoryTxt
        Me.CategoryTxt.EditValue = ""
        Me.CategoryTxt.Location = New System.Drawing.Point(362, 76)
        Me.CategoryTxt.Name = "CategoryTxt"
        Me.CategoryTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryTxt.Properties.Appearance.Options.UseFont = True
        Me.CategoryTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.CategoryTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.CategoryTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.CategoryTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CategoryTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.CategoryTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CategoryTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CategoryTxt.Properties.Items.AddRange(New Object() {"Universal", "Men", "Women", "Child"})
        Me.CategoryTxt.Size = New System.Drawing.Size(179, 24)
        Me.CategoryTxt.TabIndex = 1
        'LabelControl9
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(60, 453)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl9.TabIndex = 43
        Me.LabelControl9.Text = "Tamil"
        'LabelControl8
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Location = New System.Drawing.Point(294, 141)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl8.TabIndex = 42
        Me.LabelControl8.Text = "Price Type"
        'LabelControl6
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Location = New System.Drawing.Point(34, 422)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl6.TabIndex = 41
        Me.LabelControl6.Text = "HSN Code"
        'LabelControl5
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Location = New System.Drawing.Point(5, 263)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl5.TabIndex = 40
        Me.LabelControl5.Text = "Default Location"
        'LabelControl3
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(61, 231)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl3.TabIndex = 38
        Me.LabelControl3.Text = "Purity"
        'LabelControl2
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(52, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Type"
        'LabelControl1
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(305, 76)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Category"
        'Label20
        Me.Label20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(51, 107)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Product"
        'LayoutControlItem31
        Me.LayoutControlItem31.Location = New System.Drawing.Point(385, 280)
        Me.LayoutControlItem31.MinSize = New System.Drawing.Size(26, 20)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem31.OptionsTableLayoutItem.RowIndex = 10
        Me.LayoutControlItem31.Size = New System.Drawing.Size(64, 28)
        Me.LayoutControlItem31.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        'CheckEdit1
        Me.CheckEdit1.Location = New System.Drawing.Point(397, 292)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Disable Tag Product"
        Me.CheckEdit1.Size = New System.Drawing.Size(253, 20)
        Me.CheckEdit1.TabIndex = 14
        'VATypeCMB
        Me.VATypeCMB.EditValue = "DEFAULT"
        Me.VATypeCMB.Location = New System.Drawing.Point(98, 290)
        Me.VATypeCMB.Name = "VATypeCMB"
        Me.VATypeCMB.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATypeCMB.Properties.Appearance.Options.UseFont = True
        Me.VATypeCMB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.VATypeCMB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.VATypeCMB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.VATypeCMB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.VATypeCMB.Properties.AppearanceFocused.Options.UseFont = True
        Me.VATypeCMB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.VATypeCMB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.VATypeCMB.Properties.Items.AddRange(New Object() {"DEFAULT", "ITEM", "TABLE", "CATEGORY", "TOUCHTABLE", "WEIGHTTABLE"})
        Me.VATypeCMB.Size = New System.Drawing.Size(179, 24)
        Me.VATypeCMB.TabIndex = 8
        'LabelControl4
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Location = New System.Drawing.Point(39, 293)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl4.TabIndex = 46
        Me.LabelControl4.Text = "V.A Type"
        'LabelControl14
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Location = New System.Drawing.Point(26, 388)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl14.TabIndex = 48
        Me.LabelControl14.Text = "Table Code"
        'ActiveCHK
        Me.ActiveCHK.EditValue = True
        Me.ActiveCHK.Location = New System.Drawing.Point(360, 418)
        Me.ActiveCHK.Name = "ActiveCHK"
        Me.ActiveCHK.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveCHK.Properties.Appearance.Options.UseFont = True
        Me.ActiveCHK.Properties.Caption = "Active"
        Me.ActiveCHK.Size = New System.Drawing.Size(70, 19)
        Me.ActiveCHK.TabIndex = 23
        'LabelControl15
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Location = New System.Drawing.Point(289, 233)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl15.TabIndex = 53
        Me.LabelControl15.Text = "Cal Grs/Net"
        'CalNetGrs
        Me.CalNetGrs.EditValue = "NET"
        Me.CalNetGrs.Location = New System.Drawing.Point(360, 231)
        Me.CalNetGrs.Name = "CalNetGrs"
        Me.CalNetGrs.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalNetGrs.Properties.Appearance.Options.UseFont = True
        Me.CalNetGrs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.CalNetGrs.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.CalNetGrs.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.CalNetGrs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CalNetGrs.Properties.AppearanceFocused.Options.UseFont = True
        Me.CalNetGrs.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CalNetGrs.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalNetGrs.Properties.Items.AddRange(New Object() {"NET", "GRS"})
        Me.CalNetGrs.Properties.ReadOnly = True
        Me.CalNetGrs.Size = New System.Drawing.Size(179, 24)
        Me.CalNetGrs.TabIndex = 16
        'VATableTxt
        Me.VATableTxt.EnterMoveNextControl = True
        Me.VATableTxt.Location = New System.Drawing.Point(98, 385)
        Me.VATableTxt.Name = "VATableTxt"
        Me.VATableTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.VATableTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATableTxt.Properties.Appearance.Options.UseBackColor = True
        Me.VATableTxt.Properties.Appearance.Options.UseFont = True
        Me.VATableTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.VATableTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.VATableTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.VATableTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.VATableTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.VATableTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.VATableTxt.Properties.ReadOnly = True
        Me.VATableTxt.Size = New System.Drawing.Size(179, 24)
        Me.VATableTxt.TabIndex = 11
        'CheckEdit3
        Me.CheckEdit3.Location = New System.Drawing.Point(352, 243)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit3.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3.Properties.Caption = "Assorted"
        Me.CheckEdit3.Size = New System.Drawing.Size(101, 19)
        Me.CheckEdit3.TabIndex = 38
        'WastagesTxt
        Me.WastagesTxt.EnterMoveNextControl = True
        Me.WastagesTxt.Location = New System.Drawing.Point(98, 320)
        Me.WastagesTxt.Name = "WastagesTxt"
        Me.WastagesTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.WastagesTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WastagesTxt.Properties.Appearance.Options.UseBackColor = True
        Me.WastagesTxt.Properties.Appearance.Options.UseFont = True
        Me.WastagesTxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.WastagesTxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.WastagesTxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.WastagesTxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.WastagesTxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.WastagesTxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.WastagesTxt.Size = New System.Drawing.Size(179, 24)
        Me.WastagesTxt.TabIndex = 9
        'LabelControl16
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Location = New System.Drawing.Point(17, 323)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl16.TabIndex = 55
        Me.LabelControl16.Text = "Default Wa%"
        'MakingChargetxt
        Me.MakingChargetxt.EnterMoveNextControl = True
        Me.MakingChargetxt.Location = New System.Drawing.Point(98, 352)
        Me.MakingChargetxt.Name = "MakingChargetxt"
        Me.MakingChargetxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.MakingChargetxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakingChargetxt.Properties.Appearance.Options.UseBackColor = True
        Me.MakingChargetxt.Properties.Appearance.Options.UseFont = True
        Me.MakingChargetxt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.MakingChargetxt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.MakingChargetxt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.MakingChargetxt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MakingChargetxt.Properties.AppearanceFocused.Options.UseFont = True
        Me.MakingChargetxt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MakingChargetxt.Size = New System.Drawing.Size(179, 24)
        Me.MakingChargetxt.TabIndex = 10
        'LabelControl17
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl17.Location = New System.Drawing.Point(7, 355)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl17.TabIndex = 57
        Me.LabelControl17.Text = "Default MC/Gm"
        'Sizestockchk
        Me.Sizestockchk.EditValue = "NO"
        Me.Sizestockchk.Location = New System.Drawing.Point(361, 261)
        Me.Sizestockchk.Name = "Sizestockchk"
        Me.Sizestockchk.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sizestockchk.Properties.Appearance.Options.UseFont = True
        Me.Sizestockchk.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Sizestockchk.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Sizestockchk.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Sizestockchk.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Sizestockchk.Properties.AppearanceFocused.Options.UseFont = True
        Me.Sizestockchk.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Sizestockchk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Sizestockchk.Properties.Items.AddRange(New Object() {"YES", "NO"})
        Me.Sizestockchk.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Sizestockchk.Size = New System.Drawing.Size(179, 24)
        Me.Sizestockchk.TabIndex = 17
        'LabelControl18
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl18.Location = New System.Drawing.Point(294, 264)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl18.TabIndex = 59
        Me.LabelControl18.Text = "Size Stock"
        'LabelControl19
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl19.Location = New System.Drawing.Point(304, 295)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl19.TabIndex = 61
        Me.LabelControl19.Text = "Assorted"
        'AssortedCHK
        Me.AssortedCHK.EditValue = "NO"
        Me.AssortedCHK.Location = New System.Drawing.Point(361, 292)
        Me.AssortedCHK.Name = "AssortedCHK"
        Me.AssortedCHK.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssortedCHK.Properties.Appearance.Options.UseFont = True
        Me.AssortedCHK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.AssortedCHK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.AssortedCHK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.AssortedCHK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AssortedCHK.Properties.AppearanceFocused.Options.UseFont = True
        Me.AssortedCHK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.AssortedCHK.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AssortedCHK.Properties.Items.AddRange(New Object() {"YES", "NO"})
        Me.AssortedCHK.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.AssortedCHK.Size = New System.Drawing.Size(179, 24)
        Me.AssortedCHK.TabIndex = 18
        'LabelControl20
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl20.Location = New System.Drawing.Point(284, 327)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl20.TabIndex = 63
        Me.LabelControl20.Text = "Tax Inclusive"
        'TaxInclusiveChk
        Me.TaxInclusiveChk.EditValue = "NO"
        Me.TaxInclusiveChk.Location = New System.Drawing.Point(361, 322)
        Me.TaxInclusiveChk.Name = "TaxInclusiveChk"
        Me.TaxInclusiveChk.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxInclusiveChk.Properties.Appearance.Options.UseFont = True
        Me.TaxInclusiveChk.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TaxInclusiveChk.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TaxInclusiveChk.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TaxInclusiveChk.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TaxInclusiveChk.Properties.AppearanceFocused.Options.UseFont = True
        Me.TaxInclusiveChk.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TaxInclusiveChk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TaxInclusiveChk.Properties.Items.AddRange(New Object() {"YES", "NO"})
        Me.TaxInclusiveChk.Properties.ReadOnly = True
        Me.TaxInclusiveChk.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TaxInclusiveChk.Size = New System.Drawing.Size(179, 24)
        Me.TaxInclusiveChk.TabIndex = 19
        'LabelControl21
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl21.Location = New System.Drawing.Point(293, 361)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl21.TabIndex = 65
        Me.LabelControl21.Text = "Zero Stock"
        'Zeropcschk
        Me.Zeropcschk.EditValue = "NO"
        Me.Zeropcschk.Location = New System.Drawing.Point(362, 356)
        Me.Zeropcschk.Name = "Zeropcschk"
        Me.Zeropcschk.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeropcschk.Properties.Appearance.Options.UseFont = True
        Me.Zeropcschk.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Zeropcschk.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Zeropcschk.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Zeropcschk.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Zeropcschk.Properties.AppearanceFocused.Options.UseFont = True
        Me.Zeropcschk.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Zeropcschk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Zeropcschk.Properties.Items.AddRange(New Object() {"NO", "PCS IN ONE", "STOCK IN ONE", "ZERO SALES"})
        Me.Zeropcschk.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Zeropcschk.Size = New System.Drawing.Size(179, 24)
        Me.Zeropcschk.TabIndex = 20
        'CHKSubItems
        Me.CHKSubItems.EditValue = True
        Me.CHKSubItems.Location = New System.Drawing.Point(453, 418)
        Me.CHKSubItems.Name = "CHKSubItems"
        Me.CHKSubItems.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKSubItems.Properties.Appearance.Options.UseFont = True
        Me.CHKSubItems.Properties.Caption = "Sub Items"
        Me.CHKSubItems.Size = New System.Drawing.Size(93, 19)
        Me.CHKSubItems.TabIndex = 66
        'DescriptionTxt
        Me.DescriptionTxt.Location = New System.Drawing.Point(98, 449)
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.DescriptionTxt.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Properties.Appearance.Options.UseBackColor = True
        Me.DescriptionTxt.Properties.Appearance.Options.UseFont = True
        Me.DescriptionTxt.Size = New System.Drawing.Size(441, 24)
        Me.DescriptionTxt.TabIndex = 21
        'frmProduct
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(555, 538)
        Me.Controls.Add(Me.CHKSubItems)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.TypeTxt)
        Me.Controls.Add(Me.Zeropcschk)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.TaxInclusiveChk)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.AssortedCHK)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.Sizestockchk)
        Me.Controls.Add(Me.MakingChargetxt)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.WastagesTxt)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.VATableTxt)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.CalNetGrs)
        Me.Controls.Add(Me.ActiveCHK)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.VATypeCMB)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.NameTxt)
        Me.Controls.Add(Me.Wholesalechk)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.BarcodeTxt)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.PrefixTxt)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.UnitTxt)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.Shortnametxt)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.CategoryTxt)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.TaxTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Pricetypetxt)
        Me.Controls.Add(Me.PurityTxt)
        Me.Controls.Add(Me.HSNCodetxt)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.Stocklocationtxt)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product"
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.Wholesalechk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shortnametxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrefixTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarcodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pricetypetxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSNCodetxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stocklocationtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATypeCMB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveCHK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalNetGrs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATableTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WastagesTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MakingChargetxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sizestockchk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssortedCHK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxInclusiveChk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zeropcschk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHKSubItems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
