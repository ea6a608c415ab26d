<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGROUPMASTER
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Panel2 = New DevExpress.XtraEditors.PanelControl()
        Panel6 = New DevExpress.XtraEditors.PanelControl()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Print = New System.Windows.Forms.DataGridViewButtonColumn()
        Groupname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Months = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Process = New System.Windows.Forms.DataGridViewTextBoxColumn()
        FirstChit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        ChitValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Due = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Scheme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Panel1 = New DevExpress.XtraEditors.PanelControl()
        Button2 = New System.Windows.Forms.Button()
        BTN_Finished = New System.Windows.Forms.Button()
        BTN_New = New System.Windows.Forms.Button()
        Label3 = New System.Windows.Forms.Label()
        DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        CType(Panel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel6.SuspendLayout()
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Panel2.Appearance.BackColor = System.Drawing.Color.Cornsilk
        Panel2.Appearance.Options.UseBackColor = True
        Panel2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Panel2.Controls.Add(Panel6)
        Panel2.Controls.Add(Panel1)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(0, 0)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(699, 499)
        Panel2.TabIndex = 20
        '
        'Panel6
        '
        Panel6.Controls.Add(PanelControl1)
        Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Panel6.Location = New System.Drawing.Point(0, 34)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(699, 465)
        Panel6.TabIndex = 22
        '
        'PanelControl1
        '
        PanelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelControl1.Appearance.Options.UseFont = True
        PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl1.Controls.Add(Me.DGV)
        PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        PanelControl1.Location = New System.Drawing.Point(2, 2)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New System.Drawing.Size(695, 461)
        PanelControl1.TabIndex = 137
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.White
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.SlateGray
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.ColumnHeadersHeight = 33
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Print, Groupname, Months, Process, FirstChit, ChitValue, Due, Scheme, Edit})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(2, 2)
        Me.DGV.Name = "DGV"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightCyan
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.Size = New System.Drawing.Size(691, 457)
        Me.DGV.TabIndex = 136
        '
        'Print
        '
        Print.FillWeight = 10.0!
        Print.HeaderText = "Print"
        Print.Name = "Print"
        Print.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Print.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Groupname
        '
        Groupname.FillWeight = 20.0!
        Groupname.HeaderText = "GroupName"
        Groupname.Name = "Groupname"
        Groupname.ReadOnly = True
        Groupname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Months
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Months.DefaultCellStyle = DataGridViewCellStyle1
        Months.FillWeight = 10.0!
        Months.HeaderText = "Months"
        Months.Name = "Months"
        Months.ReadOnly = True
        Months.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Process
        '
        Process.FillWeight = 15.0!
        Process.HeaderText = "Process"
        Process.Name = "Process"
        '
        'FirstChit
        '
        FirstChit.FillWeight = 30.0!
        FirstChit.HeaderText = "FirstChit"
        FirstChit.Name = "FirstChit"
        '
        'ChitValue
        '
        ChitValue.FillWeight = 15.0!
        ChitValue.HeaderText = "Value"
        ChitValue.Name = "ChitValue"
        '
        'Due
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Due.DefaultCellStyle = DataGridViewCellStyle4
        Due.FillWeight = 15.0!
        Due.HeaderText = "Due"
        Due.Name = "Due"
        Due.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Due.ToolTipText = "1"
        '
        'Scheme
        '
        Scheme.FillWeight = 15.0!
        Scheme.HeaderText = "Scheme"
        Scheme.Name = "Scheme"
        '
        'Edit
        '
        Edit.FillWeight = 10.0!
        Edit.HeaderText = "Edit"
        Edit.Name = "Edit"
        '
        'Panel1
        '
        Panel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Panel1.Controls.Add(Button2)
        Panel1.Controls.Add(BTN_Finished)
        Panel1.Controls.Add(BTN_New)
        Panel1.Controls.Add(Label3)
        Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Panel1.Location = New System.Drawing.Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(699, 34)
        Panel1.TabIndex = 21
        '
        'Button2
        '
        Button2.BackColor = System.Drawing.Color.Brown
        Button2.Dock = System.Windows.Forms.DockStyle.Right
        Button2.FlatAppearance.BorderSize = 0
        Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button2.ForeColor = System.Drawing.Color.White
        Button2.Location = New System.Drawing.Point(545, 2)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(76, 30)
        Button2.TabIndex = 23
        Button2.Text = "Finished"
        Button2.UseVisualStyleBackColor = False
        '
        'BTN_Finished
        '
        BTN_Finished.BackColor = System.Drawing.Color.Blue
        BTN_Finished.Dock = System.Windows.Forms.DockStyle.Right
        BTN_Finished.FlatAppearance.BorderSize = 0
        BTN_Finished.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        BTN_Finished.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BTN_Finished.ForeColor = System.Drawing.Color.White
        BTN_Finished.Location = New System.Drawing.Point(621, 2)
        BTN_Finished.Name = "BTN_Finished"
        BTN_Finished.Size = New System.Drawing.Size(76, 30)
        BTN_Finished.TabIndex = 22
        BTN_Finished.Text = "Active"
        BTN_Finished.UseVisualStyleBackColor = False
        '
        'BTN_New
        '
        BTN_New.AutoSize = True
        BTN_New.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BTN_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        BTN_New.Dock = System.Windows.Forms.DockStyle.Left
        BTN_New.FlatAppearance.BorderSize = 0
        BTN_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        BTN_New.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BTN_New.ForeColor = System.Drawing.Color.White
        BTN_New.Location = New System.Drawing.Point(2, 2)
        BTN_New.Name = "BTN_New"
        BTN_New.Size = New System.Drawing.Size(39, 30)
        BTN_New.TabIndex = 21
        BTN_New.Text = "New"
        BTN_New.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.DarkGreen
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(2, 2)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(695, 30)
        Label3.TabIndex = 20
        Label3.Text = "CHIT GROUP MASTER"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewTextBoxColumn1.FillWeight = 20.0!
        DataGridViewTextBoxColumn1.HeaderText = "GroupName"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn1.ReadOnly = True
        DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn1.Width = 81
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle5
        DataGridViewTextBoxColumn2.FillWeight = 10.0!
        DataGridViewTextBoxColumn2.HeaderText = "Members"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.ReadOnly = True
        DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn2.Width = 108
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle6
        DataGridViewTextBoxColumn3.FillWeight = 15.0!
        DataGridViewTextBoxColumn3.HeaderText = "Amount"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn3.ToolTipText = "1"
        DataGridViewTextBoxColumn3.Width = 108
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.FillWeight = 30.0!
        DataGridViewTextBoxColumn4.HeaderText = "NextChit"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.Width = 93
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle7
        DataGridViewTextBoxColumn5.FillWeight = 15.0!
        DataGridViewTextBoxColumn5.HeaderText = "Amount"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn5.ToolTipText = "1"
        DataGridViewTextBoxColumn5.Width = 92
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        DataGridViewTextBoxColumn6.FillWeight = 15.0!
        DataGridViewTextBoxColumn6.HeaderText = "Due"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn6.ToolTipText = "1"
        DataGridViewTextBoxColumn6.Width = 81
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewTextBoxColumn7.FillWeight = 15.0!
        DataGridViewTextBoxColumn7.HeaderText = "Scheme"
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.Width = 70
        '
        'frmGROUPMASTER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 499)
        Me.Controls.Add(Panel2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Glow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGROUPMASTER"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmCustomer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        CType(Panel6, System.ComponentModel.ISupportInitialize).EndInit()
        Panel6.ResumeLayout(False)
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BTN_New As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BTN_Finished As System.Windows.Forms.Button
    Friend WithEvents Panel6 As DevExpress.XtraEditors.PanelControl
    Public WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Print As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Groupname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Months As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Process As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstChit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChitValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Due As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Scheme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
