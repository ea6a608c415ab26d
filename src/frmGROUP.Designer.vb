<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGROUP
    Inherits DevExpress.XtraEditors.XtraDialogForm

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
        Me.ChitPanel = New System.Windows.Forms.Panel()
        Me.BTNSave = New System.Windows.Forms.Button()
        Me.Schemecmb = New System.Windows.Forms.ComboBox()
        Me.BTN_Delete = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BTN_New = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CHK_Status = New System.Windows.Forms.CheckBox()
        Me.TName = New System.Windows.Forms.TextBox()
        Me.TAmount = New System.Windows.Forms.TextBox()
        Me.TMonth = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TTime = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LPhone = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PREFIX = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ChitPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChitPanel
        '
        Me.ChitPanel.Controls.Add(Me.PREFIX)
        Me.ChitPanel.Controls.Add(Me.Label7)
        Me.ChitPanel.Controls.Add(Me.BTNSave)
        Me.ChitPanel.Controls.Add(Me.Schemecmb)
        Me.ChitPanel.Controls.Add(Me.BTN_Delete)
        Me.ChitPanel.Controls.Add(Me.Label6)
        Me.ChitPanel.Controls.Add(Me.BTN_New)
        Me.ChitPanel.Controls.Add(Me.Panel1)
        Me.ChitPanel.Controls.Add(Me.TName)
        Me.ChitPanel.Controls.Add(Me.TAmount)
        Me.ChitPanel.Controls.Add(Me.TMonth)
        Me.ChitPanel.Controls.Add(Me.Label5)
        Me.ChitPanel.Controls.Add(Me.TDate)
        Me.ChitPanel.Controls.Add(Me.Label1)
        Me.ChitPanel.Controls.Add(Me.TTime)
        Me.ChitPanel.Controls.Add(Me.Label4)
        Me.ChitPanel.Controls.Add(Me.LPhone)
        Me.ChitPanel.Controls.Add(Me.Label3)
        Me.ChitPanel.Controls.Add(Me.Label2)
        Me.ChitPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChitPanel.Location = New System.Drawing.Point(0, 0)
        Me.ChitPanel.Name = "ChitPanel"
        Me.ChitPanel.Size = New System.Drawing.Size(484, 481)
        Me.ChitPanel.TabIndex = 19
        '
        'BTNSave
        '
        Me.BTNSave.Location = New System.Drawing.Point(91, 402)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(112, 44)
        Me.BTNSave.TabIndex = 0
        Me.BTNSave.Text = "Generate"
        Me.BTNSave.UseVisualStyleBackColor = True
        '
        'Schemecmb
        '
        Me.Schemecmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Schemecmb.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Schemecmb.Items.AddRange(New Object() {"GOLD", "CASH", "FLEXI CASH", "GIFT"})
        Me.Schemecmb.Location = New System.Drawing.Point(140, 147)
        Me.Schemecmb.Name = "Schemecmb"
        Me.Schemecmb.Size = New System.Drawing.Size(316, 39)
        Me.Schemecmb.TabIndex = 3
        '
        'BTN_Delete
        '
        Me.BTN_Delete.Location = New System.Drawing.Point(209, 402)
        Me.BTN_Delete.Name = "BTN_Delete"
        Me.BTN_Delete.Size = New System.Drawing.Size(120, 44)
        Me.BTN_Delete.TabIndex = 1
        Me.BTN_Delete.Text = "Delete"
        Me.BTN_Delete.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 40)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Scheme"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BTN_New
        '
        Me.BTN_New.Location = New System.Drawing.Point(335, 402)
        Me.BTN_New.Name = "BTN_New"
        Me.BTN_New.Size = New System.Drawing.Size(123, 44)
        Me.BTN_New.TabIndex = 2
        Me.BTN_New.Text = "Cancel"
        Me.BTN_New.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CHK_Status)
        Me.Panel1.Location = New System.Drawing.Point(142, 199)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(316, 24)
        Me.Panel1.TabIndex = 3
        '
        'CHK_Status
        '
        Me.CHK_Status.AutoSize = True
        Me.CHK_Status.Checked = True
        Me.CHK_Status.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Status.Dock = System.Windows.Forms.DockStyle.Left
        Me.CHK_Status.Enabled = False
        Me.CHK_Status.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.CHK_Status.Location = New System.Drawing.Point(0, 0)
        Me.CHK_Status.Name = "CHK_Status"
        Me.CHK_Status.Size = New System.Drawing.Size(15, 24)
        Me.CHK_Status.TabIndex = 3
        Me.CHK_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CHK_Status.UseVisualStyleBackColor = True
        '
        'TName
        '
        Me.TName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TName.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TName.Location = New System.Drawing.Point(140, 12)
        Me.TName.Name = "TName"
        Me.TName.Size = New System.Drawing.Size(316, 39)
        Me.TName.TabIndex = 0
        '
        'TAmount
        '
        Me.TAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAmount.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAmount.Location = New System.Drawing.Point(140, 102)
        Me.TAmount.Name = "TAmount"
        Me.TAmount.Size = New System.Drawing.Size(316, 39)
        Me.TAmount.TabIndex = 2
        '
        'TMonth
        '
        Me.TMonth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TMonth.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMonth.Location = New System.Drawing.Point(140, 57)
        Me.TMonth.Name = "TMonth"
        Me.TMonth.Size = New System.Drawing.Size(316, 39)
        Me.TMonth.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 286)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 43)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Time"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDate
        '
        Me.TDate.CustomFormat = "dd/MM/yyyy"
        Me.TDate.Font = New System.Drawing.Font("Times New Roman", 20.25!)
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TDate.Location = New System.Drawing.Point(142, 239)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(316, 39)
        Me.TDate.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Group Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TTime
        '
        Me.TTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TTime.Font = New System.Drawing.Font("Times New Roman", 20.25!)
        Me.TTime.Location = New System.Drawing.Point(142, 287)
        Me.TTime.Mask = "AM:90:00"
        Me.TTime.Name = "TTime"
        Me.TTime.Size = New System.Drawing.Size(316, 39)
        Me.TTime.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 238)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 40)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Date"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPhone
        '
        Me.LPhone.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.Location = New System.Drawing.Point(3, 56)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(122, 40)
        Me.LPhone.TabIndex = 3
        Me.LPhone.Text = "Month"
        Me.LPhone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 40)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Status"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 40)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Amount"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PREFIX
        '
        Me.PREFIX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PREFIX.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PREFIX.Location = New System.Drawing.Point(142, 332)
        Me.PREFIX.Name = "PREFIX"
        Me.PREFIX.Size = New System.Drawing.Size(316, 39)
        Me.PREFIX.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 332)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 40)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Prefix"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmGROUP
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 481)
        Me.Controls.Add(Me.ChitPanel)
        Me.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGROUP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chitgroups"
        Me.ChitPanel.ResumeLayout(False)
        Me.ChitPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ChitPanel As System.Windows.Forms.Panel
    Friend WithEvents BTNSave As System.Windows.Forms.Button
    Friend WithEvents BTN_Delete As System.Windows.Forms.Button
    Friend WithEvents BTN_New As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CHK_Status As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TName As System.Windows.Forms.TextBox
    Friend WithEvents TAmount As System.Windows.Forms.TextBox
    Friend WithEvents LPhone As System.Windows.Forms.Label
    Friend WithEvents TMonth As System.Windows.Forms.TextBox
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Schemecmb As System.Windows.Forms.ComboBox
    Friend WithEvents PREFIX As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
