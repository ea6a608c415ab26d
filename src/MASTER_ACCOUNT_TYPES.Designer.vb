<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MASTER_ACCOUNT_TYPES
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_Company = New System.Windows.Forms.ContextMenuStrip()
        Me.BTNTemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNSetdefaultthis = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNSetdefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNUnSETDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.BodyPNL = New DevExpress.XtraEditors.PanelControl()
        Me.CAccountType = New DevExpress.XtraEditors.LabelControl()
        Me.LAccountID = New DevExpress.XtraEditors.LabelControl()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel6 = New DevExpress.XtraEditors.PanelControl()
        Me.TITLELabel = New DevExpress.XtraEditors.LabelControl()
        Me.CMS_Server.SuspendLayout()
        Me.CMS_Company.SuspendLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BodyPNL.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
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
        'CMS_Company
        '
        Me.CMS_Company.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNTemplate, Me.BTNSetdefaultthis, Me.BTNSetdefault, Me.BTNUnSETDefault})
        Me.CMS_Company.Name = "CMS"
        Me.CMS_Company.Size = New System.Drawing.Size(192, 92)
        '
        'BTNTemplate
        '
        Me.BTNTemplate.Name = "BTNTemplate"
        Me.BTNTemplate.Size = New System.Drawing.Size(191, 22)
        Me.BTNTemplate.Text = "Template"
        '
        'BTNSetdefaultthis
        '
        Me.BTNSetdefaultthis.Name = "BTNSetdefaultthis"
        Me.BTNSetdefaultthis.Size = New System.Drawing.Size(191, 22)
        Me.BTNSetdefaultthis.Text = "SET default (this Only)"
        '
        'BTNSetdefault
        '
        Me.BTNSetdefault.Name = "BTNSetdefault"
        Me.BTNSetdefault.Size = New System.Drawing.Size(191, 22)
        Me.BTNSetdefault.Text = "SET default"
        '
        'BTNUnSETDefault
        '
        Me.BTNUnSETDefault.Name = "BTNUnSETDefault"
        Me.BTNUnSETDefault.Size = New System.Drawing.Size(191, 22)
        Me.BTNUnSETDefault.Text = "UnSET Default"
        '
        'Panel1
        '
        Me.Panel1.Appearance.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Appearance.Options.UseBackColor = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 391)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(582, 10)
        Me.Panel1.TabIndex = 7
        '
        'BodyPNL
        '
        Me.BodyPNL.Appearance.BackColor = System.Drawing.Color.AntiqueWhite
        Me.BodyPNL.Appearance.Options.UseBackColor = True
        Me.BodyPNL.Controls.Add(Me.CAccountType)
        Me.BodyPNL.Controls.Add(Me.LAccountID)
        Me.BodyPNL.Controls.Add(Me.dgv)
        Me.BodyPNL.Controls.Add(Me.Label1)
        Me.BodyPNL.Location = New System.Drawing.Point(2, 57)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(578, 336)
        Me.BodyPNL.TabIndex = 8
        '
        'CAccountType
        '
        Me.CAccountType.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CAccountType.Appearance.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAccountType.Location = New System.Drawing.Point(3, 34)
        Me.CAccountType.Name = "CAccountType"
        Me.CAccountType.Size = New System.Drawing.Size(30, 14)
        Me.CAccountType.TabIndex = 0
        Me.CAccountType.Text = "Type"
        Me.CAccountType.Visible = False
        '
        'LAccountID
        '
        Me.LAccountID.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LAccountID.Appearance.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccountID.Location = New System.Drawing.Point(88, 34)
        Me.LAccountID.Name = "LAccountID"
        Me.LAccountID.Size = New System.Drawing.Size(14, 14)
        Me.LAccountID.TabIndex = 12
        Me.LAccountID.Text = "ID"
        Me.LAccountID.Visible = False
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        Me.dgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv.BackgroundColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dgv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv.ColumnHeadersHeight = 30
        Me.dgv.ColumnHeadersVisible = False
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.dgv.ContextMenuStrip = Me.CMS_Company
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.GridColor = System.Drawing.Color.Orange
        Me.dgv.Location = New System.Drawing.Point(2, 2)
        Me.dgv.Name = "dgv"
        Me.dgv.RowHeadersVisible = False
        Me.dgv.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
        Me.dgv.RowTemplate.Height = 75
        Me.dgv.Size = New System.Drawing.Size(574, 332)
        Me.dgv.TabIndex = 45
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(861, 14)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Your Accounts Information & Process Everything Classified Depends On Account Type" & _
    " . So Do Anything Depends On Your Business Process"
        '
        'Panel6
        '
        Me.Panel6.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel6.Appearance.Options.UseBackColor = True
        Me.Panel6.Controls.Add(Me.TITLELabel)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(582, 53)
        Me.Panel6.TabIndex = 35
        '
        'TITLELabel
        '
        Me.TITLELabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TITLELabel.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITLELabel.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.TITLELabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TITLELabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TITLELabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TITLELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TITLELabel.Location = New System.Drawing.Point(2, 2)
        Me.TITLELabel.Name = "TITLELabel"
        Me.TITLELabel.Size = New System.Drawing.Size(578, 49)
        Me.TITLELabel.TabIndex = 0
        Me.TITLELabel.Text = "ACCOUNT INFO"
        '
        'MASTER_ACCOUNT_TYPES
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(582, 401)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BodyPNL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MASTER_ACCOUNT_TYPES"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.CMS_Server.ResumeLayout(False)
        Me.CMS_Company.ResumeLayout(False)
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BodyPNL.ResumeLayout(False)
        Me.BodyPNL.PerformLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BodyPNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CAccountType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAccountID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BTNTemplate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TITLELabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSetdefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNUnSETDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNSetdefaultthis As System.Windows.Forms.ToolStripMenuItem
End Class
