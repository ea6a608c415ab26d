<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUserinfo
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.GroupBox5 = New DevExpress.XtraEditors.GroupControl()
        Me.UserTypeTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.IDTxt = New System.Windows.Forms.Label()
        Me.OK_Button = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDelete = New DevExpress.XtraEditors.LabelControl()
        Me.ConfirmPasswordTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.OldPasswordTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CP = New System.Windows.Forms.Label()
        Me.CHK_Menu = New System.Windows.Forms.CheckBox()
        Me.AccountTxt = New DevExpress.XtraEditors.TextEdit()
        Me.NP = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CHK_Changepassword = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.OP = New System.Windows.Forms.Label()
        Me.Userprefixtxt = New DevExpress.XtraEditors.TextEdit()
        Me.NewPasswordTxt = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.UserTypeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ConfirmPasswordTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OldPasswordTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Userprefixtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewPasswordTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'GroupBox5
        '
        Me.GroupBox5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Appearance.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Appearance.Options.UseBackColor = True
        Me.GroupBox5.Appearance.Options.UseForeColor = True
        Me.GroupBox5.Controls.Add(Me.UserTypeTxt)
        Me.GroupBox5.Controls.Add(Me.PanelControl1)
        Me.GroupBox5.Controls.Add(Me.ConfirmPasswordTxt)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.NameTxt)
        Me.GroupBox5.Controls.Add(Me.OldPasswordTxt)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.CP)
        Me.GroupBox5.Controls.Add(Me.CHK_Menu)
        Me.GroupBox5.Controls.Add(Me.AccountTxt)
        Me.GroupBox5.Controls.Add(Me.NP)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.CHK_Changepassword)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.OP)
        Me.GroupBox5.Controls.Add(Me.Userprefixtxt)
        Me.GroupBox5.Controls.Add(Me.NewPasswordTxt)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Location = New System.Drawing.Point(2, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(402, 370)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.Text = "User Information"
        '
        'UserTypeTxt
        '
        Me.UserTypeTxt.EditValue = "CASHIER"
        Me.UserTypeTxt.Location = New System.Drawing.Point(152, 61)
        Me.UserTypeTxt.Name = "UserTypeTxt"
        Me.UserTypeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UserTypeTxt.Properties.Appearance.Options.UseFont = True
        Me.UserTypeTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.UserTypeTxt.Properties.Items.AddRange(New Object() {"ADMIN", "MANAGER", "CASHIER", "CHIT", "TAG", "BILLING"})
        Me.UserTypeTxt.Size = New System.Drawing.Size(244, 26)
        Me.UserTypeTxt.TabIndex = 18
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.IDTxt)
        Me.PanelControl1.Controls.Add(Me.OK_Button)
        Me.PanelControl1.Controls.Add(Me.BTNDelete)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 335)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(398, 33)
        Me.PanelControl1.TabIndex = 17
        '
        'IDTxt
        '
        Me.IDTxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.IDTxt.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.IDTxt.ForeColor = System.Drawing.Color.Black
        Me.IDTxt.Location = New System.Drawing.Point(0, 0)
        Me.IDTxt.Name = "IDTxt"
        Me.IDTxt.Size = New System.Drawing.Size(102, 33)
        Me.IDTxt.TabIndex = 14
        Me.IDTxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OK_Button
        '
        Me.OK_Button.Appearance.BorderColor = System.Drawing.Color.Green
        Me.OK_Button.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Appearance.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.OK_Button.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.OK_Button.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Right
        Me.OK_Button.Location = New System.Drawing.Point(219, 0)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(82, 33)
        Me.OK_Button.TabIndex = 7
        Me.OK_Button.Text = "Save"
        '
        'BTNDelete
        '
        Me.BTNDelete.Appearance.BorderColor = System.Drawing.Color.Green
        Me.BTNDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDelete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.BTNDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNDelete.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDelete.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BTNDelete.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNDelete.Location = New System.Drawing.Point(301, 0)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(97, 33)
        Me.BTNDelete.TabIndex = 6
        Me.BTNDelete.Text = "Delete"
        '
        'ConfirmPasswordTxt
        '
        Me.ConfirmPasswordTxt.Location = New System.Drawing.Point(152, 290)
        Me.ConfirmPasswordTxt.Name = "ConfirmPasswordTxt"
        Me.ConfirmPasswordTxt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ConfirmPasswordTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmPasswordTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ConfirmPasswordTxt.Properties.Appearance.Options.UseBackColor = True
        Me.ConfirmPasswordTxt.Properties.Appearance.Options.UseFont = True
        Me.ConfirmPasswordTxt.Properties.Appearance.Options.UseForeColor = True
        Me.ConfirmPasswordTxt.Size = New System.Drawing.Size(244, 26)
        Me.ConfirmPasswordTxt.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(33, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 22)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Userprefix"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NameTxt
        '
        Me.NameTxt.Location = New System.Drawing.Point(152, 28)
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NameTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.NameTxt.Properties.Appearance.Options.UseBackColor = True
        Me.NameTxt.Properties.Appearance.Options.UseFont = True
        Me.NameTxt.Properties.Appearance.Options.UseForeColor = True
        Me.NameTxt.Size = New System.Drawing.Size(244, 26)
        Me.NameTxt.TabIndex = 12
        '
        'OldPasswordTxt
        '
        Me.OldPasswordTxt.Location = New System.Drawing.Point(152, 223)
        Me.OldPasswordTxt.Name = "OldPasswordTxt"
        Me.OldPasswordTxt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.OldPasswordTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OldPasswordTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.OldPasswordTxt.Properties.Appearance.Options.UseBackColor = True
        Me.OldPasswordTxt.Properties.Appearance.Options.UseFont = True
        Me.OldPasswordTxt.Properties.Appearance.Options.UseForeColor = True
        Me.OldPasswordTxt.Size = New System.Drawing.Size(244, 26)
        Me.OldPasswordTxt.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(33, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 22)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Account"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CP
        '
        Me.CP.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CP.ForeColor = System.Drawing.Color.Black
        Me.CP.Location = New System.Drawing.Point(33, 287)
        Me.CP.Name = "CP"
        Me.CP.Size = New System.Drawing.Size(113, 26)
        Me.CP.TabIndex = 5
        Me.CP.Text = "Confirm Password"
        Me.CP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CHK_Menu
        '
        Me.CHK_Menu.AutoSize = True
        Me.CHK_Menu.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Menu.ForeColor = System.Drawing.Color.Black
        Me.CHK_Menu.Location = New System.Drawing.Point(15, 162)
        Me.CHK_Menu.Name = "CHK_Menu"
        Me.CHK_Menu.Size = New System.Drawing.Size(275, 23)
        Me.CHK_Menu.TabIndex = 0
        Me.CHK_Menu.Text = "Enable Menu Option For This User!"
        Me.CHK_Menu.UseVisualStyleBackColor = True
        Me.CHK_Menu.Visible = False
        '
        'AccountTxt
        '
        Me.AccountTxt.Location = New System.Drawing.Point(152, 94)
        Me.AccountTxt.Name = "AccountTxt"
        Me.AccountTxt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AccountTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.AccountTxt.Properties.Appearance.Options.UseBackColor = True
        Me.AccountTxt.Properties.Appearance.Options.UseFont = True
        Me.AccountTxt.Properties.Appearance.Options.UseForeColor = True
        Me.AccountTxt.Properties.ReadOnly = True
        Me.AccountTxt.Size = New System.Drawing.Size(244, 26)
        Me.AccountTxt.TabIndex = 1
        '
        'NP
        '
        Me.NP.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NP.ForeColor = System.Drawing.Color.Black
        Me.NP.Location = New System.Drawing.Point(33, 253)
        Me.NP.Name = "NP"
        Me.NP.Size = New System.Drawing.Size(111, 22)
        Me.NP.TabIndex = 7
        Me.NP.Text = "New Password"
        Me.NP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(33, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 22)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Name"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CHK_Changepassword
        '
        Me.CHK_Changepassword.AutoSize = True
        Me.CHK_Changepassword.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_Changepassword.ForeColor = System.Drawing.Color.Black
        Me.CHK_Changepassword.Location = New System.Drawing.Point(15, 192)
        Me.CHK_Changepassword.Name = "CHK_Changepassword"
        Me.CHK_Changepassword.Size = New System.Drawing.Size(153, 23)
        Me.CHK_Changepassword.TabIndex = 0
        Me.CHK_Changepassword.Text = "Change Password"
        Me.CHK_Changepassword.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(33, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 22)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "UserType"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OP
        '
        Me.OP.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OP.ForeColor = System.Drawing.Color.Black
        Me.OP.Location = New System.Drawing.Point(33, 220)
        Me.OP.Name = "OP"
        Me.OP.Size = New System.Drawing.Size(111, 22)
        Me.OP.TabIndex = 7
        Me.OP.Text = "Old Password"
        Me.OP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Userprefixtxt
        '
        Me.Userprefixtxt.Location = New System.Drawing.Point(152, 127)
        Me.Userprefixtxt.Name = "Userprefixtxt"
        Me.Userprefixtxt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Userprefixtxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Userprefixtxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Userprefixtxt.Properties.Appearance.Options.UseBackColor = True
        Me.Userprefixtxt.Properties.Appearance.Options.UseFont = True
        Me.Userprefixtxt.Properties.Appearance.Options.UseForeColor = True
        Me.Userprefixtxt.Size = New System.Drawing.Size(244, 26)
        Me.Userprefixtxt.TabIndex = 7
        '
        'NewPasswordTxt
        '
        Me.NewPasswordTxt.Location = New System.Drawing.Point(152, 256)
        Me.NewPasswordTxt.Name = "NewPasswordTxt"
        Me.NewPasswordTxt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NewPasswordTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewPasswordTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.NewPasswordTxt.Properties.Appearance.Options.UseBackColor = True
        Me.NewPasswordTxt.Properties.Appearance.Options.UseFont = True
        Me.NewPasswordTxt.Properties.Appearance.Options.UseForeColor = True
        Me.NewPasswordTxt.Size = New System.Drawing.Size(244, 26)
        Me.NewPasswordTxt.TabIndex = 1
        '
        'frmUserinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 373)
        Me.Controls.Add(Me.GroupBox5)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUserinfo"
        Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.UserTypeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ConfirmPasswordTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OldPasswordTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Userprefixtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewPasswordTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ConfirmPasswordTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents NameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OldPasswordTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents CP As Label
    Friend WithEvents CHK_Menu As CheckBox
    Friend WithEvents AccountTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NP As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents CHK_Changepassword As CheckBox
    Friend WithEvents Label19 As Label
    Friend WithEvents OP As Label
    Friend WithEvents Userprefixtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NewPasswordTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents IDTxt As Label
    Friend WithEvents OK_Button As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDelete As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UserTypeTxt As DevExpress.XtraEditors.ComboBoxEdit
End Class
