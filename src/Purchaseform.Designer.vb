<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Purchaseform
    Inherits DevExpress.XtraEditors.XtraDialogForm

    'XtraForm overrides dispose to clean up the component list.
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
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label20 = New DevExpress.XtraEditors.LabelControl()
        Me.OK_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.TBillNo = New DevExpress.XtraEditors.TextEdit()
        Me.TDate = New DevExpress.XtraEditors.DateEdit()
        Me.TAmount = New DevExpress.XtraEditors.TextEdit()
        Me.Cancel_BTN = New DevExpress.XtraEditors.SimpleButton()
        Me.TWEIGHT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TPCS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Supplier = New DevExpress.XtraEditors.ButtonEdit()
        Me.CostCenter = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Taxtype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TVerified = New DevExpress.XtraEditors.TextEdit()
        Me.TSalesman = New DevExpress.XtraEditors.TextEdit()
        CType(Me.TBillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TWEIGHT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPCS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Supplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostCenter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Taxtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVerified.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSalesman.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(49, 245)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Type"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(33, 170)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Amount"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(51, 133)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 14)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Date"
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(45, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 14)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Bill No"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(185, 426)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(99, 26)
        Me.OK_Button.TabIndex = 27
        Me.OK_Button.Text = "Ok"
        '
        'TBillNo
        '
        Me.TBillNo.Location = New System.Drawing.Point(101, 91)
        Me.TBillNo.Name = "TBillNo"
        Me.TBillNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBillNo.Properties.Appearance.Options.UseFont = True
        Me.TBillNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TBillNo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TBillNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TBillNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TBillNo.Properties.AppearanceFocused.Options.UseFont = True
        Me.TBillNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TBillNo.Size = New System.Drawing.Size(300, 22)
        Me.TBillNo.TabIndex = 0
        '
        'TDate
        '
        Me.TDate.EditValue = Nothing
        Me.TDate.Location = New System.Drawing.Point(101, 129)
        Me.TDate.Name = "TDate"
        Me.TDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Properties.Appearance.Options.UseFont = True
        Me.TDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TDate.Size = New System.Drawing.Size(300, 22)
        Me.TDate.TabIndex = 1
        '
        'TAmount
        '
        Me.TAmount.Location = New System.Drawing.Point(101, 167)
        Me.TAmount.Name = "TAmount"
        Me.TAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAmount.Properties.Appearance.Options.UseFont = True
        Me.TAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TAmount.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TAmount.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TAmount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TAmount.Properties.AppearanceFocused.Options.UseFont = True
        Me.TAmount.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TAmount.Size = New System.Drawing.Size(300, 22)
        Me.TAmount.TabIndex = 2
        '
        'Cancel_BTN
        '
        Me.Cancel_BTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_BTN.Location = New System.Drawing.Point(302, 426)
        Me.Cancel_BTN.Name = "Cancel_BTN"
        Me.Cancel_BTN.Size = New System.Drawing.Size(99, 26)
        Me.Cancel_BTN.TabIndex = 28
        Me.Cancel_BTN.Text = "Cancel"
        '
        'TWEIGHT
        '
        Me.TWEIGHT.Location = New System.Drawing.Point(101, 281)
        Me.TWEIGHT.Name = "TWEIGHT"
        Me.TWEIGHT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWEIGHT.Properties.Appearance.Options.UseFont = True
        Me.TWEIGHT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TWEIGHT.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TWEIGHT.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TWEIGHT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TWEIGHT.Properties.AppearanceFocused.Options.UseFont = True
        Me.TWEIGHT.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TWEIGHT.Size = New System.Drawing.Size(117, 22)
        Me.TWEIGHT.TabIndex = 29
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Location = New System.Drawing.Point(37, 283)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl4.TabIndex = 30
        Me.LabelControl4.Text = "Weight"
        '
        'TPCS
        '
        Me.TPCS.Location = New System.Drawing.Point(251, 281)
        Me.TPCS.Name = "TPCS"
        Me.TPCS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPCS.Properties.Appearance.Options.UseFont = True
        Me.TPCS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TPCS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TPCS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TPCS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TPCS.Properties.AppearanceFocused.Options.UseFont = True
        Me.TPCS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TPCS.Size = New System.Drawing.Size(150, 22)
        Me.TPCS.TabIndex = 31
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Location = New System.Drawing.Point(224, 283)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(21, 14)
        Me.LabelControl5.TabIndex = 32
        Me.LabelControl5.Text = "PCS"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Location = New System.Drawing.Point(34, 26)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(43, 14)
        Me.LabelControl12.TabIndex = 46
        Me.LabelControl12.Text = "Supplier"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Enabled = False
        Me.LabelControl6.Location = New System.Drawing.Point(12, 59)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl6.TabIndex = 48
        Me.LabelControl6.Text = "Cost Center"
        '
        'Supplier
        '
        Me.Supplier.Location = New System.Drawing.Point(101, 22)
        Me.Supplier.Name = "Supplier"
        Me.Supplier.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Supplier.Properties.Appearance.Options.UseFont = True
        Me.Supplier.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Supplier.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Supplier.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Supplier.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Supplier.Properties.AppearanceFocused.Options.UseFont = True
        Me.Supplier.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Supplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Supplier.Size = New System.Drawing.Size(300, 22)
        Me.Supplier.TabIndex = 45
        '
        'CostCenter
        '
        Me.CostCenter.Enabled = False
        Me.CostCenter.Location = New System.Drawing.Point(101, 56)
        Me.CostCenter.Name = "CostCenter"
        Me.CostCenter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostCenter.Properties.Appearance.Options.UseFont = True
        Me.CostCenter.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.CostCenter.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CostCenter.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.CostCenter.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CostCenter.Properties.AppearanceFocused.Options.UseFont = True
        Me.CostCenter.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CostCenter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CostCenter.Size = New System.Drawing.Size(300, 22)
        Me.CostCenter.TabIndex = 47
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Location = New System.Drawing.Point(25, 208)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl7.TabIndex = 50
        Me.LabelControl7.Text = "Tax Type"
        '
        'Taxtype
        '
        Me.Taxtype.EditValue = "STATE TAX"
        Me.Taxtype.Location = New System.Drawing.Point(101, 205)
        Me.Taxtype.Name = "Taxtype"
        Me.Taxtype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Taxtype.Properties.Appearance.Options.UseFont = True
        Me.Taxtype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Taxtype.Properties.DisplayFormat.FormatString = "d"
        Me.Taxtype.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Taxtype.Properties.EditFormat.FormatString = "d"
        Me.Taxtype.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Taxtype.Properties.Items.AddRange(New Object() {"STATE TAX", "INTER STATE TAX"})
        Me.Taxtype.Size = New System.Drawing.Size(300, 22)
        Me.Taxtype.TabIndex = 49
        '
        'TType
        '
        Me.TType.EditValue = "GST PURCHASE"
        Me.TType.Location = New System.Drawing.Point(101, 243)
        Me.TType.Name = "TType"
        Me.TType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TType.Properties.Appearance.Options.UseFont = True
        Me.TType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TType.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TType.Properties.AppearanceFocused.Options.UseFont = True
        Me.TType.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TType.Properties.Items.AddRange(New Object() {"GST PURCHASE", "METAL RECEIPT"})
        Me.TType.Size = New System.Drawing.Size(300, 22)
        Me.TType.TabIndex = 3
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Location = New System.Drawing.Point(42, 360)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 14)
        Me.LabelControl8.TabIndex = 52
        Me.LabelControl8.Text = "Staff By"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(27, 328)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl9.TabIndex = 54
        Me.LabelControl9.Text = "Verified By"
        '
        'TVerified
        '
        Me.TVerified.EditValue = ""
        Me.TVerified.Location = New System.Drawing.Point(101, 320)
        Me.TVerified.Name = "TVerified"
        Me.TVerified.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVerified.Properties.Appearance.Options.UseFont = True
        Me.TVerified.Properties.DisplayFormat.FormatString = "d"
        Me.TVerified.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TVerified.Properties.EditFormat.FormatString = "d"
        Me.TVerified.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TVerified.Size = New System.Drawing.Size(300, 22)
        Me.TVerified.TabIndex = 56
        '
        'TSalesman
        '
        Me.TSalesman.EditValue = ""
        Me.TSalesman.Location = New System.Drawing.Point(101, 357)
        Me.TSalesman.Name = "TSalesman"
        Me.TSalesman.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSalesman.Properties.Appearance.Options.UseFont = True
        Me.TSalesman.Properties.DisplayFormat.FormatString = "d"
        Me.TSalesman.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TSalesman.Properties.EditFormat.FormatString = "d"
        Me.TSalesman.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TSalesman.Size = New System.Drawing.Size(300, 22)
        Me.TSalesman.TabIndex = 55
        '
        'Purchaseform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 464)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.TPCS)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.TWEIGHT)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Cancel_BTN)
        Me.Controls.Add(Me.TAmount)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.TBillNo)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Supplier)
        Me.Controls.Add(Me.CostCenter)
        Me.Controls.Add(Me.Taxtype)
        Me.Controls.Add(Me.TType)
        Me.Controls.Add(Me.TVerified)
        Me.Controls.Add(Me.TSalesman)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Purchaseform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchaseform"
        CType(Me.TBillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TWEIGHT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPCS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Supplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostCenter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Taxtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVerified.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSalesman.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TBillNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Cancel_BTN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TWEIGHT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TPCS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Supplier As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CostCenter As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Taxtype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TVerified As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TSalesman As DevExpress.XtraEditors.TextEdit
End Class
