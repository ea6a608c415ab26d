<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BARCODE_PRINT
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

        Me.TITLELabel = New DevExpress.XtraEditors.LabelControl()
        Me.LGrid = New System.Windows.Forms.DataGridView()
        Me.LBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LProduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LCopies = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.PackingDatetxt = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Print = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.LGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PackingDatetxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TITLELabel
        '
        Me.TITLELabel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TITLELabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TITLELabel.Location = New System.Drawing.Point(12, 10)
        Me.TITLELabel.Size = New System.Drawing.Size(520, 22)
        Me.TITLELabel.TabIndex = 0
        Me.TITLELabel.Text = "BARCODE PRINT"
        Me.TITLELabel.Name = "TITLELabel"
        '
        'LGrid
        '
        Me.LGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LBarcode, Me.LProduct, Me.LRate, Me.LCopies})
        Me.LGrid.AllowUserToAddRows = False
        Me.LGrid.RowHeadersVisible = False
        Me.LGrid.BackgroundColor = System.Drawing.Color.White
        Me.LGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.LGrid.Location = New System.Drawing.Point(12, 40)
        Me.LGrid.Size = New System.Drawing.Size(520, 260)
        Me.LGrid.TabIndex = 1
        Me.LGrid.Name = "LGrid"
        '
        'LBarcode
        '
        Me.LBarcode.HeaderText = "Barcode"
        Me.LBarcode.ReadOnly = True
        Me.LBarcode.FillWeight = 25
        Me.LBarcode.Name = "LBarcode"
        '
        'LProduct
        '
        Me.LProduct.HeaderText = "Product"
        Me.LProduct.ReadOnly = True
        Me.LProduct.FillWeight = 40
        Me.LProduct.Name = "LProduct"
        '
        'LRate
        '
        Me.LRate.HeaderText = "MRP"
        Me.LRate.ReadOnly = True
        Me.LRate.FillWeight = 15
        Me.LRate.Name = "LRate"
        '
        'LCopies
        '
        Me.LCopies.HeaderText = "Labels"
        Me.LCopies.FillWeight = 15
        Me.LCopies.Name = "LCopies"
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.Visible = False
        Me.DGV.Location = New System.Drawing.Point(12, 40)
        Me.DGV.Size = New System.Drawing.Size(10, 10)
        Me.DGV.TabIndex = 9
        Me.DGV.Name = "DGV"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 314)
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Packing Date"
        Me.Label1.Name = "Label1"
        '
        'PackingDatetxt
        '
        Me.PackingDatetxt.Location = New System.Drawing.Point(104, 311)
        Me.PackingDatetxt.Size = New System.Drawing.Size(120, 20)
        Me.PackingDatetxt.TabIndex = 3
        Me.PackingDatetxt.Name = "PackingDatetxt"
        '
        'BTN_Print
        '
        Me.BTN_Print.Location = New System.Drawing.Point(352, 306)
        Me.BTN_Print.Size = New System.Drawing.Size(86, 28)
        Me.BTN_Print.TabIndex = 4
        Me.BTN_Print.Text = "Print"
        Me.BTN_Print.Name = "BTN_Print"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(446, 306)
        Me.Cancel_Button.Size = New System.Drawing.Size(86, 28)
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'BARCODE_PRINT
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.CancelButton = Me.Cancel_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 346)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.BTN_Print)
        Me.Controls.Add(Me.PackingDatetxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.LGrid)
        Me.Controls.Add(Me.TITLELabel)
        Me.Name = "BARCODE_PRINT"
        Me.Text = "Barcode Print"
        CType(Me.LGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PackingDatetxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TITLELabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LGrid As System.Windows.Forms.DataGridView
    Friend WithEvents LBarcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LProduct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LCopies As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PackingDatetxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
