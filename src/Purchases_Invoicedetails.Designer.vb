<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Purchases_Invoicedetails
    Inherits DevExpress.XtraEditors.XtraDialogForm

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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TBillno = New DevExpress.XtraEditors.TextEdit()
        Me.Label20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TDate = New DevExpress.XtraEditors.DateEdit()
        Me.tamount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ttype = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TBillno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tamount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ttype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 160)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'TBillno
        '
        Me.TBillno.EnterMoveNextControl = True
        Me.TBillno.Location = New System.Drawing.Point(54, 4)
        Me.TBillno.Name = "TBillno"
        Me.TBillno.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.TBillno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBillno.Properties.Appearance.Options.UseBackColor = True
        Me.TBillno.Properties.Appearance.Options.UseFont = True
        Me.TBillno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TBillno.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBillno.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TBillno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TBillno.Properties.AppearanceFocused.Options.UseFont = True
        Me.TBillno.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TBillno.Size = New System.Drawing.Size(374, 26)
        Me.TBillno.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(5, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Bill No:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(5, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Date:"
        '
        'TDate
        '
        Me.TDate.EditValue = Nothing
        Me.TDate.Location = New System.Drawing.Point(54, 37)
        Me.TDate.Name = "TDate"
        Me.TDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Properties.Appearance.Options.UseFont = True
        Me.TDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TDate.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TDate.Properties.AppearanceFocused.Options.UseFont = True
        Me.TDate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TDate.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.TDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.TDate.Size = New System.Drawing.Size(374, 26)
        Me.TDate.TabIndex = 14
        '
        'tamount
        '
        Me.tamount.EnterMoveNextControl = True
        Me.tamount.Location = New System.Drawing.Point(54, 71)
        Me.tamount.Name = "tamount"
        Me.tamount.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.tamount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tamount.Properties.Appearance.Options.UseBackColor = True
        Me.tamount.Properties.Appearance.Options.UseFont = True
        Me.tamount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.tamount.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tamount.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.tamount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.tamount.Properties.AppearanceFocused.Options.UseFont = True
        Me.tamount.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.tamount.Size = New System.Drawing.Size(374, 26)
        Me.tamount.TabIndex = 15
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(5, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 16
        Me.LabelControl2.Text = "Amount"
        '
        'ttype
        '
        Me.ttype.EnterMoveNextControl = True
        Me.ttype.Location = New System.Drawing.Point(54, 106)
        Me.ttype.Name = "ttype"
        Me.ttype.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.ttype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttype.Properties.Appearance.Options.UseBackColor = True
        Me.ttype.Properties.Appearance.Options.UseFont = True
        Me.ttype.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.ttype.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttype.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ttype.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ttype.Properties.AppearanceFocused.Options.UseFont = True
        Me.ttype.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ttype.Size = New System.Drawing.Size(374, 26)
        Me.ttype.TabIndex = 17
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(5, 109)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl3.TabIndex = 18
        Me.LabelControl3.Text = "Type:"
        '
        'Purchases_Invoicedetails
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 201)
        Me.Controls.Add(Me.ttype)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.tamount)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.TBillno)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Purchases_Invoicedetails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "F4_Invoicedetails"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.TBillno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tamount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ttype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TBillno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents tamount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ttype As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl

End Class
