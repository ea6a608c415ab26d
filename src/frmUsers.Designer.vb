<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsers
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PANEL = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_RemoveImage = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.USERTAB = New System.Windows.Forms.TabPage()
        Me.BTN_NEWUSER = New System.Windows.Forms.Button()
        Me.U_DGV = New System.Windows.Forms.DataGridView()
        Me.USERNAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USERTYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UPASSWORD = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.USERTYPETAB = New System.Windows.Forms.TabPage()
        Me.BTN_USERTYPE = New System.Windows.Forms.Button()
        Me.UR_DGV = New System.Windows.Forms.DataGridView()
        Me.UR_USERTYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UR_STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UR_DATA = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.UR_RIGHTS = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Change = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.USERTAB.SuspendLayout()
        CType(Me.U_DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.USERTYPETAB.SuspendLayout()
        CType(Me.UR_DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL
        '
        Me.PANEL.BackgroundImage = Global.SelnoNix.My.Resources.Resources.mnu_back
        Me.PANEL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PANEL.Location = New System.Drawing.Point(2, 596)
        Me.PANEL.Name = "PANEL"
        Me.PANEL.Size = New System.Drawing.Size(623, 14)
        Me.PANEL.TabIndex = 32
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.BackColor = System.Drawing.Color.BurlyWood
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(623, 0)
        Me.Panel1.TabIndex = 12
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_RemoveImage})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(154, 26)
        '
        'BTN_RemoveImage
        '
        Me.BTN_RemoveImage.Name = "BTN_RemoveImage"
        Me.BTN_RemoveImage.Size = New System.Drawing.Size(153, 22)
        Me.BTN_RemoveImage.Text = "Remove Image"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.USERTAB)
        Me.TabControl1.Controls.Add(Me.USERTYPETAB)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Californian FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(78, 30)
        Me.TabControl1.Location = New System.Drawing.Point(2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(623, 594)
        Me.TabControl1.TabIndex = 44
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNDelete})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(108, 26)
        '
        'BTNDelete
        '
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(107, 22)
        Me.BTNDelete.Text = "Delete"
        '
        'USERTAB
        '
        Me.USERTAB.BackColor = System.Drawing.SystemColors.Window
        Me.USERTAB.Controls.Add(Me.BTN_NEWUSER)
        Me.USERTAB.Controls.Add(Me.U_DGV)
        Me.USERTAB.Location = New System.Drawing.Point(4, 34)
        Me.USERTAB.Name = "USERTAB"
        Me.USERTAB.Size = New System.Drawing.Size(615, 556)
        Me.USERTAB.TabIndex = 5
        Me.USERTAB.Text = "F3.User"
        Me.USERTAB.UseVisualStyleBackColor = True
        '
        'BTN_NEWUSER
        '
        Me.BTN_NEWUSER.BackColor = System.Drawing.Color.BurlyWood
        Me.BTN_NEWUSER.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTN_NEWUSER.Font = New System.Drawing.Font("Californian FB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_NEWUSER.ForeColor = System.Drawing.Color.Black
        Me.BTN_NEWUSER.Location = New System.Drawing.Point(481, 1)
        Me.BTN_NEWUSER.Name = "BTN_NEWUSER"
        Me.BTN_NEWUSER.Size = New System.Drawing.Size(105, 35)
        Me.BTN_NEWUSER.TabIndex = 7
        Me.BTN_NEWUSER.Text = "&Newuser"
        Me.BTN_NEWUSER.UseVisualStyleBackColor = False
        '
        'U_DGV
        '
        Me.U_DGV.AllowUserToAddRows = False
        Me.U_DGV.BackgroundColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Californian FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.U_DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.U_DGV.ColumnHeadersHeight = 35
        Me.U_DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.USERNAME, Me.UserAccount, Me.USERTYPE, Me.UPASSWORD})
        Me.U_DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.U_DGV.Location = New System.Drawing.Point(0, 0)
        Me.U_DGV.Name = "U_DGV"
        Me.U_DGV.RowHeadersVisible = False
        Me.U_DGV.RowTemplate.Height = 35
        Me.U_DGV.Size = New System.Drawing.Size(615, 556)
        Me.U_DGV.TabIndex = 6
        '
        'USERNAME
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.USERNAME.DefaultCellStyle = DataGridViewCellStyle5
        Me.USERNAME.HeaderText = "Username"
        Me.USERNAME.Name = "USERNAME"
        Me.USERNAME.ReadOnly = True
        Me.USERNAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.USERNAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.USERNAME.Width = 180
        '
        'UserAccount
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.UserAccount.DefaultCellStyle = DataGridViewCellStyle6
        Me.UserAccount.HeaderText = "Account"
        Me.UserAccount.Name = "UserAccount"
        Me.UserAccount.ReadOnly = True
        Me.UserAccount.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UserAccount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'USERTYPE
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.USERTYPE.DefaultCellStyle = DataGridViewCellStyle7
        Me.USERTYPE.HeaderText = "Type"
        Me.USERTYPE.Name = "USERTYPE"
        Me.USERTYPE.ReadOnly = True
        Me.USERTYPE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.USERTYPE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UPASSWORD
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        Me.UPASSWORD.DefaultCellStyle = DataGridViewCellStyle8
        Me.UPASSWORD.FillWeight = 200.0!
        Me.UPASSWORD.HeaderText = "Password"
        Me.UPASSWORD.Name = "UPASSWORD"
        Me.UPASSWORD.ReadOnly = True
        Me.UPASSWORD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'USERTYPETAB
        '
        Me.USERTYPETAB.Controls.Add(Me.BTN_USERTYPE)
        Me.USERTYPETAB.Controls.Add(Me.UR_DGV)
        Me.USERTYPETAB.Location = New System.Drawing.Point(4, 34)
        Me.USERTYPETAB.Name = "USERTYPETAB"
        Me.USERTYPETAB.Padding = New System.Windows.Forms.Padding(3)
        Me.USERTYPETAB.Size = New System.Drawing.Size(615, 556)
        Me.USERTYPETAB.TabIndex = 7
        Me.USERTYPETAB.Text = "F4.Usertype"
        Me.USERTYPETAB.UseVisualStyleBackColor = True
        '
        'BTN_USERTYPE
        '
        Me.BTN_USERTYPE.BackColor = System.Drawing.Color.BurlyWood
        Me.BTN_USERTYPE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTN_USERTYPE.Font = New System.Drawing.Font("Californian FB", 13.0!)
        Me.BTN_USERTYPE.ForeColor = System.Drawing.Color.Black
        Me.BTN_USERTYPE.Location = New System.Drawing.Point(461, 6)
        Me.BTN_USERTYPE.Name = "BTN_USERTYPE"
        Me.BTN_USERTYPE.Size = New System.Drawing.Size(123, 34)
        Me.BTN_USERTYPE.TabIndex = 8
        Me.BTN_USERTYPE.Text = "&Newusertype"
        Me.BTN_USERTYPE.UseVisualStyleBackColor = False
        '
        'UR_DGV
        '
        Me.UR_DGV.AllowUserToAddRows = False
        Me.UR_DGV.BackgroundColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Californian FB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UR_DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.UR_DGV.ColumnHeadersHeight = 35
        Me.UR_DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UR_USERTYPE, Me.UR_STATUS, Me.UR_DATA, Me.UR_RIGHTS})
        Me.UR_DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UR_DGV.Location = New System.Drawing.Point(3, 3)
        Me.UR_DGV.Name = "UR_DGV"
        Me.UR_DGV.RowHeadersVisible = False
        Me.UR_DGV.RowTemplate.Height = 35
        Me.UR_DGV.Size = New System.Drawing.Size(609, 550)
        Me.UR_DGV.TabIndex = 7
        '
        'UR_USERTYPE
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.UR_USERTYPE.DefaultCellStyle = DataGridViewCellStyle10
        Me.UR_USERTYPE.HeaderText = "Usertype"
        Me.UR_USERTYPE.Name = "UR_USERTYPE"
        Me.UR_USERTYPE.ReadOnly = True
        Me.UR_USERTYPE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UR_USERTYPE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        Me.UR_USERTYPE.Width = 180
        '
        'UR_STATUS
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.UR_STATUS.DefaultCellStyle = DataGridViewCellStyle11
        Me.UR_STATUS.HeaderText = "Status"
        Me.UR_STATUS.Name = "UR_STATUS"
        Me.UR_STATUS.ReadOnly = True
        Me.UR_STATUS.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UR_STATUS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        Me.UR_STATUS.Width = 90
        '
        'UR_DATA
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        Me.UR_DATA.DefaultCellStyle = DataGridViewCellStyle2
        Me.UR_DATA.HeaderText = "Data"
        Me.UR_DATA.Name = "UR_DATA"
        Me.UR_DATA.ReadOnly = True
        Me.UR_DATA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UR_DATA.Width = 95
        '
        'UR_RIGHTS
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        Me.UR_RIGHTS.DefaultCellStyle = DataGridViewCellStyle3
        Me.UR_RIGHTS.FillWeight = 200.0!
        Me.UR_RIGHTS.HeaderText = "Rights"
        Me.UR_RIGHTS.Name = "UR_RIGHTS"
        Me.UR_RIGHTS.ReadOnly = True
        Me.UR_RIGHTS.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UR_RIGHTS.Width = 95
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Change})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(116, 26)
        '
        'Change
        '
        Me.Change.Name = "Change"
        Me.Change.Size = New System.Drawing.Size(115, 22)
        Me.Change.Text = "Change"
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn1.HeaderText = "USERNAME"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn2.HeaderText = "ACCOUNT"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn3.HeaderText = "TYPE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn4.HeaderText = "USERTYPE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn5.HeaderText = "STATUS"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn6.HeaderText = "DATA"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 95
        '
        'frmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(627, 612)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PANEL)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MASTER_COMPANY"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.USERTAB.ResumeLayout(False)
        CType(Me.U_DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.USERTYPETAB.ResumeLayout(False)
        CType(Me.UR_DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PANEL As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTN_RemoveImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents USERTAB As System.Windows.Forms.TabPage
    Friend WithEvents BTN_NEWUSER As System.Windows.Forms.Button
    Friend WithEvents U_DGV As System.Windows.Forms.DataGridView
    Friend WithEvents USERNAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USERTYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UPASSWORD As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents USERTYPETAB As System.Windows.Forms.TabPage
    Friend WithEvents BTN_USERTYPE As System.Windows.Forms.Button
    Friend WithEvents UR_DGV As System.Windows.Forms.DataGridView
    Friend WithEvents UR_USERTYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UR_STATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UR_DATA As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents UR_RIGHTS As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Change As System.Windows.Forms.ToolStripMenuItem
End Class
