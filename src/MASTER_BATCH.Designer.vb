Partial Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MASTER_BATCH))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.additional_Barcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTN_Changeproduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_updatetemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNStartSales = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTNStopsales = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAllFreeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_ChangeBarcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNChangeAlternate = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_ChangeAlternateBarcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeInclRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LProduct = New DevExpress.XtraEditors.LabelControl()
        Me.Panel6 = New DevExpress.XtraEditors.PanelControl()
        Me.TImage = New System.Windows.Forms.PictureBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_GridAdjust = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_UpTempate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Select = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_CHANGE = New DevExpress.XtraEditors.LabelControl()
        Me.LID = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_New = New DevExpress.XtraEditors.LabelControl()
        Me.BTNCancel = New DevExpress.XtraEditors.LabelControl()
        Me.BATCHTXT = New System.Windows.Forms.TextBox()
        Me.DGV = New MyDataGridView()
        Me.BatchNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HUID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPurchaserate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoneWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wastages = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MakingCharges = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSalesrate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMrp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BDiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BStyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPattern = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InclPurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncludeMargin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BManufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Location = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(209, 6)
        '
        'additional_Barcode
        '
        Me.additional_Barcode.Name = "additional_Barcode"
        Me.additional_Barcode.Size = New System.Drawing.Size(212, 22)
        Me.additional_Barcode.Text = "Additional Barcode"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(209, 6)
        '
        'BTN_Changeproduct
        '
        Me.BTN_Changeproduct.Name = "BTN_Changeproduct"
        Me.BTN_Changeproduct.Size = New System.Drawing.Size(212, 22)
        Me.BTN_Changeproduct.Text = "Changeproduct"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(209, 6)
        '
        'Btn_updatetemplate
        '
        Me.Btn_updatetemplate.Name = "Btn_updatetemplate"
        Me.Btn_updatetemplate.Size = New System.Drawing.Size(212, 22)
        Me.Btn_updatetemplate.Text = "Update template"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(209, 6)
        '
        'BTNDelete
        '
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(212, 22)
        Me.BTNDelete.Text = "Delete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(209, 6)
        '
        'BTNStartSales
        '
        Me.BTNStartSales.Name = "BTNStartSales"
        Me.BTNStartSales.Size = New System.Drawing.Size(212, 22)
        Me.BTNStartSales.Text = "Startsales"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(209, 6)
        '
        'BTNStopsales
        '
        Me.BTNStopsales.Name = "BTNStopsales"
        Me.BTNStopsales.Size = New System.Drawing.Size(212, 22)
        Me.BTNStopsales.Text = "Stopsales"
        '
        'RemoveAllFreeToolStripMenuItem
        '
        Me.RemoveAllFreeToolStripMenuItem.Name = "RemoveAllFreeToolStripMenuItem"
        Me.RemoveAllFreeToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.RemoveAllFreeToolStripMenuItem.Text = "Remove It's free"
        '
        'BTN_ChangeBarcode
        '
        Me.BTN_ChangeBarcode.Name = "BTN_ChangeBarcode"
        Me.BTN_ChangeBarcode.Size = New System.Drawing.Size(212, 22)
        Me.BTN_ChangeBarcode.Text = "Change Barcode"
        Me.BTN_ChangeBarcode.Visible = False
        '
        'BTNChangeAlternate
        '
        Me.BTNChangeAlternate.Name = "BTNChangeAlternate"
        Me.BTNChangeAlternate.Size = New System.Drawing.Size(212, 22)
        Me.BTNChangeAlternate.Text = "Alternate Code RESET"
        '
        'BTN_ChangeAlternateBarcode
        '
        Me.BTN_ChangeAlternateBarcode.Name = "BTN_ChangeAlternateBarcode"
        Me.BTN_ChangeAlternateBarcode.Size = New System.Drawing.Size(212, 22)
        Me.BTN_ChangeAlternateBarcode.Text = "Change Alternate Barcode"
        Me.BTN_ChangeAlternateBarcode.Visible = False
        '
        'ChangeInclRateToolStripMenuItem
        '
        Me.ChangeInclRateToolStripMenuItem.Name = "ChangeInclRateToolStripMenuItem"
        Me.ChangeInclRateToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ChangeInclRateToolStripMenuItem.Text = "Change InclRate"
        '
        'LProduct
        '
        Me.LProduct.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LProduct.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LProduct.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LProduct.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.LProduct.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LProduct.Dock = System.Windows.Forms.DockStyle.Top
        Me.LProduct.Location = New System.Drawing.Point(2, 2)
        Me.LProduct.Name = "LProduct"
        Me.LProduct.Size = New System.Drawing.Size(1037, 20)
        Me.LProduct.TabIndex = 59
        Me.LProduct.Text = "Product"
        '
        'Panel6
        '
        Me.Panel6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Panel6.Appearance.Options.UseBackColor = True
        Me.Panel6.Appearance.Options.UseForeColor = True
        Me.Panel6.Controls.Add(Me.TImage)
        Me.Panel6.Controls.Add(Me.LabelControl2)
        Me.Panel6.Controls.Add(Me.BTN_GridAdjust)
        Me.Panel6.Controls.Add(Me.BTN_UpTempate)
        Me.Panel6.Controls.Add(Me.LabelControl1)
        Me.Panel6.Controls.Add(Me.BTN_Select)
        Me.Panel6.Controls.Add(Me.BTN_CHANGE)
        Me.Panel6.Controls.Add(Me.LID)
        Me.Panel6.Controls.Add(Me.BTN_New)
        Me.Panel6.Controls.Add(Me.BTNCancel)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(2, 22)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(100, 512)
        Me.Panel6.TabIndex = 64
        '
        'TImage
        '
        Me.TImage.Dock = System.Windows.Forms.DockStyle.Top
        Me.TImage.Location = New System.Drawing.Point(2, 414)
        Me.TImage.Name = "TImage"
        Me.TImage.Size = New System.Drawing.Size(96, 78)
        Me.TImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TImage.TabIndex = 20
        Me.TImage.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Image = CType(resources.GetObject("LabelControl2.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(2, 356)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(96, 58)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "Upload" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Image"
        '
        'BTN_GridAdjust
        '
        Me.BTN_GridAdjust.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GridAdjust.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_GridAdjust.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_GridAdjust.Appearance.Image = CType(resources.GetObject("BTN_GridAdjust.Appearance.Image"), System.Drawing.Image)
        Me.BTN_GridAdjust.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_GridAdjust.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_GridAdjust.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_GridAdjust.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_GridAdjust.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_GridAdjust.Location = New System.Drawing.Point(2, 299)
        Me.BTN_GridAdjust.Name = "BTN_GridAdjust"
        Me.BTN_GridAdjust.Size = New System.Drawing.Size(96, 57)
        Me.BTN_GridAdjust.TabIndex = 17
        Me.BTN_GridAdjust.Text = "Grid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adjust"
        '
        'BTN_UpTempate
        '
        Me.BTN_UpTempate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_UpTempate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_UpTempate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_UpTempate.Appearance.Image = CType(resources.GetObject("BTN_UpTempate.Appearance.Image"), System.Drawing.Image)
        Me.BTN_UpTempate.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_UpTempate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_UpTempate.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_UpTempate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_UpTempate.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_UpTempate.Location = New System.Drawing.Point(2, 242)
        Me.BTN_UpTempate.Name = "BTN_UpTempate"
        Me.BTN_UpTempate.Size = New System.Drawing.Size(96, 57)
        Me.BTN_UpTempate.TabIndex = 16
        Me.BTN_UpTempate.Text = "Tem" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Plate"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Image = CType(resources.GetObject("LabelControl1.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 194)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 48)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Delete"
        '
        'BTN_Select
        '
        Me.BTN_Select.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Select.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Select.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_Select.Appearance.Image = CType(resources.GetObject("BTN_Select.Appearance.Image"), System.Drawing.Image)
        Me.BTN_Select.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_Select.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_Select.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_Select.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Select.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_Select.Location = New System.Drawing.Point(2, 146)
        Me.BTN_Select.Name = "BTN_Select"
        Me.BTN_Select.Size = New System.Drawing.Size(96, 48)
        Me.BTN_Select.TabIndex = 14
        Me.BTN_Select.Text = "Open"
        '
        'BTN_CHANGE
        '
        Me.BTN_CHANGE.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CHANGE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_CHANGE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_CHANGE.Appearance.Image = CType(resources.GetObject("BTN_CHANGE.Appearance.Image"), System.Drawing.Image)
        Me.BTN_CHANGE.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_CHANGE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_CHANGE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_CHANGE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_CHANGE.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_CHANGE.Location = New System.Drawing.Point(2, 98)
        Me.BTN_CHANGE.Name = "BTN_CHANGE"
        Me.BTN_CHANGE.Size = New System.Drawing.Size(96, 48)
        Me.BTN_CHANGE.TabIndex = 13
        Me.BTN_CHANGE.Text = "Save"
        '
        'LID
        '
        Me.LID.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LID.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.LID.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LID.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LID.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LID.Location = New System.Drawing.Point(2, 462)
        Me.LID.Name = "LID"
        Me.LID.Size = New System.Drawing.Size(96, 48)
        Me.LID.TabIndex = 12
        Me.LID.Text = "ID"
        '
        'BTN_New
        '
        Me.BTN_New.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_New.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_New.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_New.Appearance.Image = CType(resources.GetObject("BTN_New.Appearance.Image"), System.Drawing.Image)
        Me.BTN_New.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_New.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_New.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_New.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_New.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_New.Location = New System.Drawing.Point(2, 50)
        Me.BTN_New.Name = "BTN_New"
        Me.BTN_New.Size = New System.Drawing.Size(96, 48)
        Me.BTN_New.TabIndex = 11
        Me.BTN_New.Text = "New"
        '
        'BTNCancel
        '
        Me.BTNCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNCancel.Appearance.Image = CType(resources.GetObject("BTNCancel.Appearance.Image"), System.Drawing.Image)
        Me.BTNCancel.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNCancel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNCancel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNCancel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNCancel.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNCancel.Location = New System.Drawing.Point(2, 2)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(96, 48)
        Me.BTNCancel.TabIndex = 6
        Me.BTNCancel.Text = "Cancel"
        '
        'BATCHTXT
        '
        Me.BATCHTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BATCHTXT.Dock = System.Windows.Forms.DockStyle.Top
        Me.BATCHTXT.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BATCHTXT.Location = New System.Drawing.Point(102, 22)
        Me.BATCHTXT.Name = "BATCHTXT"
        Me.BATCHTXT.Size = New System.Drawing.Size(937, 33)
        Me.BATCHTXT.TabIndex = 76
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV.ColumnHeadersHeight = 35
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BatchNo, Me.HUID, Me.Purity, Me.BPurchaserate, Me.BWeight, Me.StoneWeight, Me.Wastages, Me.MakingCharges, Me.BSalesrate, Me.BMrp, Me.BPTax, Me.BSupplier, Me.BDiscount, Me.BDescription, Me.BQuantity, Me.BSize, Me.BStyle, Me.BPattern, Me.Margin, Me.InclPurchase, Me.IncludeMargin, Me.BManufacturer, Me.Location})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(102, 55)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV.RowHeadersWidth = 50
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Azure
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(937, 479)
        Me.DGV.TabIndex = 77
        '
        'BatchNo
        '
        Me.BatchNo.HeaderText = "BatchNo"
        Me.BatchNo.Name = "BatchNo"
        Me.BatchNo.ReadOnly = True
        Me.BatchNo.Width = 72
        '
        'HUID
        '
        Me.HUID.HeaderText = "HUID"
        Me.HUID.Name = "HUID"
        Me.HUID.Width = 57
        '
        'Purity
        '
        Me.Purity.HeaderText = "Purity"
        Me.Purity.Name = "Purity"
        Me.Purity.Width = 60
        '
        'BPurchaserate
        '
        Me.BPurchaserate.HeaderText = "Purchaserate"
        Me.BPurchaserate.Name = "BPurchaserate"
        Me.BPurchaserate.Width = 96
        '
        'BWeight
        '
        Me.BWeight.HeaderText = "BWeight"
        Me.BWeight.Name = "BWeight"
        Me.BWeight.Width = 72
        '
        'StoneWeight
        '
        Me.StoneWeight.HeaderText = "StoneWeight"
        Me.StoneWeight.Name = "StoneWeight"
        Me.StoneWeight.Width = 94
        '
        'Wastages
        '
        Me.Wastages.HeaderText = "Wastages"
        Me.Wastages.Name = "Wastages"
        Me.Wastages.Width = 80
        '
        'MakingCharges
        '
        Me.MakingCharges.HeaderText = "MakingCharges"
        Me.MakingCharges.Name = "MakingCharges"
        Me.MakingCharges.Width = 105
        '
        'BSalesrate
        '
        Me.BSalesrate.HeaderText = "Salesrate"
        Me.BSalesrate.Name = "BSalesrate"
        Me.BSalesrate.Width = 77
        '
        'BMrp
        '
        Me.BMrp.HeaderText = "Mrp"
        Me.BMrp.Name = "BMrp"
        Me.BMrp.Width = 50
        '
        'BPTax
        '
        Me.BPTax.HeaderText = "BPTax"
        Me.BPTax.Name = "BPTax"
        Me.BPTax.Width = 62
        '
        'BSupplier
        '
        Me.BSupplier.HeaderText = "Supplier"
        Me.BSupplier.Name = "BSupplier"
        Me.BSupplier.Width = 70
        '
        'BDiscount
        '
        Me.BDiscount.HeaderText = "Discount"
        Me.BDiscount.Name = "BDiscount"
        Me.BDiscount.Width = 73
        '
        'BDescription
        '
        Me.BDescription.HeaderText = "BDescription"
        Me.BDescription.Name = "BDescription"
        Me.BDescription.Width = 91
        '
        'BQuantity
        '
        Me.BQuantity.HeaderText = "Quantity"
        Me.BQuantity.Name = "BQuantity"
        Me.BQuantity.ReadOnly = True
        Me.BQuantity.Width = 74
        '
        'BSize
        '
        Me.BSize.HeaderText = "Size"
        Me.BSize.Name = "BSize"
        Me.BSize.Width = 51
        '
        'BStyle
        '
        Me.BStyle.HeaderText = "Style"
        Me.BStyle.Name = "BStyle"
        Me.BStyle.Width = 56
        '
        'BPattern
        '
        Me.BPattern.HeaderText = "Pattern"
        Me.BPattern.Name = "BPattern"
        Me.BPattern.Width = 68
        '
        'Margin
        '
        Me.Margin.HeaderText = "Margin"
        Me.Margin.Name = "Margin"
        Me.Margin.Width = 64
        '
        'InclPurchase
        '
        Me.InclPurchase.HeaderText = "InclPurchase"
        Me.InclPurchase.Name = "InclPurchase"
        Me.InclPurchase.ReadOnly = True
        Me.InclPurchase.Width = 93
        '
        'IncludeMargin
        '
        Me.IncludeMargin.HeaderText = "In_Margin"
        Me.IncludeMargin.Name = "IncludeMargin"
        Me.IncludeMargin.Width = 80
        '
        'BManufacturer
        '
        Me.BManufacturer.HeaderText = "Manufacturer"
        Me.BManufacturer.Name = "BManufacturer"
        Me.BManufacturer.Width = 97
        '
        'Location
        '
        Me.Location.HeaderText = "Location"
        Me.Location.Name = "Location"
        Me.Location.Width = 72
        '
        'MASTER_BATCH
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1041, 536)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.BATCHTXT)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.LProduct)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MASTER_BATCH"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
