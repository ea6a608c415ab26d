<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DAYBOOKENTRY
    Inherits System.Windows.Forms.Form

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CenterPanel = New System.Windows.Forms.Panel()
        Me.SearchTXT = New System.Windows.Forms.TextBox()
        Me.dgvsearch = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNPrint_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LCredit = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TMessage = New System.Windows.Forms.Button()
        Me.BTNDelete = New System.Windows.Forms.Button()
        Me.BTNSave = New System.Windows.Forms.Button()
        Me.BTNEdit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LDebit = New System.Windows.Forms.Label()
        Me.LStatus = New System.Windows.Forms.Label()
        Me.Pgrid = New MyDGVSearch()
        Me.DEBITACCOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NARRATIONS = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.CenterPanel.SuspendLayout()
        CType(Me.dgvsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Pgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CenterPanel
        '
        Me.CenterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.CenterPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CenterPanel.Controls.Add(Me.SearchTXT)
        Me.CenterPanel.Controls.Add(Me.dgvsearch)
        Me.CenterPanel.Controls.Add(Me.Pgrid)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CenterPanel.Location = New System.Drawing.Point(0, 107)
        Me.CenterPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(1046, 500)
        Me.CenterPanel.TabIndex = 3
        '
        'SearchTXT
        '
        Me.SearchTXT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SearchTXT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTXT.Location = New System.Drawing.Point(0, 474)
        Me.SearchTXT.Name = "SearchTXT"
        Me.SearchTXT.Size = New System.Drawing.Size(945, 26)
        Me.SearchTXT.TabIndex = 51
        Me.SearchTXT.Text = "R"
        Me.SearchTXT.Visible = False
        '
        'dgvsearch
        '
        Me.dgvsearch.AllowUserToAddRows = False
        Me.dgvsearch.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvsearch.BackgroundColor = System.Drawing.Color.Honeydew
        Me.dgvsearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvsearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.dgvsearch.Location = New System.Drawing.Point(945, 0)
        Me.dgvsearch.Name = "dgvsearch"
        Me.dgvsearch.ReadOnly = True
        Me.dgvsearch.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvsearch.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvsearch.RowTemplate.Height = 18
        Me.dgvsearch.Size = New System.Drawing.Size(101, 500)
        Me.dgvsearch.TabIndex = 50
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNPrint_2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(100, 26)
        '
        'BTNPrint_2
        '
        Me.BTNPrint_2.Name = "BTNPrint_2"
        Me.BTNPrint_2.Size = New System.Drawing.Size(99, 22)
        Me.BTNPrint_2.Text = "Print"
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.TopPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopPanel.Controls.Add(Me.Panel3)
        Me.TopPanel.Controls.Add(Me.Panel1)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(1046, 107)
        Me.TopPanel.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Controls.Add(Me.LStatus)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.LDebit)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.LCredit)
        Me.Panel3.Controls.Add(Me.TDate)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 76)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1046, 31)
        Me.Panel3.TabIndex = 42
        '
        'LCredit
        '
        Me.LCredit.BackColor = System.Drawing.Color.Green
        Me.LCredit.Dock = System.Windows.Forms.DockStyle.Right
        Me.LCredit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCredit.ForeColor = System.Drawing.Color.White
        Me.LCredit.Location = New System.Drawing.Point(869, 0)
        Me.LCredit.Name = "LCredit"
        Me.LCredit.Size = New System.Drawing.Size(177, 31)
        Me.LCredit.TabIndex = 73
        Me.LCredit.Text = "0"
        Me.LCredit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDate
        '
        Me.TDate.CalendarFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.CalendarForeColor = System.Drawing.Color.Black
        Me.TDate.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TDate.CalendarTitleForeColor = System.Drawing.Color.Blue
        Me.TDate.CustomFormat = "dd-MMMM-yyyy, dddd"
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.TDate.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TDate.Location = New System.Drawing.Point(0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(353, 32)
        Me.TDate.TabIndex = 50
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.TMessage)
        Me.Panel1.Controls.Add(Me.BTNDelete)
        Me.Panel1.Controls.Add(Me.BTNSave)
        Me.Panel1.Controls.Add(Me.BTNEdit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1046, 76)
        Me.Panel1.TabIndex = 41
        '
        'TMessage
        '
        Me.TMessage.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.TMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TMessage.FlatAppearance.BorderSize = 0
        Me.TMessage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TMessage.Font = New System.Drawing.Font("Californian FB", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TMessage.ForeColor = System.Drawing.Color.Black
        Me.TMessage.Location = New System.Drawing.Point(115, 0)
        Me.TMessage.Name = "TMessage"
        Me.TMessage.Size = New System.Drawing.Size(705, 76)
        Me.TMessage.TabIndex = 73
        Me.TMessage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TMessage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TMessage.UseVisualStyleBackColor = True
        '
        'BTNDelete
        '
        Me.BTNDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BTNDelete.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNDelete.FlatAppearance.BorderSize = 0
        Me.BTNDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BTNDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNDelete.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDelete.ForeColor = System.Drawing.Color.Black
        Me.BTNDelete.Image = My.Resources.Resources.d_delete
        Me.BTNDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNDelete.Location = New System.Drawing.Point(0, 0)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(115, 76)
        Me.BTNDelete.TabIndex = 72
        Me.BTNDelete.Text = "&Delete (ctrl+d)"
        Me.BTNDelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTNDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTNDelete.UseVisualStyleBackColor = True
        '
        'BTNSave
        '
        Me.BTNSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.FlatAppearance.BorderSize = 0
        Me.BTNSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BTNSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNSave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.ForeColor = System.Drawing.Color.Black
        Me.BTNSave.Image = My.Resources.Resources.d_Save
        Me.BTNSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSave.Location = New System.Drawing.Point(820, 0)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(106, 76)
        Me.BTNSave.TabIndex = 70
        Me.BTNSave.Text = "Save (Ctrl+S)"
        Me.BTNSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTNSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTNSave.UseVisualStyleBackColor = True
        '
        'BTNEdit
        '
        Me.BTNEdit.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNEdit.FlatAppearance.BorderSize = 0
        Me.BTNEdit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BTNEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNEdit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNEdit.ForeColor = System.Drawing.Color.Black
        Me.BTNEdit.Image = My.Resources.Resources.d_edit
        Me.BTNEdit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNEdit.Location = New System.Drawing.Point(926, 0)
        Me.BTNEdit.Name = "BTNEdit"
        Me.BTNEdit.Size = New System.Drawing.Size(120, 76)
        Me.BTNEdit.TabIndex = 68
        Me.BTNEdit.Text = "Edit    (Ctrl+E)"
        Me.BTNEdit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTNEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTNEdit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(806, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 31)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Credit:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(599, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 31)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Debit:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LDebit
        '
        Me.LDebit.BackColor = System.Drawing.Color.Red
        Me.LDebit.Dock = System.Windows.Forms.DockStyle.Right
        Me.LDebit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDebit.ForeColor = System.Drawing.Color.White
        Me.LDebit.Location = New System.Drawing.Point(662, 0)
        Me.LDebit.Name = "LDebit"
        Me.LDebit.Size = New System.Drawing.Size(144, 31)
        Me.LDebit.TabIndex = 75
        Me.LDebit.Text = "0"
        Me.LDebit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Transparent
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(353, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(246, 31)
        Me.LStatus.TabIndex = 77
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pgrid
        '
        Me.Pgrid.AllowUserToAddRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightYellow
        Me.Pgrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Pgrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Pgrid.BackgroundColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Pgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Pgrid.ColumnHeadersHeight = 30
        Me.Pgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Pgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DEBITACCOUNT, Me.Debit, Me.Credit, Me.NARRATIONS})
        Me.Pgrid.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Pgrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pgrid.GridColor = System.Drawing.Color.Green
        Me.Pgrid.Location = New System.Drawing.Point(0, 0)
        Me.Pgrid.Name = "Pgrid"
        Me.Pgrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pgrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Pgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Pgrid.RowHeadersWidth = 45
        Me.Pgrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        Me.Pgrid.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.Pgrid.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.Pgrid.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.Pgrid.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.White
        Me.Pgrid.RowTemplate.Height = 25
        Me.Pgrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Pgrid.Size = New System.Drawing.Size(1046, 500)
        Me.Pgrid.TabIndex = 49
        '
        'DEBITACCOUNT
        '
        Me.DEBITACCOUNT.HeaderText = "Particular"
        Me.DEBITACCOUNT.Name = "DEBITACCOUNT"
        '
        'Debit
        '
        Me.Debit.HeaderText = "Debit"
        Me.Debit.Name = "Debit"
        '
        'Credit
        '
        Me.Credit.HeaderText = "Credit"
        Me.Credit.Name = "Credit"
        '
        'NARRATIONS
        '
        Me.NARRATIONS.HeaderText = "Narrations"
        Me.NARRATIONS.Name = "NARRATIONS"
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn2.HeaderText = "CID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 113
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn3.HeaderText = "PID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 112
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn4.HeaderText = "TowardVNO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 250
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Pending Amount"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "Received Amount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 113
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "ChequeNo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 112
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "BankName"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 113
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "CollectionDate"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.Width = 112
        '
        'DAYBOOKENTRY
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Azure
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(1046, 607)
        Me.Controls.Add(Me.CenterPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.Font = New System.Drawing.Font("Californian FB", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DAYBOOKENTRY"
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.CenterPanel.ResumeLayout(False)
        Me.CenterPanel.PerformLayout()
        CType(Me.dgvsearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TopPanel.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Pgrid, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CenterPanel As System.Windows.Forms.Panel
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNPrint_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SearchTXT As System.Windows.Forms.TextBox
    Public WithEvents dgvsearch As System.Windows.Forms.DataGridView
    Public WithEvents Pgrid As MyDGVSearch
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BTNSave As System.Windows.Forms.Button
    Friend WithEvents BTNEdit As System.Windows.Forms.Button
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents BTNDelete As System.Windows.Forms.Button
    Friend WithEvents LCredit As System.Windows.Forms.Label
    Friend WithEvents TMessage As System.Windows.Forms.Button
    Friend WithEvents DEBITACCOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NARRATIONS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LDebit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LStatus As System.Windows.Forms.Label
End Class
