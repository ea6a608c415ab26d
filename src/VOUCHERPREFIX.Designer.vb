<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VOUCHERPREFIX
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
        Me.TBLControl = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.BTN_STORE = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.BTN_DELETE = New System.Windows.Forms.Button()
        Me.NewBillName = New System.Windows.Forms.Label()
        Me.PNL_Button = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FormName = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SUBFORM = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DEFAULTPREFIX = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.SUFFIX = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.DATESUFFIX = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Userprefix = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.PNL_Button.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'TBLControl
        '
        Me.TBLControl.BackColor = System.Drawing.Color.Transparent
        Me.TBLControl.ColumnCount = 3
        Me.TBLControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.66776!))
        Me.TBLControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.65772!))
        Me.TBLControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.67452!))
        Me.TBLControl.Location = New System.Drawing.Point(0, 0)
        Me.TBLControl.Name = "TBLControl"
        Me.TBLControl.RowCount = 1
        Me.TBLControl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TBLControl.Size = New System.Drawing.Size(200, 100)
        Me.TBLControl.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BackgroundImage = Global.SelnoNix.My.Resources.Resources.mnuback
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Controls.Add(Me.NewBillName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 314)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(307, 36)
        Me.Panel1.TabIndex = 11
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.34!))
        Me.TableLayoutPanel3.Controls.Add(Me.BTN_STORE, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.BTN_DELETE, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(89, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(218, 36)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'BTN_STORE
        '
        Me.BTN_STORE.AutoSize = True
        Me.BTN_STORE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_STORE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_STORE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_STORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_STORE.ForeColor = System.Drawing.Color.White
        Me.BTN_STORE.Location = New System.Drawing.Point(3, 3)
        Me.BTN_STORE.Name = "BTN_STORE"
        Me.BTN_STORE.Size = New System.Drawing.Size(66, 30)
        Me.BTN_STORE.TabIndex = 2
        Me.BTN_STORE.Text = "STORE"
        Me.BTN_STORE.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AutoSize = True
        Me.Cancel_Button.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatAppearance.BorderSize = 2
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Cancel_Button.Location = New System.Drawing.Point(147, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(64, 30)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "CANCEL"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'BTN_DELETE
        '
        Me.BTN_DELETE.AutoSize = True
        Me.BTN_DELETE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_DELETE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN_DELETE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_DELETE.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_DELETE.ForeColor = System.Drawing.Color.White
        Me.BTN_DELETE.Location = New System.Drawing.Point(75, 3)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.Size = New System.Drawing.Size(66, 30)
        Me.BTN_DELETE.TabIndex = 0
        Me.BTN_DELETE.Text = "DELETE"
        Me.BTN_DELETE.UseVisualStyleBackColor = False
        '
        'NewBillName
        '
        Me.NewBillName.BackColor = System.Drawing.Color.Transparent
        Me.NewBillName.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBillName.Location = New System.Drawing.Point(6, 3)
        Me.NewBillName.Name = "NewBillName"
        Me.NewBillName.Size = New System.Drawing.Size(71, 30)
        Me.NewBillName.TabIndex = 0
        Me.NewBillName.Text = "NAME"
        Me.NewBillName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PNL_Button
        '
        Me.PNL_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PNL_Button.Controls.Add(Me.Panel3)
        Me.PNL_Button.Controls.Add(Me.Panel4)
        Me.PNL_Button.Controls.Add(Me.Panel5)
        Me.PNL_Button.Controls.Add(Me.Panel6)
        Me.PNL_Button.Controls.Add(Me.Panel7)
        Me.PNL_Button.Controls.Add(Me.Panel8)
        Me.PNL_Button.Controls.Add(Me.Label6)
        Me.PNL_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PNL_Button.ForeColor = System.Drawing.Color.Black
        Me.PNL_Button.Location = New System.Drawing.Point(2, 2)
        Me.PNL_Button.Name = "PNL_Button"
        Me.PNL_Button.Size = New System.Drawing.Size(307, 312)
        Me.PNL_Button.TabIndex = 17
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Panel3.Controls.Add(Me.FormName)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(301, 30)
        Me.Panel3.TabIndex = 18
        '
        'FormName
        '
        Me.FormName.BackColor = System.Drawing.Color.FloralWhite
        Me.FormName.Dock = System.Windows.Forms.DockStyle.Right
        Me.FormName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FormName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FormName.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormName.FormattingEnabled = True
        Me.FormName.Items.AddRange(New Object() {"SALES", "SALESRETURN", "SALESPERFORMA", "SALESORDER", "DELIVERYNOTE", "PURCHASE", "PURCHASERETURN", "PURCHASEPERFORMA", "PURCHASEORDER", "MATERIALRECEIPT", "INDENTENTRY", "OPENINGSTOCK", "SHORTAGES", "EXCESS", "PHYSICALSTOCK", "DAMAGED", "EXPIREDSTOCK", "INTERNALCONSUMPTION", "PRODUCTION", "PURE RECEIPT", "PURE ISSUED", "MELT RECEIPT", "MELT ISSUED", "INTERNALTRANSFER", "OPENINGBALANCE", "CREDITNOTE", "DEBITNOTE", "BILLCLEAR", "CASH", "BANK"})
        Me.FormName.Location = New System.Drawing.Point(86, 0)
        Me.FormName.Name = "FormName"
        Me.FormName.Size = New System.Drawing.Size(215, 26)
        Me.FormName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "FORM"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Panel4.Controls.Add(Me.SUBFORM)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(3, 39)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(301, 33)
        Me.Panel4.TabIndex = 19
        '
        'SUBFORM
        '
        Me.SUBFORM.BackColor = System.Drawing.Color.FloralWhite
        Me.SUBFORM.Dock = System.Windows.Forms.DockStyle.Right
        Me.SUBFORM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SUBFORM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SUBFORM.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUBFORM.FormattingEnabled = True
        Me.SUBFORM.Location = New System.Drawing.Point(86, 0)
        Me.SUBFORM.Name = "SUBFORM"
        Me.SUBFORM.Size = New System.Drawing.Size(215, 26)
        Me.SUBFORM.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 33)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "SUB FORM"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Panel5.Controls.Add(Me.DEFAULTPREFIX)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Location = New System.Drawing.Point(3, 78)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(301, 33)
        Me.Panel5.TabIndex = 20
        '
        'DEFAULTPREFIX
        '
        Me.DEFAULTPREFIX.BackColor = System.Drawing.Color.FloralWhite
        Me.DEFAULTPREFIX.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.DEFAULTPREFIX.Location = New System.Drawing.Point(86, 4)
        Me.DEFAULTPREFIX.Name = "DEFAULTPREFIX"
        Me.DEFAULTPREFIX.Size = New System.Drawing.Size(215, 26)
        Me.DEFAULTPREFIX.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 33)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "DEFAULT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Panel6.Controls.Add(Me.SUFFIX)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Location = New System.Drawing.Point(3, 117)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(301, 33)
        Me.Panel6.TabIndex = 21
        '
        'SUFFIX
        '
        Me.SUFFIX.BackColor = System.Drawing.Color.FloralWhite
        Me.SUFFIX.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.SUFFIX.Location = New System.Drawing.Point(86, 4)
        Me.SUFFIX.Name = "SUFFIX"
        Me.SUFFIX.Size = New System.Drawing.Size(215, 26)
        Me.SUFFIX.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 33)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "SUFFIX"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Panel7.Controls.Add(Me.DATESUFFIX)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Location = New System.Drawing.Point(3, 156)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(301, 33)
        Me.Panel7.TabIndex = 22
        '
        'DATESUFFIX
        '
        Me.DATESUFFIX.BackColor = System.Drawing.Color.FloralWhite
        Me.DATESUFFIX.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.DATESUFFIX.Location = New System.Drawing.Point(86, 4)
        Me.DATESUFFIX.Name = "DATESUFFIX"
        Me.DATESUFFIX.Size = New System.Drawing.Size(215, 26)
        Me.DATESUFFIX.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 33)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "DATESUFFIX"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Panel8.Controls.Add(Me.Userprefix)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Location = New System.Drawing.Point(3, 195)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(301, 33)
        Me.Panel8.TabIndex = 24
        '
        'Userprefix
        '
        Me.Userprefix.AutoSize = True
        Me.Userprefix.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.Userprefix.Location = New System.Drawing.Point(86, 4)
        Me.Userprefix.Name = "Userprefix"
        Me.Userprefix.Size = New System.Drawing.Size(102, 22)
        Me.Userprefix.TabIndex = 2
        Me.Userprefix.Text = "Userprefix"
        Me.Userprefix.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(230, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 33)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "eg.,U"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 231)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(301, 42)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "PREVIEW"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VOUCHERPREFIX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 352)
        Me.Controls.Add(Me.PNL_Button)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VOUCHERPREFIX"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "VOUCHER"
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.PNL_Button.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TBLControl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTNMax As System.Windows.Forms.Button
    Friend WithEvents BTNMin As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTN_DELETE As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PNL_Button As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents NewBillName As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents FormName As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents DEFAULTPREFIX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents SUFFIX As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SUBFORM As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents DATESUFFIX As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BTN_STORE As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Userprefix As System.Windows.Forms.CheckBox
    Friend WithEvents Button As System.Windows.Forms.Button
End Class
