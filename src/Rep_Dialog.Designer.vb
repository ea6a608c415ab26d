<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rep_Dialog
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

        Me.PQuick = New DevExpress.XtraEditors.PanelControl()
        Me.LQuick = New DevExpress.XtraEditors.LabelControl()
        Me.TQuick = New System.Windows.Forms.ComboBox()
        Me.Pfromdate = New DevExpress.XtraEditors.PanelControl()
        Me.Lfromdate = New DevExpress.XtraEditors.LabelControl()
        Me.Tfromdate = New System.Windows.Forms.DateTimePicker()
        Me.Ptodate = New DevExpress.XtraEditors.PanelControl()
        Me.Ltodate = New DevExpress.XtraEditors.LabelControl()
        Me.Ttodate = New System.Windows.Forms.DateTimePicker()
        Me.Ptextname1 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname1 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname1 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname2 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname2 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname2 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname3 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname3 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname3 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname4 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname4 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname4 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname5 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname5 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname5 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname6 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname6 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname6 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname7 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname7 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname7 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname8 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname8 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname8 = New DevExpress.XtraEditors.TextEdit()
        Me.Ptextname9 = New DevExpress.XtraEditors.PanelControl()
        Me.Ltextname9 = New DevExpress.XtraEditors.LabelControl()
        Me.Ttextname9 = New DevExpress.XtraEditors.TextEdit()
        Me.PButtons = New DevExpress.XtraEditors.PanelControl()
        Me.OK_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PQuick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pfromdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptodate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptextname9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ttextname9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PQuick.SuspendLayout()
        Me.Pfromdate.SuspendLayout()
        Me.Ptodate.SuspendLayout()
        Me.Ptextname1.SuspendLayout()
        Me.Ptextname2.SuspendLayout()
        Me.Ptextname3.SuspendLayout()
        Me.Ptextname4.SuspendLayout()
        Me.Ptextname5.SuspendLayout()
        Me.Ptextname6.SuspendLayout()
        Me.Ptextname7.SuspendLayout()
        Me.Ptextname8.SuspendLayout()
        Me.Ptextname9.SuspendLayout()
        Me.PButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'PQuick
        '
        Me.PQuick.Controls.Add(Me.TQuick)
        Me.PQuick.Controls.Add(Me.LQuick)
        Me.PQuick.Dock = System.Windows.Forms.DockStyle.Top
        Me.PQuick.Size = New System.Drawing.Size(360, 30)
        Me.PQuick.TabIndex = 0
        Me.PQuick.Name = "PQuick"
        '
        'LQuick
        '
        Me.LQuick.Location = New System.Drawing.Point(8, 8)
        Me.LQuick.Size = New System.Drawing.Size(110, 13)
        Me.LQuick.TabIndex = 0
        Me.LQuick.Text = "Quick"
        Me.LQuick.Name = "LQuick"
        '
        'TQuick
        '
        Me.TQuick.Location = New System.Drawing.Point(124, 5)
        Me.TQuick.Size = New System.Drawing.Size(224, 20)
        Me.TQuick.TabIndex = 1
        Me.TQuick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TQuick.Items.AddRange(New Object() {"1 Today", "2 This Week", "3 This Month", "4 Yesterday", "5 Last Week", "6 Last Month", "7 Financial Year"})
        Me.TQuick.Name = "TQuick"
        '
        'Pfromdate
        '
        Me.Pfromdate.Controls.Add(Me.Tfromdate)
        Me.Pfromdate.Controls.Add(Me.Lfromdate)
        Me.Pfromdate.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pfromdate.Size = New System.Drawing.Size(360, 30)
        Me.Pfromdate.TabIndex = 1
        Me.Pfromdate.Name = "Pfromdate"
        '
        'Lfromdate
        '
        Me.Lfromdate.Location = New System.Drawing.Point(8, 8)
        Me.Lfromdate.Size = New System.Drawing.Size(110, 13)
        Me.Lfromdate.TabIndex = 0
        Me.Lfromdate.Text = "From Date"
        Me.Lfromdate.Name = "Lfromdate"
        '
        'Tfromdate
        '
        Me.Tfromdate.Location = New System.Drawing.Point(124, 5)
        Me.Tfromdate.Size = New System.Drawing.Size(224, 20)
        Me.Tfromdate.TabIndex = 1
        Me.Tfromdate.CustomFormat = "dd/MM/yyyy"
        Me.Tfromdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Tfromdate.Name = "Tfromdate"
        '
        'Ptodate
        '
        Me.Ptodate.Controls.Add(Me.Ttodate)
        Me.Ptodate.Controls.Add(Me.Ltodate)
        Me.Ptodate.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptodate.Size = New System.Drawing.Size(360, 30)
        Me.Ptodate.TabIndex = 2
        Me.Ptodate.Name = "Ptodate"
        '
        'Ltodate
        '
        Me.Ltodate.Location = New System.Drawing.Point(8, 8)
        Me.Ltodate.Size = New System.Drawing.Size(110, 13)
        Me.Ltodate.TabIndex = 0
        Me.Ltodate.Text = "To Date"
        Me.Ltodate.Name = "Ltodate"
        '
        'Ttodate
        '
        Me.Ttodate.Location = New System.Drawing.Point(124, 5)
        Me.Ttodate.Size = New System.Drawing.Size(224, 20)
        Me.Ttodate.TabIndex = 1
        Me.Ttodate.CustomFormat = "dd/MM/yyyy"
        Me.Ttodate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Ttodate.Name = "Ttodate"
        '
        'Ptextname1
        '
        Me.Ptextname1.Controls.Add(Me.Ttextname1)
        Me.Ptextname1.Controls.Add(Me.Ltextname1)
        Me.Ptextname1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname1.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname1.TabIndex = 3
        Me.Ptextname1.Name = "Ptextname1"
        '
        'Ltextname1
        '
        Me.Ltextname1.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname1.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname1.TabIndex = 0
        Me.Ltextname1.Text = "Text 1"
        Me.Ltextname1.Name = "Ltextname1"
        '
        'Ttextname1
        '
        Me.Ttextname1.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname1.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname1.TabIndex = 1
        Me.Ttextname1.Name = "Ttextname1"
        '
        'Ptextname2
        '
        Me.Ptextname2.Controls.Add(Me.Ttextname2)
        Me.Ptextname2.Controls.Add(Me.Ltextname2)
        Me.Ptextname2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname2.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname2.TabIndex = 4
        Me.Ptextname2.Name = "Ptextname2"
        '
        'Ltextname2
        '
        Me.Ltextname2.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname2.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname2.TabIndex = 0
        Me.Ltextname2.Text = "Text 2"
        Me.Ltextname2.Name = "Ltextname2"
        '
        'Ttextname2
        '
        Me.Ttextname2.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname2.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname2.TabIndex = 1
        Me.Ttextname2.Name = "Ttextname2"
        '
        'Ptextname3
        '
        Me.Ptextname3.Controls.Add(Me.Ttextname3)
        Me.Ptextname3.Controls.Add(Me.Ltextname3)
        Me.Ptextname3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname3.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname3.TabIndex = 5
        Me.Ptextname3.Name = "Ptextname3"
        '
        'Ltextname3
        '
        Me.Ltextname3.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname3.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname3.TabIndex = 0
        Me.Ltextname3.Text = "Text 3"
        Me.Ltextname3.Name = "Ltextname3"
        '
        'Ttextname3
        '
        Me.Ttextname3.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname3.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname3.TabIndex = 1
        Me.Ttextname3.Name = "Ttextname3"
        '
        'Ptextname4
        '
        Me.Ptextname4.Controls.Add(Me.Ttextname4)
        Me.Ptextname4.Controls.Add(Me.Ltextname4)
        Me.Ptextname4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname4.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname4.TabIndex = 6
        Me.Ptextname4.Name = "Ptextname4"
        '
        'Ltextname4
        '
        Me.Ltextname4.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname4.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname4.TabIndex = 0
        Me.Ltextname4.Text = "Text 4"
        Me.Ltextname4.Name = "Ltextname4"
        '
        'Ttextname4
        '
        Me.Ttextname4.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname4.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname4.TabIndex = 1
        Me.Ttextname4.Name = "Ttextname4"
        '
        'Ptextname5
        '
        Me.Ptextname5.Controls.Add(Me.Ttextname5)
        Me.Ptextname5.Controls.Add(Me.Ltextname5)
        Me.Ptextname5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname5.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname5.TabIndex = 7
        Me.Ptextname5.Name = "Ptextname5"
        '
        'Ltextname5
        '
        Me.Ltextname5.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname5.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname5.TabIndex = 0
        Me.Ltextname5.Text = "Text 5"
        Me.Ltextname5.Name = "Ltextname5"
        '
        'Ttextname5
        '
        Me.Ttextname5.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname5.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname5.TabIndex = 1
        Me.Ttextname5.Name = "Ttextname5"
        '
        'Ptextname6
        '
        Me.Ptextname6.Controls.Add(Me.Ttextname6)
        Me.Ptextname6.Controls.Add(Me.Ltextname6)
        Me.Ptextname6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname6.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname6.TabIndex = 8
        Me.Ptextname6.Name = "Ptextname6"
        '
        'Ltextname6
        '
        Me.Ltextname6.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname6.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname6.TabIndex = 0
        Me.Ltextname6.Text = "Text 6"
        Me.Ltextname6.Name = "Ltextname6"
        '
        'Ttextname6
        '
        Me.Ttextname6.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname6.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname6.TabIndex = 1
        Me.Ttextname6.Name = "Ttextname6"
        '
        'Ptextname7
        '
        Me.Ptextname7.Controls.Add(Me.Ttextname7)
        Me.Ptextname7.Controls.Add(Me.Ltextname7)
        Me.Ptextname7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname7.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname7.TabIndex = 9
        Me.Ptextname7.Name = "Ptextname7"
        '
        'Ltextname7
        '
        Me.Ltextname7.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname7.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname7.TabIndex = 0
        Me.Ltextname7.Text = "Text 7"
        Me.Ltextname7.Name = "Ltextname7"
        '
        'Ttextname7
        '
        Me.Ttextname7.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname7.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname7.TabIndex = 1
        Me.Ttextname7.Name = "Ttextname7"
        '
        'Ptextname8
        '
        Me.Ptextname8.Controls.Add(Me.Ttextname8)
        Me.Ptextname8.Controls.Add(Me.Ltextname8)
        Me.Ptextname8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname8.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname8.TabIndex = 10
        Me.Ptextname8.Name = "Ptextname8"
        '
        'Ltextname8
        '
        Me.Ltextname8.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname8.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname8.TabIndex = 0
        Me.Ltextname8.Text = "Text 8"
        Me.Ltextname8.Name = "Ltextname8"
        '
        'Ttextname8
        '
        Me.Ttextname8.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname8.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname8.TabIndex = 1
        Me.Ttextname8.Name = "Ttextname8"
        '
        'Ptextname9
        '
        Me.Ptextname9.Controls.Add(Me.Ttextname9)
        Me.Ptextname9.Controls.Add(Me.Ltextname9)
        Me.Ptextname9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ptextname9.Size = New System.Drawing.Size(360, 30)
        Me.Ptextname9.TabIndex = 11
        Me.Ptextname9.Name = "Ptextname9"
        '
        'Ltextname9
        '
        Me.Ltextname9.Location = New System.Drawing.Point(8, 8)
        Me.Ltextname9.Size = New System.Drawing.Size(110, 13)
        Me.Ltextname9.TabIndex = 0
        Me.Ltextname9.Text = "Text 9"
        Me.Ltextname9.Name = "Ltextname9"
        '
        'Ttextname9
        '
        Me.Ttextname9.Location = New System.Drawing.Point(124, 5)
        Me.Ttextname9.Size = New System.Drawing.Size(224, 20)
        Me.Ttextname9.TabIndex = 1
        Me.Ttextname9.Name = "Ttextname9"
        '
        'PButtons
        '
        Me.PButtons.Controls.Add(Me.Cancel_Button)
        Me.PButtons.Controls.Add(Me.OK_Button)
        Me.PButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PButtons.Size = New System.Drawing.Size(360, 40)
        Me.PButtons.TabIndex = 20
        Me.PButtons.Name = "PButtons"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(176, 6)
        Me.OK_Button.Size = New System.Drawing.Size(80, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(268, 6)
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'Rep_Dialog
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.KeyPreview = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 400)
        Me.Controls.Add(Me.PButtons)
        Me.Controls.Add(Me.Ptextname9)
        Me.Controls.Add(Me.Ptextname8)
        Me.Controls.Add(Me.Ptextname7)
        Me.Controls.Add(Me.Ptextname6)
        Me.Controls.Add(Me.Ptextname5)
        Me.Controls.Add(Me.Ptextname4)
        Me.Controls.Add(Me.Ptextname3)
        Me.Controls.Add(Me.Ptextname2)
        Me.Controls.Add(Me.Ptextname1)
        Me.Controls.Add(Me.Ptodate)
        Me.Controls.Add(Me.Pfromdate)
        Me.Controls.Add(Me.PQuick)
        Me.Name = "Rep_Dialog"
        Me.Text = "Report Option"
        CType(Me.PQuick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pfromdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptodate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptextname9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ttextname9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PQuick.ResumeLayout(False)
        Me.Pfromdate.ResumeLayout(False)
        Me.Ptodate.ResumeLayout(False)
        Me.Ptextname1.ResumeLayout(False)
        Me.Ptextname2.ResumeLayout(False)
        Me.Ptextname3.ResumeLayout(False)
        Me.Ptextname4.ResumeLayout(False)
        Me.Ptextname5.ResumeLayout(False)
        Me.Ptextname6.ResumeLayout(False)
        Me.Ptextname7.ResumeLayout(False)
        Me.Ptextname8.ResumeLayout(False)
        Me.Ptextname9.ResumeLayout(False)
        Me.PButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PQuick As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LQuick As DevExpress.XtraEditors.LabelControl
    Public WithEvents TQuick As System.Windows.Forms.ComboBox
    Friend WithEvents Pfromdate As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Lfromdate As DevExpress.XtraEditors.LabelControl
    Public WithEvents Tfromdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ptodate As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltodate As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttodate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ptextname1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname5 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ptextname9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ltextname9 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Ttextname9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
