<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Master_Vehicle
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
        Me.components = New System.ComponentModel.Container()
        Me.CenterPanel = New DevExpress.XtraEditors.PanelControl()
        Me.TreeView = New System.Windows.Forms.TreeView()
        Me.Panel18 = New DevExpress.XtraEditors.PanelControl()
        Me.NameTxt = New System.Windows.Forms.TextBox()
        Me.BTNNEW = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Ownernametxt = New DevExpress.XtraEditors.GroupControl()
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CenterPanel.SuspendLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.CMS_Server.SuspendLayout()
        CType(Me.Ownernametxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ownernametxt.SuspendLayout()
        Me.SuspendLayout()
        '
        'CenterPanel
        '
        Me.CenterPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.CenterPanel.Appearance.Options.UseBackColor = True
        Me.CenterPanel.AutoSize = True
        Me.CenterPanel.Controls.Add(Me.TreeView)
        Me.CenterPanel.Controls.Add(Me.Panel18)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Location = New System.Drawing.Point(2, 26)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(325, 345)
        Me.CenterPanel.TabIndex = 15
        '
        'TreeView
        '
        Me.TreeView.BackColor = System.Drawing.Color.White
        Me.TreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView.Indent = 20
        Me.TreeView.ItemHeight = 20
        Me.TreeView.Location = New System.Drawing.Point(2, 30)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.SelectedImageKey = "0"
        Me.TreeView.Size = New System.Drawing.Size(321, 313)
        Me.TreeView.TabIndex = 34
        '
        'Panel18
        '
        Me.Panel18.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Appearance.Options.UseBackColor = True
        Me.Panel18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel18.Controls.Add(Me.NameTxt)
        Me.Panel18.Controls.Add(Me.BTNNEW)
        Me.Panel18.Controls.Add(Me.BTNSave)
        Me.Panel18.Controls.Add(Me.BTNDELETE)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(2, 2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(321, 28)
        Me.Panel18.TabIndex = 33
        '
        'NameTxt
        '
        Me.NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTxt.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTxt.Location = New System.Drawing.Point(0, 0)
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Size = New System.Drawing.Size(180, 27)
        Me.NameTxt.TabIndex = 36
        '
        'BTNNEW
        '
        Me.BTNNEW.Appearance.BorderColor = System.Drawing.Color.Blue
        Me.BTNNEW.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.BTNNEW.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNNEW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNEW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BTNNEW.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNNEW.Location = New System.Drawing.Point(180, 0)
        Me.BTNNEW.Name = "BTNNEW"
        Me.BTNNEW.Size = New System.Drawing.Size(44, 28)
        Me.BTNNEW.TabIndex = 35
        Me.BTNNEW.Text = "New"
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BorderColor = System.Drawing.Color.Green
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.Green
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.Location = New System.Drawing.Point(224, 0)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(47, 28)
        Me.BTNSave.TabIndex = 32
        Me.BTNSave.Text = "Save"
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Appearance.BorderColor = System.Drawing.Color.Red
        Me.BTNDELETE.Appearance.ForeColor = System.Drawing.Color.Red
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDELETE.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BTNDELETE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNDELETE.Location = New System.Drawing.Point(271, 0)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(50, 28)
        Me.BTNDELETE.TabIndex = 31
        Me.BTNDELETE.Text = "Delete"
        '
        'BW1
        '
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
        'Timer1
        '
        '
        'Ownernametxt
        '
        Me.Ownernametxt.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ownernametxt.AppearanceCaption.Options.UseFont = True
        Me.Ownernametxt.Controls.Add(Me.CenterPanel)
        Me.Ownernametxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ownernametxt.Location = New System.Drawing.Point(0, 0)
        Me.Ownernametxt.Name = "Ownernametxt"
        Me.Ownernametxt.Size = New System.Drawing.Size(329, 373)
        Me.Ownernametxt.TabIndex = 2
        Me.Ownernametxt.Text = "Vehicle Information"
        '
        'Master_Vehicle
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(329, 373)
        Me.Controls.Add(Me.Ownernametxt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Master_Vehicle"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicle"
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CenterPanel.ResumeLayout(False)
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.CMS_Server.ResumeLayout(False)
        CType(Me.Ownernametxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ownernametxt.ResumeLayout(False)
        Me.Ownernametxt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CenterPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Ownernametxt As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDELETE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameTxt As System.Windows.Forms.TextBox
    Friend WithEvents BTNNEW As DevExpress.XtraEditors.LabelControl
End Class
