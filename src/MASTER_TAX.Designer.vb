<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MASTER_TAX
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
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CenterPanel = New DevExpress.XtraEditors.PanelControl()
        Me.Panel3 = New DevExpress.XtraEditors.PanelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.Panel24 = New DevExpress.XtraEditors.PanelControl()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RateTxt = New System.Windows.Forms.TextBox()
        Me.Panel18 = New DevExpress.XtraEditors.PanelControl()
        Me.NameTxt = New System.Windows.Forms.TextBox()
        Me.TreeView = New System.Windows.Forms.TreeView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.IDTxt = New DevExpress.XtraEditors.LabelControl()
        Me.BTNNEW = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.BTNDELETE = New DevExpress.XtraEditors.LabelControl()
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CenterPanel.SuspendLayout()
        CType(Me.Panel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Panel24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.CMS_Server.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label20.Location = New System.Drawing.Point(9, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 18)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Name"
        '
        'CenterPanel
        '
        Me.CenterPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.CenterPanel.Appearance.Options.UseBackColor = True
        Me.CenterPanel.AutoSize = True
        Me.CenterPanel.Controls.Add(Me.Panel3)
        Me.CenterPanel.Controls.Add(Me.Panel24)
        Me.CenterPanel.Controls.Add(Me.Panel18)
        Me.CenterPanel.Controls.Add(Me.TreeView)
        Me.CenterPanel.Controls.Add(Me.PanelControl1)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Location = New System.Drawing.Point(2, 20)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(530, 351)
        Me.CenterPanel.TabIndex = 15
        '
        'Panel3
        '
        Me.Panel3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Appearance.Options.UseBackColor = True
        Me.Panel3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.DescriptionTxt)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(160, 62)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(368, 30)
        Me.Panel3.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(9, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Description"
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.BackColor = System.Drawing.SystemColors.Window
        Me.DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.DescriptionTxt.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(122, 0)
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.Size = New System.Drawing.Size(246, 27)
        Me.DescriptionTxt.TabIndex = 14
        '
        'Panel24
        '
        Me.Panel24.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Appearance.Options.UseBackColor = True
        Me.Panel24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel24.Controls.Add(Me.Label25)
        Me.Panel24.Controls.Add(Me.RateTxt)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(160, 32)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(368, 30)
        Me.Panel24.TabIndex = 34
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label25.Location = New System.Drawing.Point(9, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 18)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Rate"
        '
        'RateTxt
        '
        Me.RateTxt.BackColor = System.Drawing.SystemColors.Window
        Me.RateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RateTxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.RateTxt.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateTxt.Location = New System.Drawing.Point(122, 0)
        Me.RateTxt.Name = "RateTxt"
        Me.RateTxt.Size = New System.Drawing.Size(246, 27)
        Me.RateTxt.TabIndex = 14
        '
        'Panel18
        '
        Me.Panel18.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Appearance.Options.UseBackColor = True
        Me.Panel18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel18.Controls.Add(Me.Label20)
        Me.Panel18.Controls.Add(Me.NameTxt)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(160, 2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(368, 30)
        Me.Panel18.TabIndex = 33
        '
        'NameTxt
        '
        Me.NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.NameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameTxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.NameTxt.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTxt.Location = New System.Drawing.Point(122, 0)
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Size = New System.Drawing.Size(246, 27)
        Me.NameTxt.TabIndex = 2
        '
        'TreeView
        '
        Me.TreeView.BackColor = System.Drawing.Color.White
        Me.TreeView.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView.Indent = 20
        Me.TreeView.ItemHeight = 20
        Me.TreeView.Location = New System.Drawing.Point(2, 2)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.SelectedImageKey = "0"
        Me.TreeView.Size = New System.Drawing.Size(158, 307)
        Me.TreeView.TabIndex = 31
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.IDTxt)
        Me.PanelControl1.Controls.Add(Me.BTNNEW)
        Me.PanelControl1.Controls.Add(Me.BTNSave)
        Me.PanelControl1.Controls.Add(Me.BTNDELETE)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 309)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(526, 40)
        Me.PanelControl1.TabIndex = 30
        '
        'IDTxt
        '
        Me.IDTxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.IDTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IDTxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.IDTxt.Location = New System.Drawing.Point(2, 2)
        Me.IDTxt.Name = "IDTxt"
        Me.IDTxt.Size = New System.Drawing.Size(66, 36)
        Me.IDTxt.TabIndex = 31
        '
        'BTNNEW
        '
        Me.BTNNEW.Appearance.BorderColor = System.Drawing.Color.Blue
        Me.BTNNEW.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.BTNNEW.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNNEW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNEW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BTNNEW.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNNEW.Location = New System.Drawing.Point(326, 2)
        Me.BTNNEW.Name = "BTNNEW"
        Me.BTNNEW.Size = New System.Drawing.Size(66, 36)
        Me.BTNNEW.TabIndex = 30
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
        Me.BTNSave.Location = New System.Drawing.Point(392, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(66, 36)
        Me.BTNSave.TabIndex = 29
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
        Me.BTNDELETE.Location = New System.Drawing.Point(458, 2)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(66, 36)
        Me.BTNDELETE.TabIndex = 28
        Me.BTNDELETE.Text = "Delete"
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CenterPanel)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(534, 373)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Tax Information"
        '
        'MASTER_TAX
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(534, 373)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MASTER_TAX"
        Me.Text = "Master_Taxinfo"
        CType(Me.CenterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CenterPanel.ResumeLayout(False)
        CType(Me.Panel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Panel24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.Panel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.CMS_Server.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CenterPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DescriptionTxt As System.Windows.Forms.TextBox
    Friend WithEvents Panel24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NameTxt As System.Windows.Forms.TextBox
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents IDTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNNEW As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDELETE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
End Class
