<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PRINT_PREVIEWDIALOG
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LPRODUCT = New DevExpress.XtraEditors.LabelControl()
        Me.BTNConfig = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_BILLID = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_VNO = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Print = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_Close = New DevExpress.XtraEditors.LabelControl()
        Me.PREVIEWPANEL = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PREVIEWPANEL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LPRODUCT)
        Me.PanelControl1.Controls.Add(Me.BTNConfig)
        Me.PanelControl1.Controls.Add(Me.BTN_BILLID)
        Me.PanelControl1.Controls.Add(Me.BTN_VNO)
        Me.PanelControl1.Controls.Add(Me.BTN_Print)
        Me.PanelControl1.Controls.Add(Me.BTN_Close)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(831, 34)
        Me.PanelControl1.TabIndex = 0
        '
        'LPRODUCT
        '
        Me.LPRODUCT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LPRODUCT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LPRODUCT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPRODUCT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LPRODUCT.Location = New System.Drawing.Point(242, 2)
        Me.LPRODUCT.Name = "LPRODUCT"
        Me.LPRODUCT.Size = New System.Drawing.Size(307, 30)
        Me.LPRODUCT.TabIndex = 0
        Me.LPRODUCT.Text = "BILL"
        Me.LPRODUCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNConfig
        '
        Me.BTNConfig.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNConfig.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNConfig.Location = New System.Drawing.Point(162, 2)
        Me.BTNConfig.Name = "BTNConfig"
        Me.BTNConfig.Size = New System.Drawing.Size(80, 30)
        Me.BTNConfig.TabIndex = 1
        Me.BTNConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_BILLID
        '
        Me.BTN_BILLID.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_BILLID.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_BILLID.Location = New System.Drawing.Point(82, 2)
        Me.BTN_BILLID.Name = "BTN_BILLID"
        Me.BTN_BILLID.Size = New System.Drawing.Size(80, 30)
        Me.BTN_BILLID.TabIndex = 2
        Me.BTN_BILLID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_VNO
        '
        Me.BTN_VNO.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_VNO.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_VNO.Location = New System.Drawing.Point(2, 2)
        Me.BTN_VNO.Name = "BTN_VNO"
        Me.BTN_VNO.Size = New System.Drawing.Size(80, 30)
        Me.BTN_VNO.TabIndex = 3
        Me.BTN_VNO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_Print
        '
        Me.BTN_Print.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_Print.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Print.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Print.Location = New System.Drawing.Point(669, 2)
        Me.BTN_Print.Name = "BTN_Print"
        Me.BTN_Print.Size = New System.Drawing.Size(80, 30)
        Me.BTN_Print.TabIndex = 4
        Me.BTN_Print.Text = "Print"
        Me.BTN_Print.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Close
        '
        Me.BTN_Close.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Close.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Close.Location = New System.Drawing.Point(749, 2)
        Me.BTN_Close.Name = "BTN_Close"
        Me.BTN_Close.Size = New System.Drawing.Size(80, 30)
        Me.BTN_Close.TabIndex = 5
        Me.BTN_Close.Text = "Close"
        Me.BTN_Close.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PREVIEWPANEL
        '
        Me.PREVIEWPANEL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PREVIEWPANEL.Location = New System.Drawing.Point(0, 34)
        Me.PREVIEWPANEL.Name = "PREVIEWPANEL"
        Me.PREVIEWPANEL.Size = New System.Drawing.Size(831, 443)
        Me.PREVIEWPANEL.TabIndex = 1
        '
        'PRINT_PREVIEWDIALOG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 477)
        Me.Controls.Add(Me.PREVIEWPANEL)
        Me.Controls.Add(Me.PanelControl1)
        Me.KeyPreview = True
        Me.Name = "PRINT_PREVIEWDIALOG"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Preview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PREVIEWPANEL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LPRODUCT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNConfig As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_BILLID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_VNO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Print As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Close As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PREVIEWPANEL As DevExpress.XtraEditors.PanelControl
End Class
