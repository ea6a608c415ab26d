Partial Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EVSANO_Voucher))
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_BILLNAME = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TSPage = New System.Windows.Forms.ComboBox()
        Me.PreviewOnTab = New DevExpress.XtraEditors.LabelControl()
        Me.PRINTING = New DevExpress.XtraEditors.LabelControl()
        Me.Preview = New DevExpress.XtraEditors.LabelControl()
        Me.CMIZoomout007 = New DevExpress.XtraEditors.LabelControl()
        Me.CMIZoomin007 = New DevExpress.XtraEditors.LabelControl()
        Me.TVNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PNL_Left = New DevExpress.XtraEditors.PanelControl()
        Me.TreeView = New System.Windows.Forms.TreeView()
        Me.LeftBottomPanel = New DevExpress.XtraEditors.PanelControl()
        Me.BTNToolTip = New System.Windows.Forms.Button()
        Me.CMSHeader = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMINewline = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIPasteline = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSLine = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMINewfield = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIDuplicateline = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIDeleteline = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMICopyline = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMILMoveup = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMILMovedown = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIBill = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMINewbill = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIOpenbill = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIDuplicateBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIDeletebill = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIUnSetExceptthis = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIExportto = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIImportfrom = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIReplace = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSField = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMIDeletefield = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIDuplicatefield = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIFMoveup = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIFMovedown = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.PNL_Right = New DevExpress.XtraEditors.PanelControl()
        Me.CMSZoom = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMIZoomin = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIZoomout = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMIExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.PRINTTEXT = New System.Windows.Forms.RichTextBox()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TVNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNL_Left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Left.SuspendLayout()
        CType(Me.LeftBottomPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LeftBottomPanel.SuspendLayout()
        Me.CMSHeader.SuspendLayout()
        Me.CMSLine.SuspendLayout()
        Me.CMIBill.SuspendLayout()
        Me.CMSField.SuspendLayout()
        CType(Me.PNL_Right, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Right.SuspendLayout()
        Me.CMSZoom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PanelControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(976, 38)
        Me.Panel2.TabIndex = 9
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.BTN_BILLNAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TSPage)
        Me.PanelControl1.Controls.Add(Me.PreviewOnTab)
        Me.PanelControl1.Controls.Add(Me.PRINTING)
        Me.PanelControl1.Controls.Add(Me.Preview)
        Me.PanelControl1.Controls.Add(Me.CMIZoomout007)
        Me.PanelControl1.Controls.Add(Me.CMIZoomin007)
        Me.PanelControl1.Controls.Add(Me.TVNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(972, 34)
        Me.PanelControl1.TabIndex = 40
        '
        'BTN_BILLNAME
        '
        Me.BTN_BILLNAME.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_BILLNAME.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.BTN_BILLNAME.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_BILLNAME.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_BILLNAME.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTN_BILLNAME.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_BILLNAME.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_BILLNAME.Location = New System.Drawing.Point(468, 0)
        Me.BTN_BILLNAME.Name = "BTN_BILLNAME"
        Me.BTN_BILLNAME.Size = New System.Drawing.Size(251, 34)
        Me.BTN_BILLNAME.TabIndex = 15
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoEllipsis = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl2.Location = New System.Drawing.Point(719, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(42, 34)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "Page "
        '
        'TSPage
        '
        Me.TSPage.Dock = System.Windows.Forms.DockStyle.Right
        Me.TSPage.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSPage.FormattingEnabled = True
        Me.TSPage.Location = New System.Drawing.Point(761, 0)
        Me.TSPage.Name = "TSPage"
        Me.TSPage.Size = New System.Drawing.Size(41, 33)
        Me.TSPage.TabIndex = 12
        '
        'PreviewOnTab
        '
        Me.PreviewOnTab.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PreviewOnTab.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewOnTab.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PreviewOnTab.Appearance.Image = CType(resources.GetObject("PreviewOnTab.Appearance.Image"), System.Drawing.Image)
        Me.PreviewOnTab.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PreviewOnTab.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PreviewOnTab.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PreviewOnTab.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PreviewOnTab.Dock = System.Windows.Forms.DockStyle.Left
        Me.PreviewOnTab.Location = New System.Drawing.Point(349, 0)
        Me.PreviewOnTab.Name = "PreviewOnTab"
        Me.PreviewOnTab.Size = New System.Drawing.Size(119, 34)
        Me.PreviewOnTab.TabIndex = 10
        Me.PreviewOnTab.Text = "Show On Tab"
        '
        'PRINTING
        '
        Me.PRINTING.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PRINTING.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINTING.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PRINTING.Appearance.Image = CType(resources.GetObject("PRINTING.Appearance.Image"), System.Drawing.Image)
        Me.PRINTING.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PRINTING.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PRINTING.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PRINTING.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PRINTING.Dock = System.Windows.Forms.DockStyle.Left
        Me.PRINTING.Location = New System.Drawing.Point(286, 0)
        Me.PRINTING.Name = "PRINTING"
        Me.PRINTING.Size = New System.Drawing.Size(63, 34)
        Me.PRINTING.TabIndex = 9
        Me.PRINTING.Text = "Print"
        '
        'Preview
        '
        Me.Preview.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Preview.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Preview.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Preview.Appearance.Image = CType(resources.GetObject("Preview.Appearance.Image"), System.Drawing.Image)
        Me.Preview.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Preview.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Preview.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.Preview.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Preview.Dock = System.Windows.Forms.DockStyle.Left
        Me.Preview.Location = New System.Drawing.Point(216, 0)
        Me.Preview.Name = "Preview"
        Me.Preview.Size = New System.Drawing.Size(70, 34)
        Me.Preview.TabIndex = 8
        Me.Preview.Text = "Show"
        '
        'CMIZoomout007
        '
        Me.CMIZoomout007.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMIZoomout007.Appearance.Image = CType(resources.GetObject("CMIZoomout007.Appearance.Image"), System.Drawing.Image)
        Me.CMIZoomout007.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CMIZoomout007.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CMIZoomout007.AutoEllipsis = True
        Me.CMIZoomout007.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.CMIZoomout007.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMIZoomout007.Location = New System.Drawing.Point(802, 0)
        Me.CMIZoomout007.Name = "CMIZoomout007"
        Me.CMIZoomout007.Size = New System.Drawing.Size(79, 34)
        Me.CMIZoomout007.TabIndex = 6
        Me.CMIZoomout007.Text = "Zoom In"
        '
        'CMIZoomin007
        '
        Me.CMIZoomin007.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMIZoomin007.Appearance.Image = CType(resources.GetObject("CMIZoomin007.Appearance.Image"), System.Drawing.Image)
        Me.CMIZoomin007.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CMIZoomin007.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CMIZoomin007.AutoEllipsis = True
        Me.CMIZoomin007.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.CMIZoomin007.Dock = System.Windows.Forms.DockStyle.Right
        Me.CMIZoomin007.Location = New System.Drawing.Point(881, 0)
        Me.CMIZoomin007.Name = "CMIZoomin007"
        Me.CMIZoomin007.Size = New System.Drawing.Size(91, 34)
        Me.CMIZoomin007.TabIndex = 5
        Me.CMIZoomin007.Text = "Zoom Out"
        '
        'TVNo
        '
        Me.TVNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.TVNo.Location = New System.Drawing.Point(33, 0)
        Me.TVNo.Name = "TVNo"
        Me.TVNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVNo.Properties.Appearance.Options.UseFont = True
        Me.TVNo.Size = New System.Drawing.Size(183, 32)
        Me.TVNo.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoEllipsis = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(33, 34)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "VNo "
        '
        'PNL_Left
        '
        Me.PNL_Left.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PNL_Left.Controls.Add(Me.TreeView)
        Me.PNL_Left.Controls.Add(Me.LeftBottomPanel)
        Me.PNL_Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.PNL_Left.Location = New System.Drawing.Point(0, 38)
        Me.PNL_Left.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PNL_Left.Name = "PNL_Left"
        Me.PNL_Left.Size = New System.Drawing.Size(291, 488)
        Me.PNL_Left.TabIndex = 10
        '
        'TreeView
        '
        Me.TreeView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView.Indent = 20
        Me.TreeView.ItemHeight = 20
        Me.TreeView.Location = New System.Drawing.Point(2, 2)
        Me.TreeView.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.Size = New System.Drawing.Size(287, 341)
        Me.TreeView.TabIndex = 8
        '
        'LeftBottomPanel
        '
        Me.LeftBottomPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.LeftBottomPanel.Appearance.Options.UseBackColor = True
        Me.LeftBottomPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LeftBottomPanel.Controls.Add(Me.BTNToolTip)
        Me.LeftBottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LeftBottomPanel.Location = New System.Drawing.Point(2, 343)
        Me.LeftBottomPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LeftBottomPanel.Name = "LeftBottomPanel"
        Me.LeftBottomPanel.Size = New System.Drawing.Size(287, 143)
        Me.LeftBottomPanel.TabIndex = 7
        '
        'BTNToolTip
        '
        Me.BTNToolTip.BackColor = System.Drawing.Color.White
        Me.BTNToolTip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNToolTip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNToolTip.FlatAppearance.BorderSize = 0
        Me.BTNToolTip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNToolTip.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNToolTip.ForeColor = System.Drawing.Color.Black
        Me.BTNToolTip.Location = New System.Drawing.Point(0, 0)
        Me.BTNToolTip.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BTNToolTip.Name = "BTNToolTip"
        Me.BTNToolTip.Size = New System.Drawing.Size(287, 143)
        Me.BTNToolTip.TabIndex = 0
        Me.BTNToolTip.Text = "Tips"
        Me.BTNToolTip.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BTNToolTip.UseVisualStyleBackColor = False
        '
        'CMSHeader
        '
        Me.CMSHeader.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.CMSHeader.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMINewline, Me.CMIPasteline})
        Me.CMSHeader.Name = "CMSHeader"
        Me.CMSHeader.Size = New System.Drawing.Size(130, 48)
        '
        'CMINewline
        '
        Me.CMINewline.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMINewline.Name = "CMINewline"
        Me.CMINewline.Size = New System.Drawing.Size(129, 22)
        Me.CMINewline.Text = "New Line"
        '
        'CMIPasteline
        '
        Me.CMIPasteline.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIPasteline.Name = "CMIPasteline"
        Me.CMIPasteline.Size = New System.Drawing.Size(129, 22)
        Me.CMIPasteline.Text = "Paste Line"
        '
        'CMSLine
        '
        Me.CMSLine.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.CMSLine.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMINewfield, Me.CMIDuplicateline, Me.CMIDeleteline, Me.CMICopyline, Me.CMILMoveup, Me.CMILMovedown})
        Me.CMSLine.Name = "Header"
        Me.CMSLine.Size = New System.Drawing.Size(152, 136)
        '
        'CMINewfield
        '
        Me.CMINewfield.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMINewfield.Name = "CMINewfield"
        Me.CMINewfield.Size = New System.Drawing.Size(151, 22)
        Me.CMINewfield.Text = "New Field"
        '
        'CMIDuplicateline
        '
        Me.CMIDuplicateline.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIDuplicateline.Name = "CMIDuplicateline"
        Me.CMIDuplicateline.Size = New System.Drawing.Size(151, 22)
        Me.CMIDuplicateline.Text = "Duplicate Line"
        '
        'CMIDeleteline
        '
        Me.CMIDeleteline.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIDeleteline.Name = "CMIDeleteline"
        Me.CMIDeleteline.Size = New System.Drawing.Size(151, 22)
        Me.CMIDeleteline.Text = "Delete Line"
        '
        'CMICopyline
        '
        Me.CMICopyline.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMICopyline.Name = "CMICopyline"
        Me.CMICopyline.Size = New System.Drawing.Size(151, 22)
        Me.CMICopyline.Text = "Copy Line"
        '
        'CMILMoveup
        '
        Me.CMILMoveup.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMILMoveup.Name = "CMILMoveup"
        Me.CMILMoveup.Size = New System.Drawing.Size(151, 22)
        Me.CMILMoveup.Text = "Move Up"
        '
        'CMILMovedown
        '
        Me.CMILMovedown.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMILMovedown.Name = "CMILMovedown"
        Me.CMILMovedown.Size = New System.Drawing.Size(151, 22)
        Me.CMILMovedown.Text = "Move Down"
        '
        'CMIBill
        '
        Me.CMIBill.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMIBill.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMINewbill, Me.CMIOpenbill, Me.CMIDuplicateBill, Me.CMIRefresh, Me.CMIDeletebill, Me.CMIUnSetExceptthis, Me.CMIExportto, Me.CMIImportfrom, Me.CMIReplace})
        Me.CMIBill.Name = "Header"
        Me.CMIBill.Size = New System.Drawing.Size(163, 202)
        '
        'CMINewbill
        '
        Me.CMINewbill.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMINewbill.Name = "CMINewbill"
        Me.CMINewbill.Size = New System.Drawing.Size(162, 22)
        Me.CMINewbill.Text = "New Bill"
        '
        'CMIOpenbill
        '
        Me.CMIOpenbill.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIOpenbill.Name = "CMIOpenbill"
        Me.CMIOpenbill.Size = New System.Drawing.Size(162, 22)
        Me.CMIOpenbill.Text = "Open Bill"
        '
        'CMIDuplicateBill
        '
        Me.CMIDuplicateBill.Name = "CMIDuplicateBill"
        Me.CMIDuplicateBill.Size = New System.Drawing.Size(162, 22)
        Me.CMIDuplicateBill.Text = "Duplicate Bill"
        '
        'CMIRefresh
        '
        Me.CMIRefresh.Name = "CMIRefresh"
        Me.CMIRefresh.Size = New System.Drawing.Size(162, 22)
        Me.CMIRefresh.Text = "Refresh"
        '
        'CMIDeletebill
        '
        Me.CMIDeletebill.Name = "CMIDeletebill"
        Me.CMIDeletebill.Size = New System.Drawing.Size(162, 22)
        Me.CMIDeletebill.Text = "Delete Bill"
        '
        'CMIUnSetExceptthis
        '
        Me.CMIUnSetExceptthis.Name = "CMIUnSetExceptthis"
        Me.CMIUnSetExceptthis.Size = New System.Drawing.Size(162, 22)
        Me.CMIUnSetExceptthis.Text = "UnSetExceptthis"
        '
        'CMIExportto
        '
        Me.CMIExportto.Name = "CMIExportto"
        Me.CMIExportto.Size = New System.Drawing.Size(162, 22)
        Me.CMIExportto.Text = "Exportto"
        '
        'CMIImportfrom
        '
        Me.CMIImportfrom.Name = "CMIImportfrom"
        Me.CMIImportfrom.Size = New System.Drawing.Size(162, 22)
        Me.CMIImportfrom.Text = "Importfrom"
        '
        'CMIReplace
        '
        Me.CMIReplace.Name = "CMIReplace"
        Me.CMIReplace.Size = New System.Drawing.Size(162, 22)
        Me.CMIReplace.Text = "Replace"
        '
        'CMSField
        '
        Me.CMSField.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.CMSField.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMIDeletefield, Me.CMIDuplicatefield, Me.CMIFMoveup, Me.CMIFMovedown})
        Me.CMSField.Name = "CMSHeader"
        Me.CMSField.Size = New System.Drawing.Size(155, 92)
        '
        'CMIDeletefield
        '
        Me.CMIDeletefield.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIDeletefield.Name = "CMIDeletefield"
        Me.CMIDeletefield.Size = New System.Drawing.Size(154, 22)
        Me.CMIDeletefield.Text = "Delete Field"
        '
        'CMIDuplicatefield
        '
        Me.CMIDuplicatefield.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIDuplicatefield.Name = "CMIDuplicatefield"
        Me.CMIDuplicatefield.Size = New System.Drawing.Size(154, 22)
        Me.CMIDuplicatefield.Text = "Duplicate Field"
        '
        'CMIFMoveup
        '
        Me.CMIFMoveup.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIFMoveup.Name = "CMIFMoveup"
        Me.CMIFMoveup.Size = New System.Drawing.Size(154, 22)
        Me.CMIFMoveup.Text = "Move Up"
        '
        'CMIFMovedown
        '
        Me.CMIFMovedown.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIFMovedown.Name = "CMIFMovedown"
        Me.CMIFMovedown.Size = New System.Drawing.Size(154, 22)
        Me.CMIFMovedown.Text = "Move Down"
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.BackColor = System.Drawing.Color.White
        Me.PropertyGrid1.CategoryForeColor = System.Drawing.Color.Black
        Me.PropertyGrid1.CommandsBackColor = System.Drawing.Color.White
        Me.PropertyGrid1.CommandsDisabledLinkColor = System.Drawing.Color.White
        Me.PropertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGrid1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid1.HelpBackColor = System.Drawing.Color.White
        Me.PropertyGrid1.HelpForeColor = System.Drawing.Color.Black
        Me.PropertyGrid1.Location = New System.Drawing.Point(0, 0)
        Me.PropertyGrid1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.Size = New System.Drawing.Size(333, 488)
        Me.PropertyGrid1.TabIndex = 2
        '
        'PNL_Right
        '
        Me.PNL_Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PNL_Right.Controls.Add(Me.PropertyGrid1)
        Me.PNL_Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.PNL_Right.Location = New System.Drawing.Point(643, 38)
        Me.PNL_Right.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PNL_Right.Name = "PNL_Right"
        Me.PNL_Right.Size = New System.Drawing.Size(333, 488)
        Me.PNL_Right.TabIndex = 11
        '
        'CMSZoom
        '
        Me.CMSZoom.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMSZoom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMIZoomin, Me.CMIZoomout, Me.CMIExit})
        Me.CMSZoom.Name = "Header"
        Me.CMSZoom.Size = New System.Drawing.Size(129, 70)
        '
        'CMIZoomin
        '
        Me.CMIZoomin.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIZoomin.Name = "CMIZoomin"
        Me.CMIZoomin.Size = New System.Drawing.Size(128, 22)
        Me.CMIZoomin.Text = "Zoom In"
        '
        'CMIZoomout
        '
        Me.CMIZoomout.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CMIZoomout.Name = "CMIZoomout"
        Me.CMIZoomout.Size = New System.Drawing.Size(128, 22)
        Me.CMIZoomout.Text = "Zoom Out"
        '
        'CMIExit
        '
        Me.CMIExit.Name = "CMIExit"
        Me.CMIExit.Size = New System.Drawing.Size(128, 22)
        Me.CMIExit.Text = "Exit"
        '
        'PRINTTEXT
        '
        Me.PRINTTEXT.BackColor = System.Drawing.Color.White
        Me.PRINTTEXT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PRINTTEXT.ContextMenuStrip = Me.CMSZoom
        Me.PRINTTEXT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PRINTTEXT.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINTTEXT.Location = New System.Drawing.Point(291, 38)
        Me.PRINTTEXT.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PRINTTEXT.Name = "PRINTTEXT"
        Me.PRINTTEXT.ReadOnly = True
        Me.PRINTTEXT.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.PRINTTEXT.Size = New System.Drawing.Size(352, 488)
        Me.PRINTTEXT.TabIndex = 12
        Me.PRINTTEXT.Text = ""
        '
        'EVSANO_Voucher
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(976, 526)
        Me.Controls.Add(Me.PRINTTEXT)
        Me.Controls.Add(Me.PNL_Right)
        Me.Controls.Add(Me.PNL_Left)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "EVSANO_Voucher"
        Me.Text = "EVSANO_Voucher"
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TVNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNL_Left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Left.ResumeLayout(False)
        CType(Me.LeftBottomPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LeftBottomPanel.ResumeLayout(False)
        Me.CMSHeader.ResumeLayout(False)
        Me.CMSLine.ResumeLayout(False)
        Me.CMIBill.ResumeLayout(False)
        Me.CMSField.ResumeLayout(False)
        CType(Me.PNL_Right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Right.ResumeLayout(False)
        Me.CMSZoom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
