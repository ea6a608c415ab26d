<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMSSETTINGS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMSSETTINGS))
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.TStatus = New System.Windows.Forms.CheckBox()
        Me.LPROGRESSINFO = New DevExpress.XtraEditors.LabelControl()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.TSubform = New System.Windows.Forms.ComboBox()
        Me.Label12 = New DevExpress.XtraEditors.LabelControl()
        Me.Label13 = New DevExpress.XtraEditors.LabelControl()
        Me.Label6 = New DevExpress.XtraEditors.LabelControl()
        Me.TReceiver = New System.Windows.Forms.TextBox()
        Me.TSender = New System.Windows.Forms.TextBox()
        Me.TAction = New System.Windows.Forms.ComboBox()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.txtmessage = New System.Windows.Forms.TextBox()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.TCondition = New System.Windows.Forms.TextBox()
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.TForm = New System.Windows.Forms.ComboBox()
        Me.TName = New System.Windows.Forms.ComboBox()
        Me.Panel10 = New DevExpress.XtraEditors.PanelControl()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_NAME = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.Cancel_Button = New DevExpress.XtraEditors.LabelControl()
        Me.OK_Button = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Panel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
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
        'Panel1
        '
        Me.Panel1.Appearance.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Appearance.Options.UseBackColor = True
        Me.Panel1.Controls.Add(Me.TStatus)
        Me.Panel1.Controls.Add(Me.LPROGRESSINFO)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 440)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(812, 24)
        Me.Panel1.TabIndex = 7
        '
        'TStatus
        '
        Me.TStatus.AutoSize = True
        Me.TStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.TStatus.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.TStatus.ForeColor = System.Drawing.Color.White
        Me.TStatus.Location = New System.Drawing.Point(659, 2)
        Me.TStatus.Name = "TStatus"
        Me.TStatus.Size = New System.Drawing.Size(151, 20)
        Me.TStatus.TabIndex = 5
        Me.TStatus.Text = "Enable Sending Message !"
        Me.TStatus.UseVisualStyleBackColor = True
        '
        'LPROGRESSINFO
        '
        Me.LPROGRESSINFO.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LPROGRESSINFO.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPROGRESSINFO.Appearance.ForeColor = System.Drawing.Color.White
        Me.LPROGRESSINFO.Location = New System.Drawing.Point(3, 11)
        Me.LPROGRESSINFO.Name = "LPROGRESSINFO"
        Me.LPROGRESSINFO.Size = New System.Drawing.Size(77, 12)
        Me.LPROGRESSINFO.TabIndex = 1
        Me.LPROGRESSINFO.Text = "PROGRESS INFO"
        '
        'TSubform
        '
        Me.TSubform.BackColor = System.Drawing.Color.AliceBlue
        Me.TSubform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TSubform.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSubform.ForeColor = System.Drawing.Color.Black
        Me.TSubform.FormattingEnabled = True
        Me.TSubform.Location = New System.Drawing.Point(432, 64)
        Me.TSubform.Name = "TSubform"
        Me.TSubform.Size = New System.Drawing.Size(159, 26)
        Me.TSubform.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(373, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 15)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "          Sub"
        '
        'Label13
        '
        Me.Label13.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(566, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 15)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "          Action"
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(133, 382)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 15)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "         Receiver"
        '
        'TReceiver
        '
        Me.TReceiver.BackColor = System.Drawing.Color.AliceBlue
        Me.TReceiver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TReceiver.ForeColor = System.Drawing.Color.Blue
        Me.TReceiver.Location = New System.Drawing.Point(224, 382)
        Me.TReceiver.Multiline = True
        Me.TReceiver.Name = "TReceiver"
        Me.TReceiver.Size = New System.Drawing.Size(576, 37)
        Me.TReceiver.TabIndex = 4
        '
        'TSender
        '
        Me.TSender.BackColor = System.Drawing.Color.AliceBlue
        Me.TSender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TSender.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSender.ForeColor = System.Drawing.Color.Blue
        Me.TSender.Location = New System.Drawing.Point(227, 331)
        Me.TSender.Multiline = True
        Me.TSender.Name = "TSender"
        Me.TSender.Size = New System.Drawing.Size(576, 28)
        Me.TSender.TabIndex = 4
        '
        'TAction
        '
        Me.TAction.BackColor = System.Drawing.Color.AliceBlue
        Me.TAction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAction.ForeColor = System.Drawing.Color.Black
        Me.TAction.FormattingEnabled = True
        Me.TAction.Items.AddRange(New Object() {"INSERT", "UPDATE", "DELETE"})
        Me.TAction.Location = New System.Drawing.Point(643, 62)
        Me.TAction.Name = "TAction"
        Me.TAction.Size = New System.Drawing.Size(160, 26)
        Me.TAction.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(133, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 15)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "          Message"
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(85, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 15)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "          URL Statements"
        '
        'txtURL
        '
        Me.txtURL.BackColor = System.Drawing.Color.AliceBlue
        Me.txtURL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtURL.ForeColor = System.Drawing.Color.Blue
        Me.txtURL.Location = New System.Drawing.Point(227, 266)
        Me.txtURL.Multiline = True
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(576, 46)
        Me.txtURL.TabIndex = 4
        '
        'txtmessage
        '
        Me.txtmessage.BackColor = System.Drawing.Color.AliceBlue
        Me.txtmessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmessage.ForeColor = System.Drawing.Color.Blue
        Me.txtmessage.Location = New System.Drawing.Point(224, 172)
        Me.txtmessage.Multiline = True
        Me.txtmessage.Name = "txtmessage"
        Me.txtmessage.Size = New System.Drawing.Size(579, 76)
        Me.txtmessage.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(125, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 15)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "          Condition"
        '
        'TCondition
        '
        Me.TCondition.BackColor = System.Drawing.Color.AliceBlue
        Me.TCondition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCondition.ForeColor = System.Drawing.Color.Blue
        Me.TCondition.Location = New System.Drawing.Point(224, 105)
        Me.TCondition.Multiline = True
        Me.TCondition.Name = "TCondition"
        Me.TCondition.Size = New System.Drawing.Size(579, 51)
        Me.TCondition.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Appearance.Options.UseBackColor = True
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.LabelControl1)
        Me.Panel2.Controls.Add(Me.TReceiver)
        Me.Panel2.Controls.Add(Me.txtURL)
        Me.Panel2.Controls.Add(Me.TSender)
        Me.Panel2.Controls.Add(Me.txtmessage)
        Me.Panel2.Controls.Add(Me.TCondition)
        Me.Panel2.Controls.Add(Me.TAction)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TSubform)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TForm)
        Me.Panel2.Controls.Add(Me.TName)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(812, 439)
        Me.Panel2.TabIndex = 10
        '
        'TForm
        '
        Me.TForm.BackColor = System.Drawing.Color.AliceBlue
        Me.TForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TForm.ForeColor = System.Drawing.Color.Black
        Me.TForm.FormattingEnabled = True
        Me.TForm.Items.AddRange(New Object() {"INSERT", "UPDATE", "DELETE"})
        Me.TForm.Location = New System.Drawing.Point(224, 63)
        Me.TForm.Name = "TForm"
        Me.TForm.Size = New System.Drawing.Size(173, 26)
        Me.TForm.TabIndex = 12
        '
        'TName
        '
        Me.TName.BackColor = System.Drawing.Color.AliceBlue
        Me.TName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TName.ForeColor = System.Drawing.Color.Black
        Me.TName.FormattingEnabled = True
        Me.TName.Location = New System.Drawing.Point(49, 63)
        Me.TName.Name = "TName"
        Me.TName.Size = New System.Drawing.Size(132, 26)
        Me.TName.TabIndex = 37
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label5)
        Me.Panel10.Controls.Add(Me.BTN_NAME)
        Me.Panel10.Controls.Add(Me.BTNSave)
        Me.Panel10.Controls.Add(Me.Cancel_Button)
        Me.Panel10.Controls.Add(Me.OK_Button)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(2, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(808, 54)
        Me.Panel10.TabIndex = 36
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.Label5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(67, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(500, 50)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "          Action"
        '
        'BTN_NAME
        '
        Me.BTN_NAME.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.BTN_NAME.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_NAME.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_NAME.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_NAME.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_NAME.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_NAME.Location = New System.Drawing.Point(567, 2)
        Me.BTN_NAME.Name = "BTN_NAME"
        Me.BTN_NAME.Size = New System.Drawing.Size(130, 50)
        Me.BTN_NAME.TabIndex = 8
        Me.BTN_NAME.Text = "Name"
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTNSave.Appearance.Image = CType(resources.GetObject("BTNSave.Appearance.Image"), System.Drawing.Image)
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.Location = New System.Drawing.Point(697, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(54, 50)
        Me.BTNSave.TabIndex = 7
        Me.BTNSave.Tag = ""
        Me.BTNSave.Text = "Save"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Cancel_Button.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Appearance.Image = CType(resources.GetObject("Cancel_Button.Appearance.Image"), System.Drawing.Image)
        Me.Cancel_Button.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Cancel_Button.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Cancel_Button.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.Cancel_Button.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Left
        Me.Cancel_Button.Location = New System.Drawing.Point(2, 2)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(65, 50)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Delete"
        '
        'OK_Button
        '
        Me.OK_Button.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.OK_Button.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.OK_Button.Appearance.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Appearance.Image = CType(resources.GetObject("OK_Button.Appearance.Image"), System.Drawing.Image)
        Me.OK_Button.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OK_Button.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.OK_Button.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.OK_Button.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Right
        Me.OK_Button.Location = New System.Drawing.Point(751, 2)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(55, 50)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "Send"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(-23, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "          Name"
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(156, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 15)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "          Form"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(171, 331)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 15)
        Me.LabelControl1.TabIndex = 38
        Me.LabelControl1.Text = "Sender"
        '
        'frmSMSSETTINGS
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(816, 466)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSMSSETTINGS"
        Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMS"
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Panel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LPROGRESSINFO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TSubform As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TCondition As System.Windows.Forms.TextBox
    Friend WithEvents TReceiver As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TStatus As System.Windows.Forms.CheckBox
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents txtmessage As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TAction As System.Windows.Forms.ComboBox
    Friend WithEvents TSender As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TForm As System.Windows.Forms.ComboBox
    Friend WithEvents TName As System.Windows.Forms.ComboBox
    Friend WithEvents Panel10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_NAME As DevExpress.XtraEditors.LabelControl
    Public WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OK_Button As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
