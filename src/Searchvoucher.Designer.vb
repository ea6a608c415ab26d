<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Searchvoucher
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
        Me.NewBillName = New System.Windows.Forms.Label()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.OK_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.BillFor = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PNL_Button = New System.Windows.Forms.FlowLayoutPanel()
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
        'NewBillName
        '
        Me.NewBillName.BackColor = System.Drawing.Color.Transparent
        Me.NewBillName.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBillName.Location = New System.Drawing.Point(0, 386)
        Me.NewBillName.Name = "NewBillName"
        Me.NewBillName.Size = New System.Drawing.Size(71, 30)
        Me.NewBillName.TabIndex = 0
        Me.NewBillName.Text = "NAME"
        Me.NewBillName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(457, 390)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(94, 23)
        Me.Cancel_Button.TabIndex = 19
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(350, 390)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(94, 23)
        Me.OK_Button.TabIndex = 18
        Me.OK_Button.Text = "OK"
        '
        'BillFor
        '
        Me.BillFor.BackColor = System.Drawing.Color.FloralWhite
        Me.BillFor.Dock = System.Windows.Forms.DockStyle.Right
        Me.BillFor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BillFor.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillFor.FormattingEnabled = True
        Me.BillFor.Items.AddRange(New Object() {"Sales", "Salesreturn", "Salesestimate", "Purchase", "PurchaseReturn", "Purchaseetimate", "Cashreceipt", "Cashpayment", "Bankreceipt", "Bankpayment", "pdcreceipt", "pdcpayment", "KOT", "KOTSales"})
        Me.BillFor.Location = New System.Drawing.Point(79, 2)
        Me.BillFor.Name = "BillFor"
        Me.BillFor.Size = New System.Drawing.Size(475, 26)
        Me.BillFor.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 27)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "BILL NAME"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PNL_Button
        '
        Me.PNL_Button.BackColor = System.Drawing.Color.FloralWhite
        Me.PNL_Button.Font = New System.Drawing.Font("Californian FB", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PNL_Button.ForeColor = System.Drawing.Color.Black
        Me.PNL_Button.Location = New System.Drawing.Point(7, 34)
        Me.PNL_Button.Name = "PNL_Button"
        Me.PNL_Button.Size = New System.Drawing.Size(547, 340)
        Me.PNL_Button.TabIndex = 23
        '
        'Searchvoucher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 418)
        Me.Controls.Add(Me.PNL_Button)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BillFor)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.NewBillName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Searchvoucher"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TBLControl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTNMax As System.Windows.Forms.Button
    Friend WithEvents BTNMin As System.Windows.Forms.Button
    Friend WithEvents NewBillName As System.Windows.Forms.Label
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BillFor As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PNL_Button As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button As System.Windows.Forms.Button
End Class
