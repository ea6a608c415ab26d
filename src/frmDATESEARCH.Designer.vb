<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDATESEARCH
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Ptodate = New System.Windows.Forms.Panel()
        Me.Ttodate = New System.Windows.Forms.DateTimePicker()
        Me.Ltodate = New System.Windows.Forms.Label()
        Me.Pfromdate = New System.Windows.Forms.Panel()
        Me.Tfromdate = New System.Windows.Forms.DateTimePicker()
        Me.Lfromdate = New System.Windows.Forms.Label()
        Me.PQuick = New System.Windows.Forms.Panel()
        Me.TQuick = New System.Windows.Forms.ComboBox()
        Me.LQuick = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Ptodate.SuspendLayout()
        Me.Pfromdate.SuspendLayout()
        Me.PQuick.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 16)
        Me.Label2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(12, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 3
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(314, 34)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.AutoSize = True
        Me.OK_Button.BackColor = System.Drawing.Color.Green
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.FlatAppearance.BorderColor = System.Drawing.SystemColors.Info
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(151, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AutoSize = True
        Me.Cancel_Button.BackColor = System.Drawing.Color.Red
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.FlatAppearance.BorderColor = System.Drawing.SystemColors.Info
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Cancel_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Cancel_Button.Location = New System.Drawing.Point(160, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(151, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "CANCEL"
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 157)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(314, 34)
        Me.Panel5.TabIndex = 28
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Ptodate)
        Me.Panel1.Controls.Add(Me.Pfromdate)
        Me.Panel1.Controls.Add(Me.PQuick)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(314, 157)
        Me.Panel1.TabIndex = 29
        '
        'Ptodate
        '
        Me.Ptodate.Controls.Add(Me.Ttodate)
        Me.Ptodate.Controls.Add(Me.Ltodate)
        Me.Ptodate.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptodate.Location = New System.Drawing.Point(0, 63)
        Me.Ptodate.Name = "Ptodate"
        Me.Ptodate.Size = New System.Drawing.Size(314, 31)
        Me.Ptodate.TabIndex = 21
        '
        'Ttodate
        '
        Me.Ttodate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.Ttodate.CustomFormat = "dd/MM/yyyy"
        Me.Ttodate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ttodate.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.Ttodate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Ttodate.Location = New System.Drawing.Point(110, 0)
        Me.Ttodate.Name = "Ttodate"
        Me.Ttodate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ttodate.Size = New System.Drawing.Size(204, 26)
        Me.Ttodate.TabIndex = 2
        '
        'Ltodate
        '
        Me.Ltodate.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ltodate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ltodate.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Ltodate.Location = New System.Drawing.Point(0, 0)
        Me.Ltodate.Name = "Ltodate"
        Me.Ltodate.Size = New System.Drawing.Size(110, 31)
        Me.Ltodate.TabIndex = 1
        Me.Ltodate.Text = "To Date"
        Me.Ltodate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pfromdate
        '
        Me.Pfromdate.Controls.Add(Me.Tfromdate)
        Me.Pfromdate.Controls.Add(Me.Lfromdate)
        Me.Pfromdate.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pfromdate.Location = New System.Drawing.Point(0, 32)
        Me.Pfromdate.Name = "Pfromdate"
        Me.Pfromdate.Size = New System.Drawing.Size(314, 31)
        Me.Pfromdate.TabIndex = 20
        '
        'Tfromdate
        '
        Me.Tfromdate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.Tfromdate.CustomFormat = "dd/MM/yyyy"
        Me.Tfromdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tfromdate.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.Tfromdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Tfromdate.Location = New System.Drawing.Point(110, 0)
        Me.Tfromdate.Name = "Tfromdate"
        Me.Tfromdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tfromdate.Size = New System.Drawing.Size(204, 26)
        Me.Tfromdate.TabIndex = 2
        '
        'Lfromdate
        '
        Me.Lfromdate.Dock = System.Windows.Forms.DockStyle.Left
        Me.Lfromdate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lfromdate.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Lfromdate.Location = New System.Drawing.Point(0, 0)
        Me.Lfromdate.Name = "Lfromdate"
        Me.Lfromdate.Size = New System.Drawing.Size(110, 31)
        Me.Lfromdate.TabIndex = 1
        Me.Lfromdate.Text = "From Date"
        Me.Lfromdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PQuick
        '
        Me.PQuick.Controls.Add(Me.TQuick)
        Me.PQuick.Controls.Add(Me.LQuick)
        Me.PQuick.Dock = System.Windows.Forms.DockStyle.Top
        Me.PQuick.Location = New System.Drawing.Point(0, 0)
        Me.PQuick.Name = "PQuick"
        Me.PQuick.Size = New System.Drawing.Size(314, 32)
        Me.PQuick.TabIndex = 19
        '
        'TQuick
        '
        Me.TQuick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TQuick.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.TQuick.FormattingEnabled = True
        Me.TQuick.Items.AddRange(New Object() {"1.Today", "2.This Week", "3.This Month", "4.Last Day", "5.Last Week", "6.Last Month", "7.Financial Year"})
        Me.TQuick.Location = New System.Drawing.Point(110, 0)
        Me.TQuick.Name = "TQuick"
        Me.TQuick.Size = New System.Drawing.Size(204, 26)
        Me.TQuick.TabIndex = 2
        Me.TQuick.Text = "Select Quick Date"
        '
        'LQuick
        '
        Me.LQuick.Dock = System.Windows.Forms.DockStyle.Left
        Me.LQuick.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LQuick.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LQuick.Location = New System.Drawing.Point(0, 0)
        Me.LQuick.Name = "LQuick"
        Me.LQuick.Size = New System.Drawing.Size(110, 32)
        Me.LQuick.TabIndex = 1
        Me.LQuick.Text = "Quick"
        Me.LQuick.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmDATESEARCH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(314, 191)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDATESEARCH"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Datesearch"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Ptodate.ResumeLayout(False)
        Me.Pfromdate.ResumeLayout(False)
        Me.PQuick.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Ptodate As System.Windows.Forms.Panel
    Friend WithEvents Ttodate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ltodate As System.Windows.Forms.Label
    Friend WithEvents Pfromdate As System.Windows.Forms.Panel
    Friend WithEvents Tfromdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lfromdate As System.Windows.Forms.Label
    Friend WithEvents PQuick As System.Windows.Forms.Panel
    Friend WithEvents TQuick As System.Windows.Forms.ComboBox
    Friend WithEvents LQuick As System.Windows.Forms.Label
End Class
