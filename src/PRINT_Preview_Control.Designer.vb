<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PRINT_Preview_Control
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BLast = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BNext = New System.Windows.Forms.Button()
        Me.BValue = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BBack = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BFirst = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LPrint = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BTNPreview = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.B2BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GSTINCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LimeGreen
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.BLast)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BNext)
        Me.Panel1.Controls.Add(Me.BValue)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.BBack)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.BFirst)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.LPrint)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.BTNPreview)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(845, 26)
        Me.Panel1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Brown
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Location = New System.Drawing.Point(283, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(3, 26)
        Me.Label6.TabIndex = 48
        '
        'BLast
        '
        Me.BLast.AutoSize = True
        Me.BLast.BackColor = System.Drawing.Color.Green
        Me.BLast.Dock = System.Windows.Forms.DockStyle.Left
        Me.BLast.FlatAppearance.BorderSize = 0
        Me.BLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLast.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLast.ForeColor = System.Drawing.Color.White
        Me.BLast.Location = New System.Drawing.Point(256, 0)
        Me.BLast.Name = "BLast"
        Me.BLast.Size = New System.Drawing.Size(27, 26)
        Me.BLast.TabIndex = 47
        Me.BLast.Text = ">>"
        Me.BLast.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Brown
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Location = New System.Drawing.Point(253, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(3, 26)
        Me.Label2.TabIndex = 46
        '
        'BNext
        '
        Me.BNext.AutoSize = True
        Me.BNext.BackColor = System.Drawing.Color.Green
        Me.BNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.BNext.FlatAppearance.BorderSize = 0
        Me.BNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BNext.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNext.ForeColor = System.Drawing.Color.White
        Me.BNext.Location = New System.Drawing.Point(226, 0)
        Me.BNext.Name = "BNext"
        Me.BNext.Size = New System.Drawing.Size(27, 26)
        Me.BNext.TabIndex = 45
        Me.BNext.Text = ">"
        Me.BNext.UseVisualStyleBackColor = False
        '
        'BValue
        '
        Me.BValue.AutoSize = True
        Me.BValue.BackColor = System.Drawing.Color.Brown
        Me.BValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.BValue.FlatAppearance.BorderSize = 0
        Me.BValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BValue.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BValue.ForeColor = System.Drawing.Color.White
        Me.BValue.Location = New System.Drawing.Point(192, 0)
        Me.BValue.Name = "BValue"
        Me.BValue.Size = New System.Drawing.Size(34, 26)
        Me.BValue.TabIndex = 44
        Me.BValue.Text = "1"
        Me.BValue.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Brown
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(189, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(3, 26)
        Me.Label7.TabIndex = 43
        '
        'BBack
        '
        Me.BBack.AutoSize = True
        Me.BBack.BackColor = System.Drawing.Color.Green
        Me.BBack.Dock = System.Windows.Forms.DockStyle.Left
        Me.BBack.FlatAppearance.BorderSize = 0
        Me.BBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBack.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBack.ForeColor = System.Drawing.Color.White
        Me.BBack.Location = New System.Drawing.Point(162, 0)
        Me.BBack.Name = "BBack"
        Me.BBack.Size = New System.Drawing.Size(27, 26)
        Me.BBack.TabIndex = 42
        Me.BBack.Text = "<"
        Me.BBack.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Brown
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Location = New System.Drawing.Point(159, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(3, 26)
        Me.Label8.TabIndex = 41
        '
        'BFirst
        '
        Me.BFirst.AutoSize = True
        Me.BFirst.BackColor = System.Drawing.Color.Green
        Me.BFirst.Dock = System.Windows.Forms.DockStyle.Left
        Me.BFirst.FlatAppearance.BorderSize = 0
        Me.BFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BFirst.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BFirst.ForeColor = System.Drawing.Color.White
        Me.BFirst.Location = New System.Drawing.Point(132, 0)
        Me.BFirst.Name = "BFirst"
        Me.BFirst.Size = New System.Drawing.Size(27, 26)
        Me.BFirst.TabIndex = 28
        Me.BFirst.Text = "<<"
        Me.BFirst.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Brown
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Location = New System.Drawing.Point(666, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(3, 26)
        Me.Label1.TabIndex = 27
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.Color.Green
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(669, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(173, 26)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Month"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Brown
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Location = New System.Drawing.Point(129, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(3, 26)
        Me.Label5.TabIndex = 21
        '
        'LPrint
        '
        Me.LPrint.AutoSize = True
        Me.LPrint.BackColor = System.Drawing.Color.Green
        Me.LPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.LPrint.FlatAppearance.BorderSize = 0
        Me.LPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LPrint.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPrint.ForeColor = System.Drawing.Color.White
        Me.LPrint.Location = New System.Drawing.Point(76, 0)
        Me.LPrint.Name = "LPrint"
        Me.LPrint.Size = New System.Drawing.Size(53, 26)
        Me.LPrint.TabIndex = 20
        Me.LPrint.Text = "Print"
        Me.LPrint.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Brown
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Location = New System.Drawing.Point(73, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(3, 26)
        Me.Label4.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Brown
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Location = New System.Drawing.Point(842, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(3, 26)
        Me.Label3.TabIndex = 15
        '
        'BTNPreview
        '
        Me.BTNPreview.AutoSize = True
        Me.BTNPreview.BackColor = System.Drawing.Color.Green
        Me.BTNPreview.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNPreview.FlatAppearance.BorderSize = 0
        Me.BTNPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNPreview.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPreview.ForeColor = System.Drawing.Color.White
        Me.BTNPreview.Location = New System.Drawing.Point(0, 0)
        Me.BTNPreview.Name = "BTNPreview"
        Me.BTNPreview.Size = New System.Drawing.Size(73, 26)
        Me.BTNPreview.TabIndex = 9
        Me.BTNPreview.Text = "Preview"
        Me.BTNPreview.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 26)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(845, 433)
        Me.Panel2.TabIndex = 1
        '
        'B2BToolStripMenuItem
        '
        Me.B2BToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem, Me.GSTINCustomersToolStripMenuItem})
        Me.B2BToolStripMenuItem.Name = "B2BToolStripMenuItem"
        Me.B2BToolStripMenuItem.Size = New System.Drawing.Size(85, 16)
        Me.B2BToolStripMenuItem.Text = "    B2B    "
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AllToolStripMenuItem.Text = "All"
        '
        'GSTINCustomersToolStripMenuItem
        '
        Me.GSTINCustomersToolStripMenuItem.Name = "GSTINCustomersToolStripMenuItem"
        Me.GSTINCustomersToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.GSTINCustomersToolStripMenuItem.Text = "GSTIN Customers"
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn1.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn2.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 242
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn3.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Parent"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 160
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn4.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 161
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn5.FillWeight = 12.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 97
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn6.FillWeight = 8.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 64
        '
        'PRINT_Preview_Control
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(845, 459)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PRINT_Preview_Control"
        Me.Text = "UploadCustomers"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BTNPreview As System.Windows.Forms.Button
    Public WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LPrint As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents B2BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GSTINCustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BFirst As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BLast As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BNext As System.Windows.Forms.Button
    Friend WithEvents BValue As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BBack As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
