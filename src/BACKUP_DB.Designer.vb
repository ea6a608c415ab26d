<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BACKUP_DB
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BACKUP_DB))
        Me.BW1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SFD2 = New System.Windows.Forms.SaveFileDialog()
        Me.SFD1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.COMPANY_NAME = New DevExpress.XtraEditors.LabelControl()
        Me.SERVER_NAME = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_SAVE = New DevExpress.XtraEditors.LabelControl()
        Me.Cancel_Button = New DevExpress.XtraEditors.LabelControl()
        Me.FILELOCATION1 = New DevExpress.XtraEditors.LabelControl()
        Me.FILELOCATION2 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PNL = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_Defaultfile = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL.SuspendLayout()
        Me.SuspendLayout()
        '
        'SFD2
        '
        Me.SFD2.CheckPathExists = False
        Me.SFD2.OverwritePrompt = False
        '
        'SFD1
        '
        Me.SFD1.AddExtension = False
        Me.SFD1.CheckPathExists = False
        Me.SFD1.OverwritePrompt = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.COMPANY_NAME)
        Me.GroupControl1.Controls.Add(Me.SERVER_NAME)
        Me.GroupControl1.Controls.Add(Me.BTN_SAVE)
        Me.GroupControl1.Controls.Add(Me.Cancel_Button)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(467, 77)
        Me.GroupControl1.TabIndex = 49
        Me.GroupControl1.Text = "Server Information"
        '
        'COMPANY_NAME
        '
        Me.COMPANY_NAME.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMPANY_NAME.Appearance.ForeColor = System.Drawing.Color.Black
        Me.COMPANY_NAME.Location = New System.Drawing.Point(11, 52)
        Me.COMPANY_NAME.Name = "COMPANY_NAME"
        Me.COMPANY_NAME.Size = New System.Drawing.Size(85, 16)
        Me.COMPANY_NAME.TabIndex = 29
        Me.COMPANY_NAME.Text = "Companyname"
        '
        'SERVER_NAME
        '
        Me.SERVER_NAME.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SERVER_NAME.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SERVER_NAME.Location = New System.Drawing.Point(11, 28)
        Me.SERVER_NAME.Name = "SERVER_NAME"
        Me.SERVER_NAME.Size = New System.Drawing.Size(70, 16)
        Me.SERVER_NAME.TabIndex = 28
        Me.SERVER_NAME.Text = "Servername"
        '
        'BTN_SAVE
        '
        Me.BTN_SAVE.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BTN_SAVE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_SAVE.Appearance.Image = CType(resources.GetObject("BTN_SAVE.Appearance.Image"), System.Drawing.Image)
        Me.BTN_SAVE.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_SAVE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BTN_SAVE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_SAVE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_SAVE.Location = New System.Drawing.Point(381, 20)
        Me.BTN_SAVE.Name = "BTN_SAVE"
        Me.BTN_SAVE.Size = New System.Drawing.Size(46, 55)
        Me.BTN_SAVE.TabIndex = 10
        Me.BTN_SAVE.Tag = ""
        Me.BTN_SAVE.Text = "Backup"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Cancel_Button.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Appearance.Image = CType(resources.GetObject("Cancel_Button.Appearance.Image"), System.Drawing.Image)
        Me.Cancel_Button.Appearance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Cancel_Button.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.Cancel_Button.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Right
        Me.Cancel_Button.Location = New System.Drawing.Point(427, 20)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(38, 55)
        Me.Cancel_Button.TabIndex = 9
        Me.Cancel_Button.Tag = ""
        Me.Cancel_Button.Text = "Cancel"
        '
        'FILELOCATION1
        '
        Me.FILELOCATION1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FILELOCATION1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FILELOCATION1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.FILELOCATION1.Appearance.Image = CType(resources.GetObject("FILELOCATION1.Appearance.Image"), System.Drawing.Image)
        Me.FILELOCATION1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FILELOCATION1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.FILELOCATION1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.FILELOCATION1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FILELOCATION1.Location = New System.Drawing.Point(0, 77)
        Me.FILELOCATION1.Name = "FILELOCATION1"
        Me.FILELOCATION1.Size = New System.Drawing.Size(467, 34)
        Me.FILELOCATION1.TabIndex = 50
        Me.FILELOCATION1.Text = "Save Location"
        '
        'FILELOCATION2
        '
        Me.FILELOCATION2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FILELOCATION2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FILELOCATION2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.FILELOCATION2.Appearance.Image = CType(resources.GetObject("FILELOCATION2.Appearance.Image"), System.Drawing.Image)
        Me.FILELOCATION2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FILELOCATION2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.FILELOCATION2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.FILELOCATION2.Dock = System.Windows.Forms.DockStyle.Top
        Me.FILELOCATION2.Location = New System.Drawing.Point(0, 111)
        Me.FILELOCATION2.Name = "FILELOCATION2"
        Me.FILELOCATION2.Size = New System.Drawing.Size(467, 35)
        Me.FILELOCATION2.TabIndex = 51
        Me.FILELOCATION2.Text = "Save Location"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 146)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(467, 27)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 52
        '
        'PNL
        '
        Me.PNL.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.PNL.Controls.Add(Me.BTN_Defaultfile)
        Me.PNL.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PNL.Location = New System.Drawing.Point(0, 173)
        Me.PNL.Name = "PNL"
        Me.PNL.Size = New System.Drawing.Size(467, 36)
        Me.PNL.TabIndex = 53
        '
        'BTN_Defaultfile
        '
        Me.BTN_Defaultfile.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Defaultfile.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Defaultfile.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Defaultfile.Appearance.Image = CType(resources.GetObject("BTN_Defaultfile.Appearance.Image"), System.Drawing.Image)
        Me.BTN_Defaultfile.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Defaultfile.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Defaultfile.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Defaultfile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_Defaultfile.Location = New System.Drawing.Point(0, 0)
        Me.BTN_Defaultfile.Name = "BTN_Defaultfile"
        Me.BTN_Defaultfile.Size = New System.Drawing.Size(467, 36)
        Me.BTN_Defaultfile.TabIndex = 33
        '
        'BACKUP_DB
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 209)
        Me.Controls.Add(Me.PNL)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.FILELOCATION2)
        Me.Controls.Add(Me.FILELOCATION1)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BACKUP_DB"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SFD2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SFD1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents COMPANY_NAME As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SERVER_NAME As DevExpress.XtraEditors.LabelControl
    Public WithEvents BTN_SAVE As DevExpress.XtraEditors.LabelControl
    Public WithEvents Cancel_Button As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FILELOCATION1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FILELOCATION2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_Defaultfile As DevExpress.XtraEditors.LabelControl
End Class
