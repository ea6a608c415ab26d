<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PORT_SETTINGS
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
        Me.BTNSAVE = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem
        Me.BW1 = New System.ComponentModel.BackgroundWorker
        Me.TITLELabel = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.BodyPNL = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanel14 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel15 = New System.Windows.Forms.FlowLayoutPanel
        Me.OPTION5 = New System.Windows.Forms.ComboBox
        Me.FlowLayoutPanel11 = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanel12 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel13 = New System.Windows.Forms.FlowLayoutPanel
        Me.OPTION4 = New System.Windows.Forms.ComboBox
        Me.FlowLayoutPanel8 = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanel9 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel10 = New System.Windows.Forms.FlowLayoutPanel
        Me.OPTION3 = New System.Windows.Forms.ComboBox
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel
        Me.OPTION2 = New System.Windows.Forms.ComboBox
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel
        Me.OPTION1 = New System.Windows.Forms.ComboBox
        Me.Panel2.SuspendLayout()
        Me.BodyPNL.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel14.SuspendLayout()
        Me.FlowLayoutPanel15.SuspendLayout()
        Me.FlowLayoutPanel11.SuspendLayout()
        Me.FlowLayoutPanel12.SuspendLayout()
        Me.FlowLayoutPanel13.SuspendLayout()
        Me.FlowLayoutPanel8.SuspendLayout()
        Me.FlowLayoutPanel9.SuspendLayout()
        Me.FlowLayoutPanel10.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTNSAVE
        '
        Me.BTNSAVE.AutoSize = True
        Me.BTNSAVE.BackColor = System.Drawing.Color.Transparent
        Me.BTNSAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNSAVE.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.BTNSAVE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BTNSAVE.Location = New System.Drawing.Point(111, 184)
        Me.BTNSAVE.Name = "BTNSAVE"
        Me.BTNSAVE.Size = New System.Drawing.Size(127, 30)
        Me.BTNSAVE.TabIndex = 0
        Me.BTNSAVE.Text = "Save"
        Me.BTNSAVE.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AutoSize = True
        Me.Cancel_Button.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatAppearance.BorderSize = 2
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Cancel_Button.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Location = New System.Drawing.Point(244, 184)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(127, 30)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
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
        Me.TITLELabel.Location = New System.Drawing.Point(0, 0)
        Me.TITLELabel.Name = "TITLELabel"
        Me.TITLELabel.Size = New System.Drawing.Size(393, 42)
        Me.TITLELabel.TabIndex = 0
        Me.TITLELabel.Text = "PRINTER"
        Me.TITLELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.TITLELabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(393, 42)
        Me.Panel2.TabIndex = 10
        '
        'BodyPNL
        '
        Me.BodyPNL.BackColor = System.Drawing.Color.White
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
        Me.BodyPNL.Size = New System.Drawing.Size(393, 244)
        Me.BodyPNL.TabIndex = 12
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.FlowLayoutPanel14)
        Me.FlowLayoutPanel1.Controls.Add(Me.FlowLayoutPanel15)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 144)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(393, 36)
        Me.FlowLayoutPanel1.TabIndex = 11
        '
        'FlowLayoutPanel14
        '
        Me.FlowLayoutPanel14.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel14.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel14.Name = "FlowLayoutPanel14"
        Me.FlowLayoutPanel14.Size = New System.Drawing.Size(102, 30)
        Me.FlowLayoutPanel14.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stop Bit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel15
        '
        Me.FlowLayoutPanel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel15.Controls.Add(Me.OPTION5)
        Me.FlowLayoutPanel15.Location = New System.Drawing.Point(111, 3)
        Me.FlowLayoutPanel15.Name = "FlowLayoutPanel15"
        Me.FlowLayoutPanel15.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel15.TabIndex = 1
        '
        'OPTION5
        '
        Me.OPTION5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTION5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION5.ForeColor = System.Drawing.Color.Black
        Me.OPTION5.FormattingEnabled = True
        Me.OPTION5.Location = New System.Drawing.Point(3, 3)
        Me.OPTION5.Name = "OPTION5"
        Me.OPTION5.Size = New System.Drawing.Size(275, 26)
        Me.OPTION5.TabIndex = 1
        '
        'FlowLayoutPanel11
        '
        Me.FlowLayoutPanel11.Controls.Add(Me.FlowLayoutPanel12)
        Me.FlowLayoutPanel11.Controls.Add(Me.FlowLayoutPanel13)
        Me.FlowLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel11.Location = New System.Drawing.Point(0, 108)
        Me.FlowLayoutPanel11.Name = "FlowLayoutPanel11"
        Me.FlowLayoutPanel11.Size = New System.Drawing.Size(393, 36)
        Me.FlowLayoutPanel11.TabIndex = 10
        '
        'FlowLayoutPanel12
        '
        Me.FlowLayoutPanel12.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel12.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel12.Name = "FlowLayoutPanel12"
        Me.FlowLayoutPanel12.Size = New System.Drawing.Size(102, 30)
        Me.FlowLayoutPanel12.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 29)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Parity Bit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel13
        '
        Me.FlowLayoutPanel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel13.Controls.Add(Me.OPTION4)
        Me.FlowLayoutPanel13.Location = New System.Drawing.Point(111, 3)
        Me.FlowLayoutPanel13.Name = "FlowLayoutPanel13"
        Me.FlowLayoutPanel13.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel13.TabIndex = 1
        '
        'OPTION4
        '
        Me.OPTION4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTION4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION4.ForeColor = System.Drawing.Color.Black
        Me.OPTION4.FormattingEnabled = True
        Me.OPTION4.Location = New System.Drawing.Point(3, 3)
        Me.OPTION4.Name = "OPTION4"
        Me.OPTION4.Size = New System.Drawing.Size(275, 26)
        Me.OPTION4.TabIndex = 1
        '
        'FlowLayoutPanel8
        '
        Me.FlowLayoutPanel8.Controls.Add(Me.FlowLayoutPanel9)
        Me.FlowLayoutPanel8.Controls.Add(Me.FlowLayoutPanel10)
        Me.FlowLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel8.Location = New System.Drawing.Point(0, 72)
        Me.FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        Me.FlowLayoutPanel8.Size = New System.Drawing.Size(393, 36)
        Me.FlowLayoutPanel8.TabIndex = 9
        '
        'FlowLayoutPanel9
        '
        Me.FlowLayoutPanel9.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel9.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel9.Name = "FlowLayoutPanel9"
        Me.FlowLayoutPanel9.Size = New System.Drawing.Size(102, 30)
        Me.FlowLayoutPanel9.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 29)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "PORT NAME"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel10
        '
        Me.FlowLayoutPanel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel10.Controls.Add(Me.OPTION3)
        Me.FlowLayoutPanel10.Location = New System.Drawing.Point(111, 3)
        Me.FlowLayoutPanel10.Name = "FlowLayoutPanel10"
        Me.FlowLayoutPanel10.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel10.TabIndex = 1
        '
        'OPTION3
        '
        Me.OPTION3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTION3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION3.ForeColor = System.Drawing.Color.Black
        Me.OPTION3.FormattingEnabled = True
        Me.OPTION3.Location = New System.Drawing.Point(3, 3)
        Me.OPTION3.Name = "OPTION3"
        Me.OPTION3.Size = New System.Drawing.Size(275, 26)
        Me.OPTION3.TabIndex = 1
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.FlowLayoutPanel4)
        Me.FlowLayoutPanel2.Controls.Add(Me.FlowLayoutPanel5)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 36)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(393, 36)
        Me.FlowLayoutPanel2.TabIndex = 8
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(102, 30)
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 29)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "DATA BITS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel5.Controls.Add(Me.OPTION2)
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(111, 3)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel5.TabIndex = 1
        '
        'OPTION2
        '
        Me.OPTION2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTION2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION2.ForeColor = System.Drawing.Color.Black
        Me.OPTION2.FormattingEnabled = True
        Me.OPTION2.Location = New System.Drawing.Point(3, 3)
        Me.OPTION2.Name = "OPTION2"
        Me.OPTION2.Size = New System.Drawing.Size(275, 26)
        Me.OPTION2.TabIndex = 0
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.FlowLayoutPanel6)
        Me.FlowLayoutPanel3.Controls.Add(Me.FlowLayoutPanel7)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(393, 36)
        Me.FlowLayoutPanel3.TabIndex = 7
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(102, 30)
        Me.FlowLayoutPanel6.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 29)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "BAUD RATE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel7.Controls.Add(Me.OPTION1)
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(111, 3)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(278, 30)
        Me.FlowLayoutPanel7.TabIndex = 1
        '
        'OPTION1
        '
        Me.OPTION1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTION1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION1.ForeColor = System.Drawing.Color.Black
        Me.OPTION1.FormattingEnabled = True
        Me.OPTION1.Items.AddRange(New Object() {"4800"})
        Me.OPTION1.Location = New System.Drawing.Point(3, 3)
        Me.OPTION1.Name = "OPTION1"
        Me.OPTION1.Size = New System.Drawing.Size(275, 26)
        Me.OPTION1.TabIndex = 1
        '
        'PORT_SETTINGS
        '
        Me.AcceptButton = Me.BTNSAVE
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(393, 286)
        Me.Controls.Add(Me.BodyPNL)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PORT_SETTINGS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel2.ResumeLayout(False)
        Me.BodyPNL.ResumeLayout(False)
        Me.BodyPNL.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel14.ResumeLayout(False)
        Me.FlowLayoutPanel15.ResumeLayout(False)
        Me.FlowLayoutPanel11.ResumeLayout(False)
        Me.FlowLayoutPanel12.ResumeLayout(False)
        Me.FlowLayoutPanel13.ResumeLayout(False)
        Me.FlowLayoutPanel8.ResumeLayout(False)
        Me.FlowLayoutPanel9.ResumeLayout(False)
        Me.FlowLayoutPanel10.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BTNSAVE As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TITLELabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BodyPNL As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel14 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel15 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OPTION5 As System.Windows.Forms.ComboBox
    Friend WithEvents FlowLayoutPanel11 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel12 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel13 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OPTION4 As System.Windows.Forms.ComboBox
    Friend WithEvents FlowLayoutPanel8 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel9 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel10 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OPTION3 As System.Windows.Forms.ComboBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OPTION2 As System.Windows.Forms.ComboBox
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel6 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel7 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OPTION1 As System.Windows.Forms.ComboBox

End Class
