<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJwelldata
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
        Me.Titletxt = New DevExpress.XtraEditors.LabelControl()
        Me.LTQty = New DevExpress.XtraEditors.LabelControl()
        Me.TQty = New DevExpress.XtraEditors.TextEdit()
        Me.Ltweight = New DevExpress.XtraEditors.LabelControl()
        Me.tweight = New DevExpress.XtraEditors.TextEdit()
        Me.Ltwastage = New DevExpress.XtraEditors.LabelControl()
        Me.twastage = New DevExpress.XtraEditors.TextEdit()
        Me.LTwastageRate = New DevExpress.XtraEditors.LabelControl()
        Me.TwastageRate = New DevExpress.XtraEditors.TextEdit()
        Me.Ltmakingcharge = New DevExpress.XtraEditors.LabelControl()
        Me.tmakingcharge = New DevExpress.XtraEditors.TextEdit()
        Me.Ltdiscount = New DevExpress.XtraEditors.LabelControl()
        Me.tdiscount = New DevExpress.XtraEditors.TextEdit()
        Me.Ltrate = New DevExpress.XtraEditors.LabelControl()
        Me.trate = New DevExpress.XtraEditors.TextEdit()
        Me.LTTaxrate = New DevExpress.XtraEditors.LabelControl()
        Me.TTaxrate = New DevExpress.XtraEditors.TextEdit()
        Me.LTTaxamount = New DevExpress.XtraEditors.LabelControl()
        Me.TTaxamount = New DevExpress.XtraEditors.TextEdit()
        Me.BTNOk = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Titletxt
        '
        Me.Titletxt.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Titletxt.Location = New System.Drawing.Point(12, 12)
        Me.Titletxt.Name = "Titletxt"
        Me.Titletxt.Size = New System.Drawing.Size(336, 22)
        Me.Titletxt.TabIndex = 0
        Me.Titletxt.Text = "Product"
        '
        'LTQty
        '
        Me.LTQty.Location = New System.Drawing.Point(12, 49)
        Me.LTQty.Name = "LTQty"
        Me.LTQty.Size = New System.Drawing.Size(130, 16)
        Me.LTQty.TabIndex = 1
        Me.LTQty.Text = "Quantity"
        '
        'TQty
        '
        Me.TQty.Location = New System.Drawing.Point(160, 46)
        Me.TQty.Name = "TQty"
        Me.TQty.Size = New System.Drawing.Size(188, 22)
        Me.TQty.TabIndex = 2
        Me.TQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ltweight
        '
        Me.Ltweight.Location = New System.Drawing.Point(12, 79)
        Me.Ltweight.Name = "Ltweight"
        Me.Ltweight.Size = New System.Drawing.Size(130, 16)
        Me.Ltweight.TabIndex = 3
        Me.Ltweight.Text = "Weight"
        '
        'tweight
        '
        Me.tweight.Location = New System.Drawing.Point(160, 76)
        Me.tweight.Name = "tweight"
        Me.tweight.Size = New System.Drawing.Size(188, 22)
        Me.tweight.TabIndex = 4
        Me.tweight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ltwastage
        '
        Me.Ltwastage.Location = New System.Drawing.Point(12, 109)
        Me.Ltwastage.Name = "Ltwastage"
        Me.Ltwastage.Size = New System.Drawing.Size(130, 16)
        Me.Ltwastage.TabIndex = 5
        Me.Ltwastage.Text = "Wastage %"
        '
        'twastage
        '
        Me.twastage.Location = New System.Drawing.Point(160, 106)
        Me.twastage.Name = "twastage"
        Me.twastage.Size = New System.Drawing.Size(188, 22)
        Me.twastage.TabIndex = 6
        Me.twastage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LTwastageRate
        '
        Me.LTwastageRate.Location = New System.Drawing.Point(12, 139)
        Me.LTwastageRate.Name = "LTwastageRate"
        Me.LTwastageRate.Size = New System.Drawing.Size(130, 16)
        Me.LTwastageRate.TabIndex = 7
        Me.LTwastageRate.Text = "Wastage Weight"
        '
        'TwastageRate
        '
        Me.TwastageRate.Location = New System.Drawing.Point(160, 136)
        Me.TwastageRate.Name = "TwastageRate"
        Me.TwastageRate.Size = New System.Drawing.Size(188, 22)
        Me.TwastageRate.TabIndex = 8
        Me.TwastageRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ltmakingcharge
        '
        Me.Ltmakingcharge.Location = New System.Drawing.Point(12, 169)
        Me.Ltmakingcharge.Name = "Ltmakingcharge"
        Me.Ltmakingcharge.Size = New System.Drawing.Size(130, 16)
        Me.Ltmakingcharge.TabIndex = 9
        Me.Ltmakingcharge.Text = "Making Charge"
        '
        'tmakingcharge
        '
        Me.tmakingcharge.Location = New System.Drawing.Point(160, 166)
        Me.tmakingcharge.Name = "tmakingcharge"
        Me.tmakingcharge.Size = New System.Drawing.Size(188, 22)
        Me.tmakingcharge.TabIndex = 10
        Me.tmakingcharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ltdiscount
        '
        Me.Ltdiscount.Location = New System.Drawing.Point(12, 199)
        Me.Ltdiscount.Name = "Ltdiscount"
        Me.Ltdiscount.Size = New System.Drawing.Size(130, 16)
        Me.Ltdiscount.TabIndex = 11
        Me.Ltdiscount.Text = "Discount"
        '
        'tdiscount
        '
        Me.tdiscount.Location = New System.Drawing.Point(160, 196)
        Me.tdiscount.Name = "tdiscount"
        Me.tdiscount.Size = New System.Drawing.Size(188, 22)
        Me.tdiscount.TabIndex = 12
        Me.tdiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ltrate
        '
        Me.Ltrate.Location = New System.Drawing.Point(12, 229)
        Me.Ltrate.Name = "Ltrate"
        Me.Ltrate.Size = New System.Drawing.Size(130, 16)
        Me.Ltrate.TabIndex = 13
        Me.Ltrate.Text = "Rate"
        '
        'trate
        '
        Me.trate.Location = New System.Drawing.Point(160, 226)
        Me.trate.Name = "trate"
        Me.trate.Size = New System.Drawing.Size(188, 22)
        Me.trate.TabIndex = 14
        Me.trate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LTTaxrate
        '
        Me.LTTaxrate.Location = New System.Drawing.Point(12, 259)
        Me.LTTaxrate.Name = "LTTaxrate"
        Me.LTTaxrate.Size = New System.Drawing.Size(130, 16)
        Me.LTTaxrate.TabIndex = 15
        Me.LTTaxrate.Text = "Tax %"
        '
        'TTaxrate
        '
        Me.TTaxrate.Location = New System.Drawing.Point(160, 256)
        Me.TTaxrate.Name = "TTaxrate"
        Me.TTaxrate.Size = New System.Drawing.Size(188, 22)
        Me.TTaxrate.TabIndex = 16
        Me.TTaxrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LTTaxamount
        '
        Me.LTTaxamount.Location = New System.Drawing.Point(12, 289)
        Me.LTTaxamount.Name = "LTTaxamount"
        Me.LTTaxamount.Size = New System.Drawing.Size(130, 16)
        Me.LTTaxamount.TabIndex = 17
        Me.LTTaxamount.Text = "Tax Amount"
        '
        'TTaxamount
        '
        Me.TTaxamount.Location = New System.Drawing.Point(160, 286)
        Me.TTaxamount.Name = "TTaxamount"
        Me.TTaxamount.Size = New System.Drawing.Size(188, 22)
        Me.TTaxamount.TabIndex = 18
        Me.TTaxamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BTNOk
        '
        Me.BTNOk.Location = New System.Drawing.Point(160, 324)
        Me.BTNOk.Name = "BTNOk"
        Me.BTNOk.Size = New System.Drawing.Size(90, 28)
        Me.BTNOk.TabIndex = 19
        Me.BTNOk.Text = "OK"
        '
        'BTNCancel
        '
        Me.BTNCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTNCancel.Location = New System.Drawing.Point(258, 324)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(90, 28)
        Me.BTNCancel.TabIndex = 20
        Me.BTNCancel.Text = "Cancel"
        '
        'frmJwelldata
        '
        Me.AcceptButton = Me.BTNOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTNCancel
        Me.ClientSize = New System.Drawing.Size(362, 366)
        Me.Controls.Add(Me.Titletxt)
        Me.Controls.Add(Me.LTQty)
        Me.Controls.Add(Me.TQty)
        Me.Controls.Add(Me.Ltweight)
        Me.Controls.Add(Me.tweight)
        Me.Controls.Add(Me.Ltwastage)
        Me.Controls.Add(Me.twastage)
        Me.Controls.Add(Me.LTwastageRate)
        Me.Controls.Add(Me.TwastageRate)
        Me.Controls.Add(Me.Ltmakingcharge)
        Me.Controls.Add(Me.tmakingcharge)
        Me.Controls.Add(Me.Ltdiscount)
        Me.Controls.Add(Me.tdiscount)
        Me.Controls.Add(Me.Ltrate)
        Me.Controls.Add(Me.trate)
        Me.Controls.Add(Me.LTTaxrate)
        Me.Controls.Add(Me.TTaxrate)
        Me.Controls.Add(Me.LTTaxamount)
        Me.Controls.Add(Me.TTaxamount)
        Me.Controls.Add(Me.BTNOk)
        Me.Controls.Add(Me.BTNCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJwelldata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Jewel Details"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Titletxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LTQty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltweight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltwastage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents twastage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LTwastageRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TwastageRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltmakingcharge As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tmakingcharge As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltdiscount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tdiscount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltrate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents trate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LTTaxrate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TTaxrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LTTaxamount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TTaxamount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTNOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNCancel As DevExpress.XtraEditors.SimpleButton
End Class
