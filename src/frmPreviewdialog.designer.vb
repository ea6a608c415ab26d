<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreviewdialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreviewdialog))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.MPName = New DevExpress.XtraEditors.LabelControl()
        Me.LVNo = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Print_TYPE = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Copy = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_DEFAULT_BILL = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Print = New DevExpress.XtraEditors.LabelControl()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.MPName)
        Me.PanelControl1.Controls.Add(Me.LVNo)
        Me.PanelControl1.Controls.Add(Me.BTN_Print_TYPE)
        Me.PanelControl1.Controls.Add(Me.BTN_Copy)
        Me.PanelControl1.Controls.Add(Me.BTN_DEFAULT_BILL)
        Me.PanelControl1.Controls.Add(Me.BTN_Print)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(831, 22)
        Me.PanelControl1.TabIndex = 1
        '
        'MPName
        '
        Me.MPName.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.MPName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.MPName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.MPName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MPName.LineColor = System.Drawing.Color.White
        Me.MPName.LineVisible = True
        Me.MPName.Location = New System.Drawing.Point(46, 2)
        Me.MPName.Name = "MPName"
        Me.MPName.Size = New System.Drawing.Size(306, 18)
        Me.MPName.TabIndex = 46
        Me.MPName.Text = "ACCOUNT"
        '
        'LVNo
        '
        Me.LVNo.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVNo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LVNo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LVNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.LVNo.LineColor = System.Drawing.Color.White
        Me.LVNo.LineVisible = True
        Me.LVNo.Location = New System.Drawing.Point(2, 2)
        Me.LVNo.Name = "LVNo"
        Me.LVNo.Padding = New System.Windows.Forms.Padding(5, 0, 10, 0)
        Me.LVNo.Size = New System.Drawing.Size(44, 15)
        Me.LVNo.TabIndex = 45
        Me.LVNo.Text = "VNO"
        '
        'BTN_Print_TYPE
        '
        Me.BTN_Print_TYPE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Print_TYPE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_Print_TYPE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_Print_TYPE.AppearanceHovered.ForeColor = System.Drawing.Color.Orange
        Me.BTN_Print_TYPE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.BTN_Print_TYPE.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Print_TYPE.Location = New System.Drawing.Point(352, 2)
        Me.BTN_Print_TYPE.Name = "BTN_Print_TYPE"
        Me.BTN_Print_TYPE.Size = New System.Drawing.Size(127, 16)
        Me.BTN_Print_TYPE.TabIndex = 43
        Me.BTN_Print_TYPE.Text = "(P/T/D) Print Type:"
        '
        'BTN_Copy
        '
        Me.BTN_Copy.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Copy.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_Copy.Appearance.Image = CType(resources.GetObject("BTN_Copy.Appearance.Image"), System.Drawing.Image)
        Me.BTN_Copy.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Copy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_Copy.AppearanceHovered.ForeColor = System.Drawing.Color.Orange
        Me.BTN_Copy.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Copy.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Copy.Location = New System.Drawing.Point(479, 2)
        Me.BTN_Copy.Name = "BTN_Copy"
        Me.BTN_Copy.Size = New System.Drawing.Size(146, 18)
        Me.BTN_Copy.TabIndex = 42
        Me.BTN_Copy.Text = "COPY:"
        '
        'BTN_DEFAULT_BILL
        '
        Me.BTN_DEFAULT_BILL.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_DEFAULT_BILL.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_DEFAULT_BILL.Appearance.Image = CType(resources.GetObject("BTN_DEFAULT_BILL.Appearance.Image"), System.Drawing.Image)
        Me.BTN_DEFAULT_BILL.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_DEFAULT_BILL.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_DEFAULT_BILL.AppearanceHovered.ForeColor = System.Drawing.Color.Orange
        Me.BTN_DEFAULT_BILL.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_DEFAULT_BILL.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_DEFAULT_BILL.Location = New System.Drawing.Point(625, 2)
        Me.BTN_DEFAULT_BILL.Name = "BTN_DEFAULT_BILL"
        Me.BTN_DEFAULT_BILL.Size = New System.Drawing.Size(146, 18)
        Me.BTN_DEFAULT_BILL.TabIndex = 41
        Me.BTN_DEFAULT_BILL.Text = "Set DEFAULT BILL"
        '
        'BTN_Print
        '
        Me.BTN_Print.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Print.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BTN_Print.Appearance.Image = CType(resources.GetObject("BTN_Print.Appearance.Image"), System.Drawing.Image)
        Me.BTN_Print.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Print.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Print.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Print.AppearanceHovered.ForeColor = System.Drawing.Color.Orange
        Me.BTN_Print.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Print.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Print.Location = New System.Drawing.Point(771, 2)
        Me.BTN_Print.Name = "BTN_Print"
        Me.BTN_Print.Size = New System.Drawing.Size(58, 18)
        Me.BTN_Print.TabIndex = 25
        Me.BTN_Print.Text = "Print"
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(0, 22)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(831, 455)
        Me.PrintPreviewControl1.TabIndex = 2
        '
        'frmPreviewdialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 477)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPreviewdialog"
        Me.Text = "frmPreviewdialog"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_Print As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents BTN_DEFAULT_BILL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Copy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Print_TYPE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MPName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LVNo As DevExpress.XtraEditors.LabelControl
End Class
