Partial Class frmPurchaseproduct
    Inherits DevExpress.XtraEditors.XtraDialogForm

    Friend WithEvents Itemname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Pricetypetxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DustWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HMRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HMTax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HMTaxamt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Netamount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NetValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Remark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FieldTable As System.Windows.Forms.TableLayoutPanel
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FieldTable = New System.Windows.Forms.TableLayoutPanel()
        Me.Itemcode = New DevExpress.XtraEditors.TextEdit()
        Me.Itemname = New DevExpress.XtraEditors.TextEdit()
        Me.Itemcategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Itemtype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Pricetypetxt = New DevExpress.XtraEditors.TextEdit()
        Me.Purity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Pcs = New DevExpress.XtraEditors.TextEdit()
        Me.Grossweight = New DevExpress.XtraEditors.TextEdit()
        Me.Lesswt = New DevExpress.XtraEditors.TextEdit()
        Me.DustWt = New DevExpress.XtraEditors.TextEdit()
        Me.Netweight = New DevExpress.XtraEditors.TextEdit()
        Me.WastageRate = New DevExpress.XtraEditors.TextEdit()
        Me.Wastages = New DevExpress.XtraEditors.TextEdit()
        Me.Touch = New DevExpress.XtraEditors.TextEdit()
        Me.Purewt = New DevExpress.XtraEditors.TextEdit()
        Me.Rate = New DevExpress.XtraEditors.TextEdit()
        Me.Mc = New DevExpress.XtraEditors.TextEdit()
        Me.Addcharge = New DevExpress.XtraEditors.TextEdit()
        Me.Discount = New DevExpress.XtraEditors.TextEdit()
        Me.Grossamount = New DevExpress.XtraEditors.TextEdit()
        Me.GST = New DevExpress.XtraEditors.TextEdit()
        Me.GSTAmount = New DevExpress.XtraEditors.TextEdit()
        Me.HMRate = New DevExpress.XtraEditors.TextEdit()
        Me.HMGross = New DevExpress.XtraEditors.TextEdit()
        Me.HMTax = New DevExpress.XtraEditors.TextEdit()
        Me.HMTaxamt = New DevExpress.XtraEditors.TextEdit()
        Me.Netamount = New DevExpress.XtraEditors.TextEdit()
        Me.TCS = New DevExpress.XtraEditors.TextEdit()
        Me.TCSAmount = New DevExpress.XtraEditors.TextEdit()
        Me.NetValue = New DevExpress.XtraEditors.TextEdit()
        Me.Remark = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.OK = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.FieldTable.SuspendLayout()
        Me.SuspendLayout()
        '
        'FieldTable
        '
        Me.FieldTable.ColumnCount = 4
        Me.FieldTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.FieldTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.FieldTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.FieldTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.FieldTable.RowCount = 16
        Me.FieldTable.Location = New System.Drawing.Point(8, 8)
        Me.FieldTable.Name = "FieldTable"
        Me.FieldTable.Size = New System.Drawing.Size(540, 448)
        '
        'Itemcode
        '
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Item Code"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemcode.Name = "Itemcode"
        Me.Itemcode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemcode.TabIndex = 0
        Me.FieldTable.Controls.Add(Me.LabelControl1, 0, 0)
        Me.FieldTable.Controls.Add(Me.Itemcode, 1, 0)
        '
        'Itemname
        '
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Item Name"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemname.Name = "Itemname"
        Me.Itemname.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemname.TabIndex = 1
        Me.FieldTable.Controls.Add(Me.LabelControl2, 2, 0)
        Me.FieldTable.Controls.Add(Me.Itemname, 3, 0)
        '
        'Itemcategory
        '
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Category"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemcategory.Name = "Itemcategory"
        Me.Itemcategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemcategory.TabIndex = 2
        Me.FieldTable.Controls.Add(Me.LabelControl3, 0, 1)
        Me.FieldTable.Controls.Add(Me.Itemcategory, 1, 1)
        '
        'Itemtype
        '
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Item Type"
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemtype.Name = "Itemtype"
        Me.Itemtype.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Itemtype.TabIndex = 3
        Me.FieldTable.Controls.Add(Me.LabelControl4, 2, 1)
        Me.FieldTable.Controls.Add(Me.Itemtype, 3, 1)
        '
        'Pricetypetxt
        '
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Price Type"
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pricetypetxt.Name = "Pricetypetxt"
        Me.Pricetypetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pricetypetxt.TabIndex = 4
        Me.Pricetypetxt.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl5, 0, 2)
        Me.FieldTable.Controls.Add(Me.Pricetypetxt, 1, 2)
        '
        'Purity
        '
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Purity"
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Purity.Name = "Purity"
        Me.Purity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Purity.TabIndex = 5
        Me.FieldTable.Controls.Add(Me.LabelControl6, 2, 2)
        Me.FieldTable.Controls.Add(Me.Purity, 3, 2)
        '
        'Pcs
        '
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Pcs"
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pcs.Name = "Pcs"
        Me.Pcs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pcs.TabIndex = 6
        Me.FieldTable.Controls.Add(Me.LabelControl7, 0, 3)
        Me.FieldTable.Controls.Add(Me.Pcs, 1, 3)
        '
        'Grossweight
        '
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "Gross Wt"
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grossweight.Name = "Grossweight"
        Me.Grossweight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grossweight.TabIndex = 7
        Me.FieldTable.Controls.Add(Me.LabelControl8, 2, 3)
        Me.FieldTable.Controls.Add(Me.Grossweight, 3, 3)
        '
        'Lesswt
        '
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Text = "Less Wt"
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lesswt.Name = "Lesswt"
        Me.Lesswt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lesswt.TabIndex = 8
        Me.FieldTable.Controls.Add(Me.LabelControl9, 0, 4)
        Me.FieldTable.Controls.Add(Me.Lesswt, 1, 4)
        '
        'DustWt
        '
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Text = "Dust Wt"
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DustWt.Name = "DustWt"
        Me.DustWt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DustWt.TabIndex = 9
        Me.FieldTable.Controls.Add(Me.LabelControl10, 2, 4)
        Me.FieldTable.Controls.Add(Me.DustWt, 3, 4)
        '
        'Netweight
        '
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "Net Wt"
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Netweight.Name = "Netweight"
        Me.Netweight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Netweight.TabIndex = 10
        Me.Netweight.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl11, 0, 5)
        Me.FieldTable.Controls.Add(Me.Netweight, 1, 5)
        '
        'WastageRate
        '
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "Wastage %"
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WastageRate.Name = "WastageRate"
        Me.WastageRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WastageRate.TabIndex = 11
        Me.FieldTable.Controls.Add(Me.LabelControl12, 2, 5)
        Me.FieldTable.Controls.Add(Me.WastageRate, 3, 5)
        '
        'Wastages
        '
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Text = "Wastage Wt"
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wastages.Name = "Wastages"
        Me.Wastages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wastages.TabIndex = 12
        Me.Wastages.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl13, 0, 6)
        Me.FieldTable.Controls.Add(Me.Wastages, 1, 6)
        '
        'Touch
        '
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Text = "Touch"
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Touch.Name = "Touch"
        Me.Touch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Touch.TabIndex = 13
        Me.FieldTable.Controls.Add(Me.LabelControl14, 2, 6)
        Me.FieldTable.Controls.Add(Me.Touch, 3, 6)
        '
        'Purewt
        '
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Text = "Pure Wt"
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Purewt.Name = "Purewt"
        Me.Purewt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Purewt.TabIndex = 14
        Me.Purewt.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl15, 0, 7)
        Me.FieldTable.Controls.Add(Me.Purewt, 1, 7)
        '
        'Rate
        '
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Text = "Rate"
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rate.Name = "Rate"
        Me.Rate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rate.TabIndex = 15
        Me.FieldTable.Controls.Add(Me.LabelControl16, 2, 7)
        Me.FieldTable.Controls.Add(Me.Rate, 3, 7)
        '
        'Mc
        '
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Text = "Making Charge"
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mc.Name = "Mc"
        Me.Mc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mc.TabIndex = 16
        Me.FieldTable.Controls.Add(Me.LabelControl17, 0, 8)
        Me.FieldTable.Controls.Add(Me.Mc, 1, 8)
        '
        'Addcharge
        '
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Text = "Add. Charge"
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Addcharge.Name = "Addcharge"
        Me.Addcharge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Addcharge.TabIndex = 17
        Me.FieldTable.Controls.Add(Me.LabelControl18, 2, 8)
        Me.FieldTable.Controls.Add(Me.Addcharge, 3, 8)
        '
        'Discount
        '
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Text = "Discount"
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Discount.Name = "Discount"
        Me.Discount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Discount.TabIndex = 18
        Me.FieldTable.Controls.Add(Me.LabelControl19, 0, 9)
        Me.FieldTable.Controls.Add(Me.Discount, 1, 9)
        '
        'Grossamount
        '
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Text = "Taxable"
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grossamount.Name = "Grossamount"
        Me.Grossamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grossamount.TabIndex = 19
        Me.Grossamount.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl20, 2, 9)
        Me.FieldTable.Controls.Add(Me.Grossamount, 3, 9)
        '
        'GST
        '
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Text = "GST"
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GST.Name = "GST"
        Me.GST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GST.TabIndex = 20
        Me.GST.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl21, 0, 10)
        Me.FieldTable.Controls.Add(Me.GST, 1, 10)
        '
        'GSTAmount
        '
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Text = "GST Amount"
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GSTAmount.Name = "GSTAmount"
        Me.GSTAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GSTAmount.TabIndex = 21
        Me.GSTAmount.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl22, 2, 10)
        Me.FieldTable.Controls.Add(Me.GSTAmount, 3, 10)
        '
        'HMRate
        '
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Text = "HM Rate"
        Me.LabelControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMRate.Name = "HMRate"
        Me.HMRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMRate.TabIndex = 22
        Me.FieldTable.Controls.Add(Me.LabelControl23, 0, 11)
        Me.FieldTable.Controls.Add(Me.HMRate, 1, 11)
        '
        'HMGross
        '
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Text = "HM Gross"
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMGross.Name = "HMGross"
        Me.HMGross.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMGross.TabIndex = 23
        Me.FieldTable.Controls.Add(Me.LabelControl24, 2, 11)
        Me.FieldTable.Controls.Add(Me.HMGross, 3, 11)
        '
        'HMTax
        '
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Text = "HM Tax"
        Me.LabelControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMTax.Name = "HMTax"
        Me.HMTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMTax.TabIndex = 24
        Me.HMTax.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl25, 0, 12)
        Me.FieldTable.Controls.Add(Me.HMTax, 1, 12)
        '
        'HMTaxamt
        '
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Text = "HM Tax Amt"
        Me.LabelControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMTaxamt.Name = "HMTaxamt"
        Me.HMTaxamt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HMTaxamt.TabIndex = 25
        Me.HMTaxamt.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl26, 2, 12)
        Me.FieldTable.Controls.Add(Me.HMTaxamt, 3, 12)
        '
        'Netamount
        '
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Text = "Net Amount"
        Me.LabelControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Netamount.Name = "Netamount"
        Me.Netamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Netamount.TabIndex = 26
        Me.Netamount.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl27, 0, 13)
        Me.FieldTable.Controls.Add(Me.Netamount, 1, 13)
        '
        'TCS
        '
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Text = "TCS %"
        Me.LabelControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCS.Name = "TCS"
        Me.TCS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCS.TabIndex = 27
        Me.FieldTable.Controls.Add(Me.LabelControl28, 2, 13)
        Me.FieldTable.Controls.Add(Me.TCS, 3, 13)
        '
        'TCSAmount
        '
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Text = "TCS Amount"
        Me.LabelControl29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCSAmount.Name = "TCSAmount"
        Me.TCSAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCSAmount.TabIndex = 28
        Me.TCSAmount.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl29, 0, 14)
        Me.FieldTable.Controls.Add(Me.TCSAmount, 1, 14)
        '
        'NetValue
        '
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Text = "Net Value"
        Me.LabelControl30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetValue.Name = "NetValue"
        Me.NetValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetValue.TabIndex = 29
        Me.NetValue.TabStop = False
        Me.FieldTable.Controls.Add(Me.LabelControl30, 2, 14)
        Me.FieldTable.Controls.Add(Me.NetValue, 3, 14)
        '
        'Remark
        '
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Text = "Remark"
        Me.LabelControl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Remark.Name = "Remark"
        Me.Remark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Remark.TabIndex = 30
        Me.FieldTable.Controls.Add(Me.LabelControl31, 0, 15)
        Me.FieldTable.Controls.Add(Me.Remark, 1, 15)
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(372, 464)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(80, 28)
        Me.OK.TabIndex = 31
        Me.OK.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(460, 464)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(80, 28)
        Me.Cancel.TabIndex = 32
        Me.Cancel.Text = "Cancel"
        '
        'frmPurchaseproduct
        '
        Me.AcceptButton = Nothing
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(556, 504)
        Me.Controls.Add(Me.FieldTable)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPurchaseproduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Purchase Item"
        Me.FieldTable.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
