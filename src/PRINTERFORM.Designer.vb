<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PRINTERFORM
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
        Me.BTNSAVE = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.TITLELabel = New System.Windows.Forms.Label()
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.BodyPNL = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel1 = New DevExpress.XtraEditors.PanelControl()
        Me.PRINTER5 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel15 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel11 = New DevExpress.XtraEditors.PanelControl()
        Me.PRINTER4 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel13 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel8 = New DevExpress.XtraEditors.PanelControl()
        Me.PRINTER3 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel10 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel2 = New DevExpress.XtraEditors.PanelControl()
        Me.PRINTER2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel5 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel3 = New DevExpress.XtraEditors.PanelControl()
        Me.PRINTER1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel7 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BodyPNL.SuspendLayout()
        CType(Me.FlowLayoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.FlowLayoutPanel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowLayoutPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel11.SuspendLayout()
        CType(Me.FlowLayoutPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowLayoutPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel8.SuspendLayout()
        CType(Me.FlowLayoutPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowLayoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.FlowLayoutPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowLayoutPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.FlowLayoutPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTNSAVE
        '
        Me.BTNSAVE.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.BTNSAVE.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BTNSAVE.Appearance.Options.UseFont = True
        Me.BTNSAVE.Appearance.Options.UseForeColor = True
        Me.BTNSAVE.AutoSize = True
        Me.BTNSAVE.Location = New System.Drawing.Point(111, 190)
        Me.BTNSAVE.Name = "BTNSAVE"
        Me.BTNSAVE.Size = New System.Drawing.Size(127, 30)
        Me.BTNSAVE.TabIndex = 0
        Me.BTNSAVE.Text = "Save"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Appearance.Options.UseFont = True
        Me.Cancel_Button.Appearance.Options.UseForeColor = True
        Me.Cancel_Button.AutoSize = True
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(256, 192)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(127, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'CMS_LOADCOMPANY
        '
        Me.CMS_LOADCOMPANY.Name = "CMS_LOADCOMPANY"
        Me.CMS_LOADCOMPANY.Size = New System.Drawing.Size(155, 22)
        Me.CMS_LOADCOMPANY.Text = "Load Company"
        '
        'TITLELabel
        '
        Me.TITLELabel.BackColor = System.Drawing.Color.Transparent
        Me.TITLELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TITLELabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITLELabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TITLELabel.Location = New System.Drawing.Point(2, 2)
        Me.TITLELabel.Name = "TITLELabel"
        Me.TITLELabel.Size = New System.Drawing.Size(389, 38)
        Me.TITLELabel.TabIndex = 0
        Me.TITLELabel.Text = "PRINTER"
        Me.TITLELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Appearance.Options.UseBackColor = True
        Me.Panel2.Controls.Add(Me.TITLELabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(393, 42)
        Me.Panel2.TabIndex = 10
        '
        'BodyPNL
        '
        Me.BodyPNL.Appearance.BackColor = System.Drawing.Color.White
        Me.BodyPNL.Appearance.Options.UseBackColor = True
        Me.BodyPNL.AutoSize = True
        Me.BodyPNL.Controls.Add(Me.Cancel_Button)
        Me.BodyPNL.Controls.Add(Me.BTNSAVE)
        Me.BodyPNL.Controls.Add(Me.FlowLayoutPanel1)
        Me.BodyPNL.Controls.Add(Me.FlowLayoutPanel11)
        Me.BodyPNL.Controls.Add(Me.FlowLayoutPanel8)
        Me.BodyPNL.Controls.Add(Me.FlowLayoutPanel2)
        Me.BodyPNL.Controls.Add(Me.FlowLayoutPanel3)
        Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPNL.Location = New System.Drawing.Point(0, 42)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(393, 238)
        Me.BodyPNL.TabIndex = 12
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PRINTER5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.FlowLayoutPanel15)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 126)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(389, 32)
        Me.FlowLayoutPanel1.TabIndex = 11
        '
        'PRINTER5
        '
        Me.PRINTER5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PRINTER5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTER5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINTER5.ForeColor = System.Drawing.Color.Black
        Me.PRINTER5.FormattingEnabled = True
        Me.PRINTER5.Location = New System.Drawing.Point(101, 2)
        Me.PRINTER5.Name = "PRINTER5"
        Me.PRINTER5.Size = New System.Drawing.Size(286, 26)
        Me.PRINTER5.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 28)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "PRINTER 5"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel15
        '
        Me.FlowLayoutPanel15.Location = New System.Drawing.Point(3, 39)
        Me.FlowLayoutPanel15.Name = "FlowLayoutPanel15"
        Me.FlowLayoutPanel15.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel15.TabIndex = 1
        '
        'FlowLayoutPanel11
        '
        Me.FlowLayoutPanel11.Controls.Add(Me.PRINTER4)
        Me.FlowLayoutPanel11.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel11.Controls.Add(Me.FlowLayoutPanel13)
        Me.FlowLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel11.Location = New System.Drawing.Point(2, 95)
        Me.FlowLayoutPanel11.Name = "FlowLayoutPanel11"
        Me.FlowLayoutPanel11.Size = New System.Drawing.Size(389, 31)
        Me.FlowLayoutPanel11.TabIndex = 10
        '
        'PRINTER4
        '
        Me.PRINTER4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PRINTER4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTER4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINTER4.ForeColor = System.Drawing.Color.Black
        Me.PRINTER4.FormattingEnabled = True
        Me.PRINTER4.Location = New System.Drawing.Point(101, 2)
        Me.PRINTER4.Name = "PRINTER4"
        Me.PRINTER4.Size = New System.Drawing.Size(286, 26)
        Me.PRINTER4.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 27)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "PRINTER 4"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel13
        '
        Me.FlowLayoutPanel13.Location = New System.Drawing.Point(3, 39)
        Me.FlowLayoutPanel13.Name = "FlowLayoutPanel13"
        Me.FlowLayoutPanel13.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel13.TabIndex = 1
        '
        'FlowLayoutPanel8
        '
        Me.FlowLayoutPanel8.Controls.Add(Me.PRINTER3)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel8.Controls.Add(Me.FlowLayoutPanel10)
        Me.FlowLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel8.Location = New System.Drawing.Point(2, 64)
        Me.FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        Me.FlowLayoutPanel8.Size = New System.Drawing.Size(389, 31)
        Me.FlowLayoutPanel8.TabIndex = 9
        '
        'PRINTER3
        '
        Me.PRINTER3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PRINTER3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTER3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINTER3.ForeColor = System.Drawing.Color.Black
        Me.PRINTER3.FormattingEnabled = True
        Me.PRINTER3.Location = New System.Drawing.Point(101, 2)
        Me.PRINTER3.Name = "PRINTER3"
        Me.PRINTER3.Size = New System.Drawing.Size(286, 26)
        Me.PRINTER3.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 27)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "PRINTER 3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel10
        '
        Me.FlowLayoutPanel10.Location = New System.Drawing.Point(3, 39)
        Me.FlowLayoutPanel10.Name = "FlowLayoutPanel10"
        Me.FlowLayoutPanel10.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel10.TabIndex = 1
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.PRINTER2)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel2.Controls.Add(Me.FlowLayoutPanel5)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(2, 33)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(389, 31)
        Me.FlowLayoutPanel2.TabIndex = 8
        '
        'PRINTER2
        '
        Me.PRINTER2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PRINTER2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTER2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINTER2.ForeColor = System.Drawing.Color.Black
        Me.PRINTER2.FormattingEnabled = True
        Me.PRINTER2.Location = New System.Drawing.Point(101, 2)
        Me.PRINTER2.Name = "PRINTER2"
        Me.PRINTER2.Size = New System.Drawing.Size(286, 26)
        Me.PRINTER2.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 27)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "PRINTER 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(3, 39)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel5.TabIndex = 1
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.PRINTER1)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel3.Controls.Add(Me.FlowLayoutPanel7)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(2, 2)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(389, 31)
        Me.FlowLayoutPanel3.TabIndex = 7
        '
        'PRINTER1
        '
        Me.PRINTER1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PRINTER1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRINTER1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINTER1.ForeColor = System.Drawing.Color.Black
        Me.PRINTER1.FormattingEnabled = True
        Me.PRINTER1.Location = New System.Drawing.Point(101, 2)
        Me.PRINTER1.Name = "PRINTER1"
        Me.PRINTER1.Size = New System.Drawing.Size(286, 26)
        Me.PRINTER1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 27)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "PRINTER 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(3, 39)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel7.TabIndex = 1
        '
        'PRINTERFORM
        '
        Me.AcceptButton = Me.BTNSAVE
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(393, 280)
        Me.Controls.Add(Me.BodyPNL)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PRINTERFORM"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.BodyPNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BodyPNL.ResumeLayout(False)
        Me.BodyPNL.PerformLayout()
        CType(Me.FlowLayoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.FlowLayoutPanel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowLayoutPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel11.ResumeLayout(False)
        CType(Me.FlowLayoutPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowLayoutPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel8.ResumeLayout(False)
        CType(Me.FlowLayoutPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowLayoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.FlowLayoutPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowLayoutPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        CType(Me.FlowLayoutPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTNSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TITLELabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BodyPNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PRINTER5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PRINTER4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PRINTER3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PRINTER2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PRINTER1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
