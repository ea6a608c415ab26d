<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Connection
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label20 = New DevExpress.XtraEditors.LabelControl()
        Me.Label19 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label25 = New DevExpress.XtraEditors.LabelControl()
        Me.Label8 = New DevExpress.XtraEditors.LabelControl()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShow = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_Search = New DevExpress.XtraEditors.SimpleButton()
        Me.Connectiontxt = New DevExpress.XtraEditors.TextEdit()
        Me.IDtxt = New DevExpress.XtraEditors.TextEdit()
        Me.Passwordtxt = New DevExpress.XtraEditors.TextEdit()
        Me.Companytxt = New DevExpress.XtraEditors.TextEdit()
        Me.Databasetxt = New DevExpress.XtraEditors.TextEdit()
        Me.Servernametxt = New DevExpress.XtraEditors.TextEdit()
        Me.Authendicationtxt = New DevExpress.XtraEditors.TextEdit()
        Me.Timeouttxt = New DevExpress.XtraEditors.TextEdit()
        Me.pictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Connectiontxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Passwordtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Companytxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Databasetxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Servernametxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Authendicationtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timeouttxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMS_LOADCOMPANY
        '
        Me.CMS_LOADCOMPANY.Name = "CMS_LOADCOMPANY"
        Me.CMS_LOADCOMPANY.Size = New System.Drawing.Size(155, 22)
        Me.CMS_LOADCOMPANY.Text = "Load Company"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(130, 360)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Timeout"
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(128, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 20)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Connection (*)"
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(128, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 20)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Server Name (*)"
        '
        'Label19
        '
        Me.Label19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(129, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 20)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Database (*)"
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(128, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Authendication"
        '
        'Label25
        '
        Me.Label25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(128, 245)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 20)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "ID"
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(130, 284)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 20)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Password"
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(129, 322)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 20)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Company(*)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Appearance.FontSizeDelta = 2
        Me.GroupBox5.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GroupBox5.Appearance.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Appearance.Options.UseBackColor = True
        Me.GroupBox5.Appearance.Options.UseFont = True
        Me.GroupBox5.Appearance.Options.UseForeColor = True
        Me.GroupBox5.Controls.Add(Me.LabelControl1)
        Me.GroupBox5.Controls.Add(Me.Cancel_Button)
        Me.GroupBox5.Controls.Add(Me.btnShow)
        Me.GroupBox5.Controls.Add(Me.BTN_Search)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Connectiontxt)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.IDtxt)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Passwordtxt)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Companytxt)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Databasetxt)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Servernametxt)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Authendicationtxt)
        Me.GroupBox5.Controls.Add(Me.Timeouttxt)
        Me.GroupBox5.Controls.Add(Me.pictureEdit1)
        Me.GroupBox5.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(514, 455)
        Me.GroupBox5.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Location = New System.Drawing.Point(257, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(241, 42)
        Me.LabelControl1.TabIndex = 35
        Me.LabelControl1.Text = "CONNECTION"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.Appearance.Options.UseFont = True
        Me.Cancel_Button.Location = New System.Drawing.Point(425, 405)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 38)
        Me.Cancel_Button.TabIndex = 33
        Me.Cancel_Button.Text = "Cancel"
        '
        'btnShow
        '
        Me.btnShow.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.Appearance.Options.UseFont = True
        Me.btnShow.Location = New System.Drawing.Point(333, 405)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(81, 38)
        Me.btnShow.TabIndex = 32
        Me.btnShow.Text = "Save"
        '
        'BTN_Search
        '
        Me.BTN_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Search.Appearance.Options.UseFont = True
        Me.BTN_Search.Location = New System.Drawing.Point(235, 405)
        Me.BTN_Search.Name = "BTN_Search"
        Me.BTN_Search.Size = New System.Drawing.Size(84, 38)
        Me.BTN_Search.TabIndex = 31
        Me.BTN_Search.Text = "Search"
        '
        'Connectiontxt
        '
        Me.Connectiontxt.Location = New System.Drawing.Point(251, 90)
        Me.Connectiontxt.Name = "Connectiontxt"
        Me.Connectiontxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Connectiontxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Connectiontxt.Properties.Appearance.Options.UseBackColor = True
        Me.Connectiontxt.Properties.Appearance.Options.UseFont = True
        Me.Connectiontxt.Size = New System.Drawing.Size(253, 32)
        Me.Connectiontxt.TabIndex = 18
        '
        'IDtxt
        '
        Me.IDtxt.EditValue = "None"
        Me.IDtxt.Location = New System.Drawing.Point(251, 242)
        Me.IDtxt.Name = "IDtxt"
        Me.IDtxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.IDtxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDtxt.Properties.Appearance.Options.UseBackColor = True
        Me.IDtxt.Properties.Appearance.Options.UseFont = True
        Me.IDtxt.Size = New System.Drawing.Size(253, 32)
        Me.IDtxt.TabIndex = 22
        '
        'Passwordtxt
        '
        Me.Passwordtxt.EditValue = "None"
        Me.Passwordtxt.Location = New System.Drawing.Point(251, 281)
        Me.Passwordtxt.Name = "Passwordtxt"
        Me.Passwordtxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Passwordtxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Passwordtxt.Properties.Appearance.Options.UseBackColor = True
        Me.Passwordtxt.Properties.Appearance.Options.UseFont = True
        Me.Passwordtxt.Size = New System.Drawing.Size(254, 32)
        Me.Passwordtxt.TabIndex = 23
        '
        'Companytxt
        '
        Me.Companytxt.Location = New System.Drawing.Point(251, 319)
        Me.Companytxt.Name = "Companytxt"
        Me.Companytxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Companytxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Companytxt.Properties.Appearance.Options.UseBackColor = True
        Me.Companytxt.Properties.Appearance.Options.UseFont = True
        Me.Companytxt.Size = New System.Drawing.Size(254, 32)
        Me.Companytxt.TabIndex = 24
        '
        'Databasetxt
        '
        Me.Databasetxt.Location = New System.Drawing.Point(251, 165)
        Me.Databasetxt.Name = "Databasetxt"
        Me.Databasetxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Databasetxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Databasetxt.Properties.Appearance.Options.UseBackColor = True
        Me.Databasetxt.Properties.Appearance.Options.UseFont = True
        Me.Databasetxt.Size = New System.Drawing.Size(254, 32)
        Me.Databasetxt.TabIndex = 20
        '
        'Servernametxt
        '
        Me.Servernametxt.Location = New System.Drawing.Point(251, 127)
        Me.Servernametxt.Name = "Servernametxt"
        Me.Servernametxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Servernametxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Servernametxt.Properties.Appearance.Options.UseBackColor = True
        Me.Servernametxt.Properties.Appearance.Options.UseFont = True
        Me.Servernametxt.Size = New System.Drawing.Size(255, 32)
        Me.Servernametxt.TabIndex = 19
        '
        'Authendicationtxt
        '
        Me.Authendicationtxt.EditValue = "Windows"
        Me.Authendicationtxt.Location = New System.Drawing.Point(251, 203)
        Me.Authendicationtxt.Name = "Authendicationtxt"
        Me.Authendicationtxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Authendicationtxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Authendicationtxt.Properties.Appearance.Options.UseBackColor = True
        Me.Authendicationtxt.Properties.Appearance.Options.UseFont = True
        Me.Authendicationtxt.Size = New System.Drawing.Size(255, 32)
        Me.Authendicationtxt.TabIndex = 21
        '
        'Timeouttxt
        '
        Me.Timeouttxt.EditValue = "30"
        Me.Timeouttxt.Location = New System.Drawing.Point(251, 357)
        Me.Timeouttxt.Name = "Timeouttxt"
        Me.Timeouttxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Timeouttxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timeouttxt.Properties.Appearance.Options.UseBackColor = True
        Me.Timeouttxt.Properties.Appearance.Options.UseFont = True
        Me.Timeouttxt.Size = New System.Drawing.Size(254, 32)
        Me.Timeouttxt.TabIndex = 25
        '
        'pictureEdit1
        '
        Me.pictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pictureEdit1.EditValue = My.Resources.Resources.TELVIRIXLogo1
        Me.pictureEdit1.Location = New System.Drawing.Point(-14, -7)
        Me.pictureEdit1.Name = "pictureEdit1"
        Me.pictureEdit1.Properties.AllowFocused = False
        Me.pictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.pictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pictureEdit1.Properties.ShowMenu = False
        Me.pictureEdit1.Size = New System.Drawing.Size(185, 129)
        Me.pictureEdit1.TabIndex = 34
        '
        'Connection
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(523, 464)
        Me.Controls.Add(Me.GroupBox5)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Connection"
        Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Connectiontxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Passwordtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Companytxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Databasetxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Servernametxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Authendicationtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timeouttxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Connectiontxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Passwordtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Companytxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Databasetxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Servernametxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Authendicationtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Timeouttxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Private WithEvents pictureEdit1 As DevExpress.XtraEditors.PictureEdit
End Class
