<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWholesale_Lot_Batch
    Inherits DevExpress.XtraEditors.XtraDialogForm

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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.OK = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Itemcategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Itemtype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Purity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Pcs = New DevExpress.XtraEditors.TextEdit()
        Me.Grossweight = New DevExpress.XtraEditors.TextEdit()
        Me.Itemname = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BTNDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.TagNo = New DevExpress.XtraEditors.TextEdit()
        Me.LTagNo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(30, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Item Type"
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(216, 201)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(99, 24)
        Me.OK.TabIndex = 27
        Me.OK.Text = "Save"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(321, 201)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(99, 24)
        Me.Cancel.TabIndex = 28
        Me.Cancel.Text = "Cancel"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(9, 56)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(79, 14)
        Me.LabelControl2.TabIndex = 48
        Me.LabelControl2.Text = "Item Category"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(27, 85)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl3.TabIndex = 50
        Me.LabelControl3.Text = "Item Name"
        '
        'Itemcategory
        '
        Me.Itemcategory.Location = New System.Drawing.Point(101, 53)
        Me.Itemcategory.Name = "Itemcategory"
        Me.Itemcategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemcategory.Properties.Appearance.Options.UseFont = True
        Me.Itemcategory.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Itemcategory.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemcategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemcategory.Properties.DisplayFormat.FormatString = "d"
        Me.Itemcategory.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemcategory.Properties.EditFormat.FormatString = "d"
        Me.Itemcategory.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemcategory.Properties.ReadOnly = True
        Me.Itemcategory.Size = New System.Drawing.Size(319, 20)
        Me.Itemcategory.TabIndex = 2
        '
        'Itemtype
        '
        Me.Itemtype.Location = New System.Drawing.Point(101, 25)
        Me.Itemtype.Name = "Itemtype"
        Me.Itemtype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemtype.Properties.Appearance.Options.UseFont = True
        Me.Itemtype.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Itemtype.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemtype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemtype.Properties.DisplayFormat.FormatString = "d"
        Me.Itemtype.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemtype.Properties.EditFormat.FormatString = "d"
        Me.Itemtype.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemtype.Properties.Items.AddRange(New Object() {"Gold", "Silver"})
        Me.Itemtype.Properties.ReadOnly = True
        Me.Itemtype.Size = New System.Drawing.Size(319, 20)
        Me.Itemtype.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Location = New System.Drawing.Point(57, 115)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl4.TabIndex = 52
        Me.LabelControl4.Text = "Purity"
        '
        'Purity
        '
        Me.Purity.Location = New System.Drawing.Point(101, 112)
        Me.Purity.Name = "Purity"
        Me.Purity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purity.Properties.Appearance.Options.UseFont = True
        Me.Purity.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Purity.Properties.AppearanceFocused.Options.UseFont = True
        Me.Purity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Purity.Properties.DisplayFormat.FormatString = "d"
        Me.Purity.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Purity.Properties.EditFormat.FormatString = "d"
        Me.Purity.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Purity.Properties.Items.AddRange(New Object() {"916 BIS HM", "22 CT", "24 CT", "925", "70", "75", "Others"})
        Me.Purity.Properties.ReadOnly = True
        Me.Purity.Size = New System.Drawing.Size(319, 20)
        Me.Purity.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Location = New System.Drawing.Point(70, 175)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(18, 14)
        Me.LabelControl5.TabIndex = 54
        Me.LabelControl5.Text = "Pcs"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Location = New System.Drawing.Point(229, 172)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl6.TabIndex = 56
        Me.LabelControl6.Text = "Gross weight"
        '
        'Pcs
        '
        Me.Pcs.Location = New System.Drawing.Point(101, 169)
        Me.Pcs.Name = "Pcs"
        Me.Pcs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Pcs.Properties.Appearance.Options.UseFont = True
        Me.Pcs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Pcs.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pcs.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Pcs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Pcs.Properties.AppearanceFocused.Options.UseFont = True
        Me.Pcs.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Pcs.Size = New System.Drawing.Size(121, 20)
        Me.Pcs.TabIndex = 5
        '
        'Grossweight
        '
        Me.Grossweight.Location = New System.Drawing.Point(313, 169)
        Me.Grossweight.Name = "Grossweight"
        Me.Grossweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Grossweight.Properties.Appearance.Options.UseFont = True
        Me.Grossweight.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Grossweight.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grossweight.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Grossweight.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Grossweight.Properties.AppearanceFocused.Options.UseFont = True
        Me.Grossweight.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Grossweight.Size = New System.Drawing.Size(107, 20)
        Me.Grossweight.TabIndex = 6
        '
        'Itemname
        '
        Me.Itemname.Location = New System.Drawing.Point(101, 82)
        Me.Itemname.Name = "Itemname"
        Me.Itemname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemname.Properties.Appearance.Options.UseFont = True
        Me.Itemname.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Itemname.Properties.AppearanceFocused.Options.UseFont = True
        Me.Itemname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Itemname.Properties.DisplayFormat.FormatString = "d"
        Me.Itemname.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemname.Properties.EditFormat.FormatString = "d"
        Me.Itemname.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.Itemname.Properties.ReadOnly = True
        Me.Itemname.Size = New System.Drawing.Size(319, 20)
        Me.Itemname.TabIndex = 3
        '
        'BTNDelete
        '
        Me.BTNDelete.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BTNDelete.Location = New System.Drawing.Point(109, 201)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(99, 24)
        Me.BTNDelete.TabIndex = 106
        Me.BTNDelete.Text = "Delete"
        '
        'TagNo
        '
        Me.TagNo.Location = New System.Drawing.Point(101, 141)
        Me.TagNo.Name = "TagNo"
        Me.TagNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TagNo.Properties.Appearance.Options.UseFont = True
        Me.TagNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TagNo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TagNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TagNo.Properties.AppearanceFocused.Options.UseFont = True
        Me.TagNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TagNo.Properties.ReadOnly = True
        Me.TagNo.Size = New System.Drawing.Size(319, 20)
        Me.TagNo.TabIndex = 107
        '
        'LTagNo
        '
        Me.LTagNo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTagNo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTagNo.Location = New System.Drawing.Point(48, 145)
        Me.LTagNo.Name = "LTagNo"
        Me.LTagNo.Size = New System.Drawing.Size(40, 14)
        Me.LTagNo.TabIndex = 108
        Me.LTagNo.Text = "Tag No"
        '
        'frmWholesale_Lot_Batch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 237)
        Me.Controls.Add(Me.TagNo)
        Me.Controls.Add(Me.LTagNo)
        Me.Controls.Add(Me.BTNDelete)
        Me.Controls.Add(Me.Grossweight)
        Me.Controls.Add(Me.Pcs)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Purity)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Itemcategory)
        Me.Controls.Add(Me.Itemtype)
        Me.Controls.Add(Me.Itemname)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWholesale_Lot_Batch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchaseform"
        CType(Me.Itemcategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grossweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itemname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemcategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Itemtype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Purity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Pcs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Grossweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Itemname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTNDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TagNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LTagNo As DevExpress.XtraEditors.LabelControl
End Class
