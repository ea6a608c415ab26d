<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class REPORT_SEARCH_DIALOG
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
        Me.Panel11 = New DevExpress.XtraEditors.PanelControl()
        Me.TITLELabel = New DevExpress.XtraEditors.LabelControl()
        Me.TabPanel = New DevExpress.XtraEditors.PanelControl()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.Litems = New DevExpress.XtraEditors.LabelControl()
        Me.OK_BUTTON = New System.Windows.Forms.Button()
        Me.CANCEL = New System.Windows.Forms.Button()
        Me.Panel5 = New DevExpress.XtraEditors.PanelControl()
        Me.TXTNAME = New System.Windows.Forms.TextBox()
        Me.LTXTNAME = New DevExpress.XtraEditors.LabelControl()
        CType(Me.Panel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.TabPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPanel.SuspendLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Panel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel11
        '
        Me.Panel11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Appearance.Options.UseBackColor = True
        Me.Panel11.Controls.Add(Me.TITLELabel)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(580, 44)
        Me.Panel11.TabIndex = 13
        '
        'TITLELabel
        '
        Me.TITLELabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TITLELabel.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITLELabel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TITLELabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TITLELabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TITLELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TITLELabel.Location = New System.Drawing.Point(2, 2)
        Me.TITLELabel.Name = "TITLELabel"
        Me.TITLELabel.Size = New System.Drawing.Size(576, 40)
        Me.TITLELabel.TabIndex = 0
        Me.TITLELabel.Text = "REPORT"
        '
        'TabPanel
        '
        Me.TabPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.TabPanel.Appearance.Options.UseBackColor = True
        Me.TabPanel.Controls.Add(Me.Panel1)
        Me.TabPanel.Controls.Add(Me.Panel5)
        Me.TabPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPanel.Location = New System.Drawing.Point(0, 44)
        Me.TabPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPanel.Name = "TabPanel"
        Me.TabPanel.Size = New System.Drawing.Size(580, 379)
        Me.TabPanel.TabIndex = 15
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DGV)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 343)
        Me.Panel1.TabIndex = 19
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeColumns = False
        Me.DGV.AllowUserToResizeRows = False
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGV.ColumnHeadersHeight = 30
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.SystemColors.Control
        Me.DGV.Location = New System.Drawing.Point(2, 2)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.RowTemplate.Height = 30
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(572, 304)
        Me.DGV.TabIndex = 20
        '
        'Panel2
        '
        Me.Panel2.Appearance.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel2.Appearance.Options.UseBackColor = True
        Me.Panel2.Controls.Add(Me.Litems)
        Me.Panel2.Controls.Add(Me.OK_BUTTON)
        Me.Panel2.Controls.Add(Me.CANCEL)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(2, 306)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel2.Size = New System.Drawing.Size(572, 35)
        Me.Panel2.TabIndex = 19
        '
        'Litems
        '
        Me.Litems.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Litems.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Litems.Dock = System.Windows.Forms.DockStyle.Left
        Me.Litems.Location = New System.Drawing.Point(5, 5)
        Me.Litems.Name = "Litems"
        Me.Litems.Size = New System.Drawing.Size(89, 19)
        Me.Litems.TabIndex = 18
        Me.Litems.Text = "Items (Shift)"
        '
        'OK_BUTTON
        '
        Me.OK_BUTTON.BackColor = System.Drawing.Color.Green
        Me.OK_BUTTON.CausesValidation = False
        Me.OK_BUTTON.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OK_BUTTON.Dock = System.Windows.Forms.DockStyle.Right
        Me.OK_BUTTON.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OK_BUTTON.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.OK_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_BUTTON.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_BUTTON.ForeColor = System.Drawing.Color.White
        Me.OK_BUTTON.Location = New System.Drawing.Point(373, 5)
        Me.OK_BUTTON.Name = "OK_BUTTON"
        Me.OK_BUTTON.Size = New System.Drawing.Size(94, 25)
        Me.OK_BUTTON.TabIndex = 17
        Me.OK_BUTTON.Text = "Ok"
        Me.OK_BUTTON.UseVisualStyleBackColor = False
        '
        'CANCEL
        '
        Me.CANCEL.BackColor = System.Drawing.Color.Orange
        Me.CANCEL.CausesValidation = False
        Me.CANCEL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CANCEL.Dock = System.Windows.Forms.DockStyle.Right
        Me.CANCEL.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CANCEL.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CANCEL.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CANCEL.ForeColor = System.Drawing.Color.White
        Me.CANCEL.Location = New System.Drawing.Point(467, 5)
        Me.CANCEL.Name = "CANCEL"
        Me.CANCEL.Size = New System.Drawing.Size(100, 25)
        Me.CANCEL.TabIndex = 16
        Me.CANCEL.Text = "Cancel"
        Me.CANCEL.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Appearance.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel5.Appearance.Options.UseBackColor = True
        Me.Panel5.Controls.Add(Me.TXTNAME)
        Me.Panel5.Controls.Add(Me.LTXTNAME)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(2, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(576, 32)
        Me.Panel5.TabIndex = 18
        '
        'TXTNAME
        '
        Me.TXTNAME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTNAME.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.TXTNAME.Location = New System.Drawing.Point(91, 2)
        Me.TXTNAME.Name = "TXTNAME"
        Me.TXTNAME.Size = New System.Drawing.Size(489, 27)
        Me.TXTNAME.TabIndex = 14
        '
        'LTXTNAME
        '
        Me.LTXTNAME.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTXTNAME.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTXTNAME.Location = New System.Drawing.Point(7, 6)
        Me.LTXTNAME.Name = "LTXTNAME"
        Me.LTXTNAME.Size = New System.Drawing.Size(47, 19)
        Me.LTXTNAME.TabIndex = 1
        Me.LTXTNAME.Text = "Search"
        '
        'Appearance
        '
        Me.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Appearance.Options.UseForeColor = True
        '
        'REPORT_SEARCH_DIALOG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 423)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabPanel)
        Me.Controls.Add(Me.Panel11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "REPORT_SEARCH_DIALOG"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.Panel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.TabPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPanel.ResumeLayout(False)
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Panel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TITLELabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TXTNAME As System.Windows.Forms.TextBox
    Friend WithEvents LTXTNAME As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents OK_BUTTON As System.Windows.Forms.Button
    Friend WithEvents CANCEL As System.Windows.Forms.Button
    Friend WithEvents Litems As DevExpress.XtraEditors.LabelControl
End Class
