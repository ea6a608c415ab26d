<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMSSETTINGS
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
        Me.components = New System.ComponentModel.Container()
        Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_Company = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TStatus = New System.Windows.Forms.CheckBox()
        Me.LPROGRESSINFO = New System.Windows.Forms.Label()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TITLELabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TPANEL = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.BTNSave = New System.Windows.Forms.Label()
        Me.Cancel_Button = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.BTN_NAME = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TSubform = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TReceiver = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TSender = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.TForm = New System.Windows.Forms.ComboBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.TAction = New System.Windows.Forms.ComboBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TName = New System.Windows.Forms.ComboBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txtmessage = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TCondition = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CMS_Server.SuspendLayout()
        Me.CMS_Company.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TPANEL.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMS_Server
        '
        Me.CMS_Server.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_LOADSERVER})
        Me.CMS_Server.Name = "CMS"
        Me.CMS_Server.Size = New System.Drawing.Size(136, 26)
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'CMS_Company
        '
        Me.CMS_Company.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_LOADCOMPANY})
        Me.CMS_Company.Name = "CMS"
        Me.CMS_Company.Size = New System.Drawing.Size(156, 26)
        '
        'CMS_LOADCOMPANY
        '
        Me.CMS_LOADCOMPANY.Name = "CMS_LOADCOMPANY"
        Me.CMS_LOADCOMPANY.Size = New System.Drawing.Size(155, 22)
        Me.CMS_LOADCOMPANY.Text = "Load Company"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.TStatus)
        Me.Panel1.Controls.Add(Me.LPROGRESSINFO)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 594)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(629, 24)
        Me.Panel1.TabIndex = 7
        '
        'TStatus
        '
        Me.TStatus.AutoSize = True
        Me.TStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.TStatus.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.TStatus.ForeColor = System.Drawing.Color.White
        Me.TStatus.Location = New System.Drawing.Point(478, 0)
        Me.TStatus.Name = "TStatus"
        Me.TStatus.Size = New System.Drawing.Size(151, 24)
        Me.TStatus.TabIndex = 5
        Me.TStatus.Text = "Enable Sending Message !"
        Me.TStatus.UseVisualStyleBackColor = True
        '
        'LPROGRESSINFO
        '
        Me.LPROGRESSINFO.AutoSize = True
        Me.LPROGRESSINFO.BackColor = System.Drawing.Color.Transparent
        Me.LPROGRESSINFO.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPROGRESSINFO.ForeColor = System.Drawing.Color.White
        Me.LPROGRESSINFO.Location = New System.Drawing.Point(3, 11)
        Me.LPROGRESSINFO.Name = "LPROGRESSINFO"
        Me.LPROGRESSINFO.Size = New System.Drawing.Size(82, 12)
        Me.LPROGRESSINFO.TabIndex = 1
        Me.LPROGRESSINFO.Text = "PROGRESS INFO"
        '
        'TITLELabel
        '
        Me.TITLELabel.BackColor = System.Drawing.Color.Transparent
        Me.TITLELabel.Font = New System.Drawing.Font("Bodoni MT Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITLELabel.ForeColor = System.Drawing.Color.White
        Me.TITLELabel.Location = New System.Drawing.Point(3, 0)
        Me.TITLELabel.Name = "TITLELabel"
        Me.TITLELabel.Size = New System.Drawing.Size(680, 34)
        Me.TITLELabel.TabIndex = 0
        Me.TITLELabel.Text = "SMS SETTINGS"
        Me.TITLELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImage = My.Resources.Resources.mnu_back_2
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.TITLELabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(629, 91)
        Me.Panel2.TabIndex = 10
        '
        'Panel7
        '
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.TPANEL)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(629, 94)
        Me.Panel7.TabIndex = 11
        '
        'TPANEL
        '
        Me.TPANEL.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TPANEL.Controls.Add(Me.Label5)
        Me.TPANEL.Dock = System.Windows.Forms.DockStyle.Top
        Me.TPANEL.Font = New System.Drawing.Font("Californian FB", 12.0!)
        Me.TPANEL.Location = New System.Drawing.Point(0, 66)
        Me.TPANEL.Margin = New System.Windows.Forms.Padding(4)
        Me.TPANEL.Name = "TPANEL"
        Me.TPANEL.Size = New System.Drawing.Size(629, 27)
        Me.TPANEL.TabIndex = 36
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(629, 27)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "          Action"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = My.Resources.Resources.mnu_back_2
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Controls.Add(Me.BTNSave)
        Me.Panel10.Controls.Add(Me.Cancel_Button)
        Me.Panel10.Controls.Add(Me.OK_Button)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(629, 66)
        Me.Panel10.TabIndex = 35
        '
        'BTNSave
        '
        Me.BTNSave.BackColor = System.Drawing.Color.Transparent
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSave.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.BTNSave.ForeColor = System.Drawing.Color.Black
        Me.BTNSave.Image = My.Resources.Resources.bulkunit
        Me.BTNSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSave.Location = New System.Drawing.Point(164, 0)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(94, 66)
        Me.BTNSave.TabIndex = 7
        Me.BTNSave.Tag = ""
        Me.BTNSave.Text = "Save"
        Me.BTNSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Left
        Me.Cancel_Button.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Image = My.Resources.Resources.taskbar
        Me.Cancel_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Cancel_Button.Location = New System.Drawing.Point(82, 0)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(82, 66)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Delete"
        Me.Cancel_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OK_Button
        '
        Me.OK_Button.BackColor = System.Drawing.Color.Transparent
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Left
        Me.OK_Button.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.OK_Button.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Image = My.Resources.Resources.searchbatch
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OK_Button.Location = New System.Drawing.Point(0, 0)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(82, 66)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "Send"
        Me.OK_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.Controls.Add(Me.BTN_NAME)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel11.Location = New System.Drawing.Point(495, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(134, 66)
        Me.Panel11.TabIndex = 2
        '
        'BTN_NAME
        '
        Me.BTN_NAME.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_NAME.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.BTN_NAME.ForeColor = System.Drawing.Color.Black
        Me.BTN_NAME.Image = My.Resources.Resources.bulkunit
        Me.BTN_NAME.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_NAME.Location = New System.Drawing.Point(0, 0)
        Me.BTN_NAME.Name = "BTN_NAME"
        Me.BTN_NAME.Size = New System.Drawing.Size(134, 66)
        Me.BTN_NAME.TabIndex = 4
        Me.BTN_NAME.Text = "Name"
        Me.BTN_NAME.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Image = My.Resources.Resources.BMax
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(308, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 27)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "          Form"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TSubform
        '
        Me.TSubform.BackColor = System.Drawing.Color.AliceBlue
        Me.TSubform.ContextMenuStrip = Me.CMS_Company
        Me.TSubform.Dock = System.Windows.Forms.DockStyle.Top
        Me.TSubform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TSubform.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSubform.ForeColor = System.Drawing.Color.Black
        Me.TSubform.FormattingEnabled = True
        Me.TSubform.Location = New System.Drawing.Point(0, 0)
        Me.TSubform.Name = "TSubform"
        Me.TSubform.Size = New System.Drawing.Size(200, 26)
        Me.TSubform.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Image = My.Resources.Resources.BMax
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(18, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 27)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "          Sub"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Image = My.Resources.Resources.BMax
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(308, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 27)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "          Action"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Panel17)
        Me.Panel3.Controls.Add(Me.Panel16)
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.Panel14)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Panel13)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 92)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(629, 502)
        Me.Panel3.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Image = My.Resources.Resources.BMax
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(18, 351)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(478, 27)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "          Sender"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TReceiver)
        Me.Panel8.Location = New System.Drawing.Point(21, 444)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(580, 41)
        Me.Panel8.TabIndex = 14
        '
        'TReceiver
        '
        Me.TReceiver.BackColor = System.Drawing.Color.AliceBlue
        Me.TReceiver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TReceiver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TReceiver.ForeColor = System.Drawing.Color.Blue
        Me.TReceiver.Location = New System.Drawing.Point(0, 0)
        Me.TReceiver.Multiline = True
        Me.TReceiver.Name = "TReceiver"
        Me.TReceiver.Size = New System.Drawing.Size(580, 41)
        Me.TReceiver.TabIndex = 4
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TSender)
        Me.Panel9.Location = New System.Drawing.Point(21, 381)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(580, 32)
        Me.Panel9.TabIndex = 30
        '
        'TSender
        '
        Me.TSender.BackColor = System.Drawing.Color.AliceBlue
        Me.TSender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TSender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TSender.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSender.ForeColor = System.Drawing.Color.Blue
        Me.TSender.Location = New System.Drawing.Point(0, 0)
        Me.TSender.Multiline = True
        Me.TSender.Name = "TSender"
        Me.TSender.Size = New System.Drawing.Size(580, 32)
        Me.TSender.TabIndex = 4
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.TForm)
        Me.Panel17.Location = New System.Drawing.Point(395, 5)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(202, 27)
        Me.Panel17.TabIndex = 29
        '
        'TForm
        '
        Me.TForm.BackColor = System.Drawing.Color.AliceBlue
        Me.TForm.ContextMenuStrip = Me.CMS_Company
        Me.TForm.Dock = System.Windows.Forms.DockStyle.Top
        Me.TForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TForm.ForeColor = System.Drawing.Color.Black
        Me.TForm.FormattingEnabled = True
        Me.TForm.Items.AddRange(New Object() {"INSERT", "UPDATE", "DELETE"})
        Me.TForm.Location = New System.Drawing.Point(0, 0)
        Me.TForm.Name = "TForm"
        Me.TForm.Size = New System.Drawing.Size(200, 26)
        Me.TForm.TabIndex = 12
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.TAction)
        Me.Panel16.Location = New System.Drawing.Point(396, 45)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(202, 27)
        Me.Panel16.TabIndex = 28
        '
        'TAction
        '
        Me.TAction.BackColor = System.Drawing.Color.AliceBlue
        Me.TAction.ContextMenuStrip = Me.CMS_Company
        Me.TAction.Dock = System.Windows.Forms.DockStyle.Top
        Me.TAction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAction.ForeColor = System.Drawing.Color.Black
        Me.TAction.FormattingEnabled = True
        Me.TAction.Items.AddRange(New Object() {"INSERT", "UPDATE", "DELETE"})
        Me.TAction.Location = New System.Drawing.Point(0, 0)
        Me.TAction.Name = "TAction"
        Me.TAction.Size = New System.Drawing.Size(200, 26)
        Me.TAction.TabIndex = 12
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.TName)
        Me.Panel15.Location = New System.Drawing.Point(101, 5)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(202, 27)
        Me.Panel15.TabIndex = 27
        '
        'TName
        '
        Me.TName.BackColor = System.Drawing.Color.AliceBlue
        Me.TName.ContextMenuStrip = Me.CMS_Company
        Me.TName.Dock = System.Windows.Forms.DockStyle.Top
        Me.TName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TName.ForeColor = System.Drawing.Color.Black
        Me.TName.FormattingEnabled = True
        Me.TName.Location = New System.Drawing.Point(0, 0)
        Me.TName.Name = "TName"
        Me.TName.Size = New System.Drawing.Size(200, 26)
        Me.TName.TabIndex = 12
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.TSubform)
        Me.Panel14.Location = New System.Drawing.Point(100, 45)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(202, 27)
        Me.Panel14.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Image = My.Resources.Resources.BMax
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(18, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(306, 27)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "          Message"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Image = My.Resources.Resources.BMax
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(18, 267)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(600, 27)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "          URL Statements"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Image = My.Resources.Resources.BMax
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(18, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 27)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "          Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtURL)
        Me.Panel4.Location = New System.Drawing.Point(21, 297)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(580, 50)
        Me.Panel4.TabIndex = 20
        '
        'txtURL
        '
        Me.txtURL.BackColor = System.Drawing.Color.AliceBlue
        Me.txtURL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtURL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtURL.ForeColor = System.Drawing.Color.Blue
        Me.txtURL.Location = New System.Drawing.Point(0, 0)
        Me.txtURL.Multiline = True
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(580, 50)
        Me.txtURL.TabIndex = 4
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.txtmessage)
        Me.Panel13.Location = New System.Drawing.Point(21, 187)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(580, 80)
        Me.Panel13.TabIndex = 18
        '
        'txtmessage
        '
        Me.txtmessage.BackColor = System.Drawing.Color.AliceBlue
        Me.txtmessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtmessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmessage.ForeColor = System.Drawing.Color.Blue
        Me.txtmessage.Location = New System.Drawing.Point(0, 0)
        Me.txtmessage.Multiline = True
        Me.txtmessage.Name = "txtmessage"
        Me.txtmessage.Size = New System.Drawing.Size(580, 80)
        Me.txtmessage.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Image = My.Resources.Resources.BMax
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(18, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(580, 27)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "          Condition"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TCondition)
        Me.Panel5.Location = New System.Drawing.Point(21, 105)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(580, 50)
        Me.Panel5.TabIndex = 13
        '
        'TCondition
        '
        Me.TCondition.BackColor = System.Drawing.Color.AliceBlue
        Me.TCondition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCondition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCondition.ForeColor = System.Drawing.Color.Blue
        Me.TCondition.Location = New System.Drawing.Point(0, 0)
        Me.TCondition.Multiline = True
        Me.TCondition.Name = "TCondition"
        Me.TCondition.Size = New System.Drawing.Size(580, 50)
        Me.TCondition.TabIndex = 4
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label11)
        Me.Panel12.Location = New System.Drawing.Point(793, 500)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(668, 29)
        Me.Panel12.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 29)
        Me.Label11.TabIndex = 3
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Image = My.Resources.Resources.BMax
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(20, 416)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(478, 27)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "         Receiver"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SMSSETTINGS
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(633, 620)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SMSSETTINGS"
        Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOGIN"
        Me.CMS_Server.ResumeLayout(False)
        Me.CMS_Company.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TPANEL.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LPROGRESSINFO As System.Windows.Forms.Label
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TITLELabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TPANEL As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Public WithEvents BTNSave As System.Windows.Forms.Label
    Friend WithEvents Cancel_Button As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents BTN_NAME As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TSubform As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TCondition As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TReceiver As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TStatus As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents txtmessage As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents TForm As System.Windows.Forms.ComboBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents TAction As System.Windows.Forms.ComboBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents TName As System.Windows.Forms.ComboBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TSender As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
