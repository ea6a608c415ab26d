<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Logon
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Connectiontxt = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Connection = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Companytxt = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Company = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Usernametxt = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Username = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.Passwordtxt = New DevExpress.XtraEditors.TextEdit()
        Me.btnLogin = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.Connectiontxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Companytxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Usernametxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Passwordtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 23)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LOGIN"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Connection"
        '
        'Connectiontxt
        '
        Me.Connectiontxt.Location = New System.Drawing.Point(100, 50)
        Me.Connectiontxt.Name = "Connectiontxt"
        Me.Connectiontxt.Size = New System.Drawing.Size(220, 20)
        Me.Connectiontxt.TabIndex = 2
        '
        'BTN_Connection
        '
        Me.BTN_Connection.Location = New System.Drawing.Point(324, 50)
        Me.BTN_Connection.Name = "BTN_Connection"
        Me.BTN_Connection.Size = New System.Drawing.Size(28, 20)
        Me.BTN_Connection.TabIndex = 3
        Me.BTN_Connection.TabStop = False
        Me.BTN_Connection.Text = "..."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Company"
        '
        'Companytxt
        '
        Me.Companytxt.Location = New System.Drawing.Point(100, 82)
        Me.Companytxt.Name = "Companytxt"
        Me.Companytxt.Size = New System.Drawing.Size(220, 20)
        Me.Companytxt.TabIndex = 5
        '
        'BTN_Company
        '
        Me.BTN_Company.Location = New System.Drawing.Point(324, 82)
        Me.BTN_Company.Name = "BTN_Company"
        Me.BTN_Company.Size = New System.Drawing.Size(28, 20)
        Me.BTN_Company.TabIndex = 6
        Me.BTN_Company.TabStop = False
        Me.BTN_Company.Text = "..."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(14, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Username"
        '
        'Usernametxt
        '
        Me.Usernametxt.Location = New System.Drawing.Point(100, 114)
        Me.Usernametxt.Name = "Usernametxt"
        Me.Usernametxt.Size = New System.Drawing.Size(220, 20)
        Me.Usernametxt.TabIndex = 8
        '
        'BTN_Username
        '
        Me.BTN_Username.Location = New System.Drawing.Point(324, 114)
        Me.BTN_Username.Name = "BTN_Username"
        Me.BTN_Username.Size = New System.Drawing.Size(28, 20)
        Me.BTN_Username.TabIndex = 9
        Me.BTN_Username.TabStop = False
        Me.BTN_Username.Text = "..."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(14, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Password"
        '
        'Passwordtxt
        '
        Me.Passwordtxt.Location = New System.Drawing.Point(100, 146)
        Me.Passwordtxt.Name = "Passwordtxt"
        Me.Passwordtxt.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Passwordtxt.Size = New System.Drawing.Size(252, 20)
        Me.Passwordtxt.TabIndex = 11
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(170, 186)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(90, 30)
        Me.btnLogin.TabIndex = 12
        Me.btnLogin.Text = "Login"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(262, 186)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(90, 30)
        Me.Cancel_Button.TabIndex = 13
        Me.Cancel_Button.Text = "Cancel"
        '
        'Logon
        '
        Me.AcceptButton = Me.btnLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(366, 228)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.Passwordtxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BTN_Username)
        Me.Controls.Add(Me.Usernametxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BTN_Company)
        Me.Controls.Add(Me.Companytxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BTN_Connection)
        Me.Controls.Add(Me.Connectiontxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Logon"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        CType(Me.Connectiontxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Companytxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Usernametxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Passwordtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Connectiontxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Connection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Companytxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Company As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Usernametxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Username As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Passwordtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnLogin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
