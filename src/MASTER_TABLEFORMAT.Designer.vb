<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MASTER_TABLEFORMAT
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Itemname = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Itemcategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.Itemtype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.GC = New DevExpress.XtraEditors.GroupControl()
        Me.Product = New DevExpress.XtraEditors.LabelControl()
        Me.CenterPanel = New DevExpress.XtraEditors.PanelControl()
        Me.GV = New SelnoNix.MyDataGridView()
        Me.WeightFrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeightTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wastages = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MakingCharge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeleteButton = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.CMS_Server.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC.SuspendLayout()
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CenterPanel.SuspendLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BW1
        '
        '
        'CMS_Server
        '
        Me.CMS_Server.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_LOADSERVER})
        Me.CMS_Server.Name = "CMS"
        Me.CMS_Server.Size = New System.Drawing.Size(136, 26)
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'Timer1
        '
        '
        'GroupControl2
        '
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.PanelControl1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(590, 26)
        Me.GroupControl2.TabIndex = 55
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.AutoSize = True
        Me.PanelControl1.Controls.Add(Me.Itemname)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.Itemcategory)
        Me.PanelControl1.Controls.Add(Me.LabelControl28)
        Me.PanelControl1.Controls.Add(Me.Itemtype)
        Me.PanelControl1.Controls.Add(Me.LabelControl29)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(590, 26)
        Me.PanelControl1.TabIndex = 15
        '
        'Itemname
        '
        Me.Itemname.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemname.EditValue = ""
        Me.Itemname.Location = New System.Drawing.Point(382, 2)
        Me.Itemname.Name = "Itemname"
        Me.Itemname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemname.Properties.Appearance.Options.UseFont = True
        Me.Itemname.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Itemname.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemname.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Itemname.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Itemname.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemname.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Itemname.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.Itemname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemname.Size = New System.Drawing.Size(206, 22)
        Me.Itemname.TabIndex = 62
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl11.Location = New System.Drawing.Point(317, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 22)
        Me.LabelControl11.TabIndex = 61
        Me.LabelControl11.Text = "Item Name:"
        '
        'Itemcategory
        '
        Me.Itemcategory.Dock = System.Windows.Forms.DockStyle.Left
        Me.Itemcategory.Location = New System.Drawing.Point(168, 2)
        Me.Itemcategory.Name = "Itemcategory"
        Me.Itemcategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemcategory.Properties.Appearance.Options.UseFont = True
        Me.Itemcategory.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Itemcategory.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemcategory.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.Itemcategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemcategory.Properties.DisplayFormat.FormatString = "d"
        Me.Itemcategory.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemcategory.Properties.EditFormat.FormatString = "d"
        Me.Itemcategory.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemcategory.Size = New System.Drawing.Size(149, 22)
        Me.Itemcategory.TabIndex = 59
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl28.Location = New System.Drawing.Point(114, 2)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(54, 22)
        Me.LabelControl28.TabIndex = 58
        Me.LabelControl28.Text = "Category:"
        '
        'Itemtype
        '
        Me.Itemtype.Dock = System.Windows.Forms.DockStyle.Left
        Me.Itemtype.EditValue = ""
        Me.Itemtype.Location = New System.Drawing.Point(34, 2)
        Me.Itemtype.Name = "Itemtype"
        Me.Itemtype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemtype.Properties.Appearance.Options.UseFont = True
        Me.Itemtype.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Itemtype.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemtype.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Itemtype.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Itemtype.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemtype.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Itemtype.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.Itemtype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemtype.Properties.Items.AddRange(New Object() {"GOLD", "SILVER"})
        Me.Itemtype.Size = New System.Drawing.Size(80, 22)
        Me.Itemtype.TabIndex = 55
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl29.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(32, 22)
        Me.LabelControl29.TabIndex = 57
        Me.LabelControl29.Text = "Type:"
        '
        'GC
        '
        Me.GC.Controls.Add(Me.Product)
        Me.GC.Controls.Add(Me.CenterPanel)
        Me.GC.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Add New", Nothing)})
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.Location = New System.Drawing.Point(0, 26)
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(590, 347)
        Me.GC.TabIndex = 56
        '
        'Product
        '
        Me.Product.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Product.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Product.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Product.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Product.Location = New System.Drawing.Point(58, 0)
        Me.Product.Name = "Product"
        Me.Product.Size = New System.Drawing.Size(528, 25)
        Me.Product.TabIndex = 137
        '
        'CenterPanel
        '
        Me.CenterPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.CenterPanel.Appearance.Options.UseBackColor = True
        Me.CenterPanel.AutoSize = True
        Me.CenterPanel.Controls.Add(Me.GV)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Location = New System.Drawing.Point(2, 26)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(586, 319)
        Me.CenterPanel.TabIndex = 15
        '
        'GV
        '
        Me.GV.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GV.AllowUserToAddRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightYellow
        Me.GV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.GV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GV.ColumnHeadersHeight = 33
        Me.GV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WeightFrom, Me.WeightTo, Me.Wastages, Me.MakingCharge, Me.DeleteButton})
        Me.GV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GV.GridColor = System.Drawing.Color.SteelBlue
        Me.GV.Location = New System.Drawing.Point(2, 2)
        Me.GV.Name = "GV"
        Me.GV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GV.RowHeadersVisible = False
        Me.GV.RowHeadersWidth = 50
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.GV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.GV.RowTemplate.Height = 20
        Me.GV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.GV.Size = New System.Drawing.Size(582, 315)
        Me.GV.TabIndex = 136
        '
        'WeightFrom
        '
        Me.WeightFrom.FillWeight = 25.0!
        Me.WeightFrom.HeaderText = "Wt From"
        Me.WeightFrom.Name = "WeightFrom"
        '
        'WeightTo
        '
        Me.WeightTo.FillWeight = 25.0!
        Me.WeightTo.HeaderText = "Upto"
        Me.WeightTo.Name = "WeightTo"
        '
        'Wastages
        '
        Me.Wastages.FillWeight = 25.0!
        Me.Wastages.HeaderText = "Wastages"
        Me.Wastages.Name = "Wastages"
        '
        'MakingCharge
        '
        Me.MakingCharge.FillWeight = 25.0!
        Me.MakingCharge.HeaderText = "Making Charge"
        Me.MakingCharge.Name = "MakingCharge"
        '
        'DeleteButton
        '
        Me.DeleteButton.FillWeight = 9.0!
        Me.DeleteButton.HeaderText = "Delete"
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DeleteButton.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'MASTER_TABLEFORMAT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(590, 373)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MASTER_TABLEFORMAT"
        Me.Text = "Master Tableformat"
        Me.CMS_Server.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC.ResumeLayout(False)
        Me.GC.PerformLayout()
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CenterPanel.ResumeLayout(False)
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Itemcategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemtype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GC As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CenterPanel As DevExpress.XtraEditors.PanelControl
    Public WithEvents GV As SelnoNix.MyDataGridView
    Friend WithEvents Product As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WeightFrom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeightTo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wastages As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MakingCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeleteButton As System.Windows.Forms.DataGridViewButtonColumn
End Class
