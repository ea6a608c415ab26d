<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Newvoucher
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
      Me.BillFor = New System.Windows.Forms.ComboBox()
      Me.TBLControl = New System.Windows.Forms.TableLayoutPanel()
      Me.Label3 = New System.Windows.Forms.Label()
      Me.NewBillName = New System.Windows.Forms.TextBox()
      Me.Label2 = New System.Windows.Forms.Label()
      Me.OK_Button = New DevExpress.XtraEditors.SimpleButton()
      Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
      Me.SuspendLayout()
      '
      'BillFor
      '
      Me.BillFor.BackColor = System.Drawing.Color.FloralWhite
      Me.BillFor.FlatStyle = System.Windows.Forms.FlatStyle.System
      Me.BillFor.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.BillFor.FormattingEnabled = True
      Me.BillFor.Items.AddRange(New Object() {"Sales", "Salesreturn", "Salesestimate", "Purchase", "PurchaseReturn", "Purchaseetimate", "Cashreceipt", "Cashpayment", "Bankreceipt", "Bankpayment", "pdcreceipt", "pdcpayment", "KOT", "KOTSales", "LABENTRY", "DAYCASH"})
      Me.BillFor.Location = New System.Drawing.Point(89, 25)
      Me.BillFor.Name = "BillFor"
      Me.BillFor.Size = New System.Drawing.Size(215, 26)
      Me.BillFor.TabIndex = 1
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
      'Label3
      '
      Me.Label3.BackColor = System.Drawing.Color.Transparent
      Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label3.Location = New System.Drawing.Point(8, 26)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(71, 26)
      Me.Label3.TabIndex = 0
      Me.Label3.Text = "BILL NAME"
      Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'NewBillName
      '
      Me.NewBillName.BackColor = System.Drawing.Color.FloralWhite
      Me.NewBillName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.NewBillName.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.NewBillName.Location = New System.Drawing.Point(89, 71)
      Me.NewBillName.Name = "NewBillName"
      Me.NewBillName.Size = New System.Drawing.Size(215, 26)
      Me.NewBillName.TabIndex = 3
      '
      'Label2
      '
      Me.Label2.BackColor = System.Drawing.Color.Transparent
      Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label2.Location = New System.Drawing.Point(8, 73)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(71, 24)
      Me.Label2.TabIndex = 0
      Me.Label2.Text = "NAME"
      Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'OK_Button
      '
      Me.OK_Button.Location = New System.Drawing.Point(103, 126)
      Me.OK_Button.Name = "OK_Button"
      Me.OK_Button.Size = New System.Drawing.Size(94, 23)
      Me.OK_Button.TabIndex = 16
      Me.OK_Button.Text = "OK"
      '
      'Cancel_Button
      '
      Me.Cancel_Button.Location = New System.Drawing.Point(210, 126)
      Me.Cancel_Button.Name = "Cancel_Button"
      Me.Cancel_Button.Size = New System.Drawing.Size(94, 23)
      Me.Cancel_Button.TabIndex = 17
      Me.Cancel_Button.Text = "Cancel"
      '
      'Newvoucher
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(320, 169)
      Me.Controls.Add(Me.Label3)
      Me.Controls.Add(Me.BillFor)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.NewBillName)
      Me.Controls.Add(Me.Cancel_Button)
      Me.Controls.Add(Me.OK_Button)
      Me.DoubleBuffered = True
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.MaximizeBox = False
      Me.MinimizeBox = False
      Me.Name = "Newvoucher"
      Me.Padding = New System.Windows.Forms.Padding(2)
      Me.ShowIcon = False
      Me.ShowInTaskbar = False
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
      Me.Text = "New Voucher"
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents BillFor As System.Windows.Forms.ComboBox
   Friend WithEvents TBLControl As System.Windows.Forms.TableLayoutPanel
   Friend WithEvents BTNMax As System.Windows.Forms.Button
   Friend WithEvents BTNMin As System.Windows.Forms.Button
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents NewBillName As System.Windows.Forms.TextBox
   Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents Button As System.Windows.Forms.Button
End Class
