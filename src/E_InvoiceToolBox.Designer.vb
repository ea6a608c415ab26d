<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class E_InvoiceToolBox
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LError = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LShipping = New DevExpress.XtraEditors.LabelControl()
        Me.LVNO = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LEWayBillDate = New DevExpress.XtraEditors.LabelControl()
        Me.LEWayBillNo = New DevExpress.XtraEditors.LabelControl()
        Me.LSignedInvoice = New DevExpress.XtraEditors.LabelControl()
        Me.LSignedQR = New DevExpress.XtraEditors.LabelControl()
        Me.LAckDate = New DevExpress.XtraEditors.LabelControl()
        Me.LAckNo = New DevExpress.XtraEditors.LabelControl()
        Me.LIRNCode = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LStatus = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LEwayvalid = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OK_Button.Location = New System.Drawing.Point(2, 2)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(143, 42)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Right
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Cancel_Button.Location = New System.Drawing.Point(145, 2)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(101, 42)
        Me.Cancel_Button.TabIndex = 71
        Me.Cancel_Button.Text = "Cancel"
        '
        'LError
        '
        Me.LError.Location = New System.Drawing.Point(91, 398)
        Me.LError.Multiline = True
        Me.LError.Name = "LError"
        Me.LError.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LError.Size = New System.Drawing.Size(409, 180)
        Me.LError.TabIndex = 77
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(91, 365)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(409, 22)
        Me.LabelControl8.TabIndex = 76
        Me.LabelControl8.Text = "Report"
        '
        'LShipping
        '
        Me.LShipping.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LShipping.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LShipping.Appearance.ForeColor = System.Drawing.Color.White
        Me.LShipping.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LShipping.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LShipping.Dock = System.Windows.Forms.DockStyle.Top
        Me.LShipping.Location = New System.Drawing.Point(0, 0)
        Me.LShipping.Name = "LShipping"
        Me.LShipping.Size = New System.Drawing.Size(595, 27)
        Me.LShipping.TabIndex = 75
        Me.LShipping.Text = "E-Invoice Generating"
        '
        'LVNO
        '
        Me.LVNO.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVNO.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LVNO.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LVNO.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LVNO.Location = New System.Drawing.Point(91, 85)
        Me.LVNO.Name = "LVNO"
        Me.LVNO.Size = New System.Drawing.Size(409, 29)
        Me.LVNO.TabIndex = 74
        Me.LVNO.Text = "VNo"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LEwayvalid)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LEWayBillDate)
        Me.GroupControl1.Controls.Add(Me.LEWayBillNo)
        Me.GroupControl1.Controls.Add(Me.LSignedInvoice)
        Me.GroupControl1.Controls.Add(Me.LSignedQR)
        Me.GroupControl1.Controls.Add(Me.LAckDate)
        Me.GroupControl1.Controls.Add(Me.LAckNo)
        Me.GroupControl1.Controls.Add(Me.LIRNCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(91, 120)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(409, 240)
        Me.GroupControl1.TabIndex = 73
        Me.GroupControl1.Text = "E-Invoice Details"
        '
        'LEWayBillDate
        '
        Me.LEWayBillDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEWayBillDate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LEWayBillDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LEWayBillDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LEWayBillDate.Location = New System.Drawing.Point(108, 191)
        Me.LEWayBillDate.Name = "LEWayBillDate"
        Me.LEWayBillDate.Size = New System.Drawing.Size(296, 22)
        Me.LEWayBillDate.TabIndex = 20
        Me.LEWayBillDate.Text = "E-Way Bill Date"
        '
        'LEWayBillNo
        '
        Me.LEWayBillNo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEWayBillNo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LEWayBillNo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LEWayBillNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LEWayBillNo.Location = New System.Drawing.Point(108, 163)
        Me.LEWayBillNo.Name = "LEWayBillNo"
        Me.LEWayBillNo.Size = New System.Drawing.Size(296, 22)
        Me.LEWayBillNo.TabIndex = 19
        Me.LEWayBillNo.Text = "E Way Bill No"
        '
        'LSignedInvoice
        '
        Me.LSignedInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSignedInvoice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LSignedInvoice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LSignedInvoice.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LSignedInvoice.Location = New System.Drawing.Point(108, 135)
        Me.LSignedInvoice.Name = "LSignedInvoice"
        Me.LSignedInvoice.Size = New System.Drawing.Size(296, 22)
        Me.LSignedInvoice.TabIndex = 18
        Me.LSignedInvoice.Text = "Signed Invoice"
        '
        'LSignedQR
        '
        Me.LSignedQR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSignedQR.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LSignedQR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LSignedQR.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LSignedQR.Location = New System.Drawing.Point(108, 107)
        Me.LSignedQR.Name = "LSignedQR"
        Me.LSignedQR.Size = New System.Drawing.Size(296, 22)
        Me.LSignedQR.TabIndex = 17
        Me.LSignedQR.Text = "Signed QR"
        '
        'LAckDate
        '
        Me.LAckDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAckDate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAckDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LAckDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAckDate.Location = New System.Drawing.Point(108, 79)
        Me.LAckDate.Name = "LAckDate"
        Me.LAckDate.Size = New System.Drawing.Size(296, 22)
        Me.LAckDate.TabIndex = 16
        Me.LAckDate.Text = "Ack Date"
        '
        'LAckNo
        '
        Me.LAckNo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAckNo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAckNo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LAckNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAckNo.Location = New System.Drawing.Point(108, 51)
        Me.LAckNo.Name = "LAckNo"
        Me.LAckNo.Size = New System.Drawing.Size(296, 22)
        Me.LAckNo.TabIndex = 15
        Me.LAckNo.Text = "Ack No"
        '
        'LIRNCode
        '
        Me.LIRNCode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LIRNCode.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LIRNCode.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LIRNCode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LIRNCode.Location = New System.Drawing.Point(108, 23)
        Me.LIRNCode.Name = "LIRNCode"
        Me.LIRNCode.Size = New System.Drawing.Size(296, 22)
        Me.LIRNCode.TabIndex = 14
        Me.LIRNCode.Text = "IRN Code"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(5, 191)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "E-Way Bill Date:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(5, 163)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "E Way Bill No:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(5, 135)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl5.TabIndex = 11
        Me.LabelControl5.Text = "Signed Invoice:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(5, 107)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "Signed QR:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(5, 79)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Ack Date:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(5, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Ack No:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "IRN Code:"
        '
        'LStatus
        '
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStatus.Location = New System.Drawing.Point(0, 60)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(595, 19)
        Me.LStatus.TabIndex = 72
        Me.LStatus.Text = "E-Invoice Generating"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.OK_Button)
        Me.PanelControl1.Controls.Add(Me.Cancel_Button)
        Me.PanelControl1.Location = New System.Drawing.Point(175, 596)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(248, 46)
        Me.PanelControl1.TabIndex = 78
        '
        'LEwayvalid
        '
        Me.LEwayvalid.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEwayvalid.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LEwayvalid.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LEwayvalid.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LEwayvalid.Location = New System.Drawing.Point(108, 213)
        Me.LEwayvalid.Name = "LEwayvalid"
        Me.LEwayvalid.Size = New System.Drawing.Size(296, 22)
        Me.LEwayvalid.TabIndex = 22
        Me.LEwayvalid.Text = "E-Way Bill Date"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(5, 213)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(96, 22)
        Me.LabelControl10.TabIndex = 21
        Me.LabelControl10.Text = "E-Way Valid:"
        '
        'E_InvoiceToolBox
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(595, 672)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.LError)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LShipping)
        Me.Controls.Add(Me.LVNO)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "E_InvoiceToolBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Shipping"
        Me.TopMost = True
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents LError As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LShipping As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LVNO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LEWayBillDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LEWayBillNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LSignedInvoice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LSignedQR As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAckDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAckNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LIRNCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LEwayvalid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
End Class
