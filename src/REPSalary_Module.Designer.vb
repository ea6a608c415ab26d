<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class REPSalary_Module
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(REPSalary_Module))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LStatus = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LPStatus = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Reportname = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Attendance = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BTN_GSTR1B = New System.Windows.Forms.ToolStripMenuItem()
        Me.B2BToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.B2CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Rep_GridAdjust = New System.Windows.Forms.ToolStripMenuItem()
        Me.Rep_GridUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.PayAmount = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 29)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(904, 1)
        Me.Label5.TabIndex = 20
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Green
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LPStatus)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Reportname)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Attendance)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(904, 30)
        Me.Panel1.TabIndex = 1
        '
        'LStatus
        '
        Me.LStatus.AutoSize = True
        Me.LStatus.BackColor = System.Drawing.Color.YellowGreen
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.FlatAppearance.BorderSize = 0
        Me.LStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(388, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(410, 29)
        Me.LStatus.TabIndex = 43
        Me.LStatus.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Brown
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Location = New System.Drawing.Point(798, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(3, 29)
        Me.Label2.TabIndex = 42
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Green
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(801, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 29)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "0.00"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Brown
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(385, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(3, 29)
        Me.Label3.TabIndex = 39
        '
        'LPStatus
        '
        Me.LPStatus.BackColor = System.Drawing.Color.Green
        Me.LPStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.LPStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LPStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPStatus.ForeColor = System.Drawing.Color.White
        Me.LPStatus.Location = New System.Drawing.Point(282, 0)
        Me.LPStatus.Name = "LPStatus"
        Me.LPStatus.Size = New System.Drawing.Size(103, 29)
        Me.LPStatus.TabIndex = 37
        Me.LPStatus.Text = "0.00"
        Me.LPStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Brown
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Location = New System.Drawing.Point(279, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(3, 29)
        Me.Label6.TabIndex = 35
        '
        'Reportname
        '
        Me.Reportname.BackColor = System.Drawing.Color.Green
        Me.Reportname.Dock = System.Windows.Forms.DockStyle.Left
        Me.Reportname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reportname.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reportname.ForeColor = System.Drawing.Color.White
        Me.Reportname.Location = New System.Drawing.Point(115, 0)
        Me.Reportname.Name = "Reportname"
        Me.Reportname.Size = New System.Drawing.Size(164, 29)
        Me.Reportname.TabIndex = 34
        Me.Reportname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Brown
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(112, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(3, 29)
        Me.Label7.TabIndex = 32
        '
        'Attendance
        '
        Me.Attendance.BackColor = System.Drawing.Color.Green
        Me.Attendance.Dock = System.Windows.Forms.DockStyle.Left
        Me.Attendance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Attendance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attendance.ForeColor = System.Drawing.Color.White
        Me.Attendance.Location = New System.Drawing.Point(1, 0)
        Me.Attendance.Name = "Attendance"
        Me.Attendance.Size = New System.Drawing.Size(111, 29)
        Me.Attendance.TabIndex = 31
        Me.Attendance.Text = "Search Month"
        Me.Attendance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(1, 29)
        Me.Label8.TabIndex = 22
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BTN_GSTR1B
        '
        Me.BTN_GSTR1B.Name = "BTN_GSTR1B"
        Me.BTN_GSTR1B.Size = New System.Drawing.Size(152, 22)
        Me.BTN_GSTR1B.Text = "GSTR 1 B"
        '
        'B2BToolStripMenuItem1
        '
        Me.B2BToolStripMenuItem1.Name = "B2BToolStripMenuItem1"
        Me.B2BToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.B2BToolStripMenuItem1.Text = "B2B"
        '
        'B2CToolStripMenuItem
        '
        Me.B2CToolStripMenuItem.Name = "B2CToolStripMenuItem"
        Me.B2CToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.B2CToolStripMenuItem.Text = "B2C"
        '
        'SummaryToolStripMenuItem
        '
        Me.SummaryToolStripMenuItem.Name = "SummaryToolStripMenuItem"
        Me.SummaryToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SummaryToolStripMenuItem.Text = "Summary"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PayAmount, Me.PrintBill, Me.PrintAll, Me.Rep_GridAdjust, Me.Rep_GridUpdate})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(141, 114)
        '
        'Rep_GridAdjust
        '
        Me.Rep_GridAdjust.Name = "Rep_GridAdjust"
        Me.Rep_GridAdjust.Size = New System.Drawing.Size(140, 22)
        Me.Rep_GridAdjust.Text = "Grid_Adjust"
        '
        'Rep_GridUpdate
        '
        Me.Rep_GridUpdate.Name = "Rep_GridUpdate"
        Me.Rep_GridUpdate.Size = New System.Drawing.Size(140, 22)
        Me.Rep_GridUpdate.Text = "Grid_Update"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'BW1
        '
        '
        'Timer1
        '
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeRows = False
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.White
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.ColumnHeadersHeight = 30
        Me.DGV.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(0, 30)
        Me.DGV.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowHeadersWidth = 80
        Me.DGV.RowTemplate.Height = 17
        Me.DGV.Size = New System.Drawing.Size(904, 493)
        Me.DGV.TabIndex = 25
        '
        'PayAmount
        '
        Me.PayAmount.Name = "PayAmount"
        Me.PayAmount.Size = New System.Drawing.Size(140, 22)
        Me.PayAmount.Text = "Pay Amount"
        '
        'PrintBill
        '
        Me.PrintBill.Name = "PrintBill"
        Me.PrintBill.Size = New System.Drawing.Size(140, 22)
        Me.PrintBill.Text = "Print This"
        '
        'PrintAll
        '
        Me.PrintAll.Name = "PrintAll"
        Me.PrintAll.Size = New System.Drawing.Size(140, 22)
        Me.PrintAll.Text = "Print All"
        '
        'REPSalary_Module
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(904, 523)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "REPSalary_Module"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BTN_GSTR1B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B2BToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B2CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Attendance As System.Windows.Forms.Label
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Rep_GridAdjust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rep_GridUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Reportname As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LPStatus As System.Windows.Forms.Label
    Public WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents LStatus As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PayAmount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintAll As System.Windows.Forms.ToolStripMenuItem
End Class
