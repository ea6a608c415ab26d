<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHome
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement30 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement33 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement31 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement28 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement24 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement22 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement23 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement25 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement26 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement27 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement29 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement32 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement34 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.TI_Cash = New DevExpress.XtraEditors.TileItem()
        Me.TI_Credit = New DevExpress.XtraEditors.TileItem()
        Me.TI_Payment = New DevExpress.XtraEditors.TileItem()
        Me.TI_Receipt = New DevExpress.XtraEditors.TileItem()
        Me.TI_Expense = New DevExpress.XtraEditors.TileItem()
        Me.TI_Income = New DevExpress.XtraEditors.TileItem()
        Me.TI_Sales = New DevExpress.XtraEditors.TileItem()
        Me.TI_Agebalance = New DevExpress.XtraEditors.TileItem()
        Me.TI_Receivable = New DevExpress.XtraEditors.TileItem()
        Me.TI_Payable = New DevExpress.XtraEditors.TileItem()
        Me.TI_SalesChart = New DevExpress.XtraEditors.TileItem()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem7 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.Ornament = New DevExpress.XtraEditors.TileItem()
        Me.SuspendLayout()
        '
        'TileControl1
        '
        Me.TileControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.DragSize = New System.Drawing.Size(0, 0)
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.Single
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.MaxId = 30
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Size = New System.Drawing.Size(874, 491)
        Me.TileControl1.TabIndex = 0
        Me.TileControl1.Text = "TileControl1"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.TI_Cash)
        Me.TileGroup1.Items.Add(Me.TI_Credit)
        Me.TileGroup1.Items.Add(Me.TI_Payment)
        Me.TileGroup1.Items.Add(Me.TI_Receipt)
        Me.TileGroup1.Items.Add(Me.TI_Expense)
        Me.TileGroup1.Items.Add(Me.TI_Income)
        Me.TileGroup1.Items.Add(Me.TI_Sales)
        Me.TileGroup1.Items.Add(Me.TI_Agebalance)
        Me.TileGroup1.Items.Add(Me.TI_Receivable)
        Me.TileGroup1.Items.Add(Me.TI_Payable)
        Me.TileGroup1.Items.Add(Me.TI_SalesChart)
        Me.TileGroup1.Items.Add(Me.Ornament)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "TileGroup1"
        '
        'TI_Cash
        '
        TileItemElement1.Text = "Today Cash"
        TileItemElement11.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement11.Appearance.Normal.Options.UseFont = True
        TileItemElement11.Text = "0.00"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Cash.Elements.Add(TileItemElement1)
        Me.TI_Cash.Elements.Add(TileItemElement11)
        Me.TI_Cash.Id = 3
        Me.TI_Cash.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Cash.Name = "TI_Cash"
        '
        'TI_Credit
        '
        TileItemElement7.Text = "Today Credit"
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.Text = "0.00"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Credit.Elements.Add(TileItemElement7)
        Me.TI_Credit.Elements.Add(TileItemElement2)
        Me.TI_Credit.Id = 5
        Me.TI_Credit.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Credit.Name = "TI_Credit"
        '
        'TI_Payment
        '
        TileItemElement12.Text = "Today Other Payments"
        TileItemElement19.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement19.Appearance.Normal.Options.UseFont = True
        TileItemElement19.Text = "0.00"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Payment.Elements.Add(TileItemElement12)
        Me.TI_Payment.Elements.Add(TileItemElement19)
        Me.TI_Payment.Id = 6
        Me.TI_Payment.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Payment.Name = "TI_Payment"
        '
        'TI_Receipt
        '
        TileItemElement8.Text = "Today Other Receipt"
        TileItemElement13.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement13.Appearance.Normal.Options.UseFont = True
        TileItemElement13.Text = "0.00"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Receipt.Elements.Add(TileItemElement8)
        Me.TI_Receipt.Elements.Add(TileItemElement13)
        Me.TI_Receipt.Id = 7
        Me.TI_Receipt.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Receipt.Name = "TI_Receipt"
        '
        'TI_Expense
        '
        TileItemElement9.Text = "Today Other Expense"
        TileItemElement5.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement5.Appearance.Normal.Options.UseFont = True
        TileItemElement5.Text = "0.00"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Expense.Elements.Add(TileItemElement9)
        Me.TI_Expense.Elements.Add(TileItemElement5)
        Me.TI_Expense.Id = 20
        Me.TI_Expense.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Expense.Name = "TI_Expense"
        '
        'TI_Income
        '
        TileItemElement30.Text = "Today Other Income"
        TileItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement10.Appearance.Normal.Options.UseFont = True
        TileItemElement10.Text = "0.00"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Income.Elements.Add(TileItemElement30)
        Me.TI_Income.Elements.Add(TileItemElement10)
        Me.TI_Income.Id = 22
        Me.TI_Income.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Income.Name = "TI_Income"
        '
        'TI_Sales
        '
        TileItemElement33.Text = "Today (Dash Board) Sales"
        TileItemElement31.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement31.Appearance.Normal.Options.UseFont = True
        TileItemElement31.Text = "0.00"
        TileItemElement31.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Sales.Elements.Add(TileItemElement33)
        Me.TI_Sales.Elements.Add(TileItemElement31)
        Me.TI_Sales.Id = 8
        Me.TI_Sales.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Sales.Name = "TI_Sales"
        '
        'TI_Agebalance
        '
        TileItemElement28.Text = "AGE Balance"
        TileItemElement24.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement24.Appearance.Normal.Options.UseFont = True
        TileItemElement24.Text = "0.00"
        TileItemElement24.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Agebalance.Elements.Add(TileItemElement28)
        Me.TI_Agebalance.Elements.Add(TileItemElement24)
        Me.TI_Agebalance.Id = 24
        Me.TI_Agebalance.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TI_Agebalance.Name = "TI_Agebalance"
        '
        'TI_Receivable
        '
        TileItemElement3.Text = "Overall Receivable"
        TileItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement4.Appearance.Normal.Options.UseFont = True
        TileItemElement4.Text = "0.00"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Receivable.Elements.Add(TileItemElement3)
        Me.TI_Receivable.Elements.Add(TileItemElement4)
        Me.TI_Receivable.Id = 19
        Me.TI_Receivable.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.TI_Receivable.Name = "TI_Receivable"
        '
        'TI_Payable
        '
        TileItemElement6.Text = "Overall Payable"
        TileItemElement14.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement14.Appearance.Normal.Options.UseFont = True
        TileItemElement14.Text = "0.00"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_Payable.Elements.Add(TileItemElement6)
        Me.TI_Payable.Elements.Add(TileItemElement14)
        Me.TI_Payable.Id = 23
        Me.TI_Payable.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.TI_Payable.Name = "TI_Payable"
        '
        'TI_SalesChart
        '
        TileItemElement15.Text = "Chart"
        TileItemElement16.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        TileItemElement16.Appearance.Normal.Options.UseFont = True
        TileItemElement16.Text = "Sales Chart"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TI_SalesChart.Elements.Add(TileItemElement15)
        Me.TI_SalesChart.Elements.Add(TileItemElement16)
        Me.TI_SalesChart.Id = 27
        Me.TI_SalesChart.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.TI_SalesChart.Name = "TI_SalesChart"
        Me.TI_SalesChart.Visible = False
        '
        'TileItem2
        '
        TileItemElement17.Text = "TileItem2"
        Me.TileItem2.Elements.Add(TileItemElement17)
        Me.TileItem2.Id = 4
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem2.Name = "TileItem2"
        '
        'TileItem7
        '
        TileItemElement18.Text = "Today Statement"
        TileItemElement20.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement20.Appearance.Normal.Options.UseFont = True
        TileItemElement20.Text = "Daily Report"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem7.Elements.Add(TileItemElement18)
        Me.TileItem7.Elements.Add(TileItemElement20)
        Me.TileItem7.Id = 16
        Me.TileItem7.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem7.Name = "TileItem7"
        '
        'TileItem1
        '
        TileItemElement21.Text = "Today (Dash Board) Sales"
        TileItemElement22.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement22.Appearance.Normal.Options.UseFont = True
        TileItemElement22.Text = "0.00"
        TileItemElement22.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem1.Elements.Add(TileItemElement21)
        Me.TileItem1.Elements.Add(TileItemElement22)
        Me.TileItem1.Id = 8
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        '
        'Ornament
        '
        TileItemElement23.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement23.Appearance.Normal.Options.UseFont = True
        TileItemElement23.Text = "element1"
        TileItemElement23.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileItemElement25.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        TileItemElement25.Appearance.Normal.Options.UseFont = True
        TileItemElement25.Text = "element2"
        TileItemElement25.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement26.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        TileItemElement26.Appearance.Normal.Options.UseFont = True
        TileItemElement26.Text = "element3"
        TileItemElement26.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemElement27.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        TileItemElement27.Appearance.Normal.Options.UseFont = True
        TileItemElement27.Text = "element4"
        TileItemElement29.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement29.Appearance.Normal.Options.UseFont = True
        TileItemElement29.Text = ""
        TileItemElement29.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement32.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        TileItemElement32.Appearance.Normal.Options.UseFont = True
        TileItemElement32.Text = "element6"
        TileItemElement32.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
        TileItemElement34.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        TileItemElement34.Appearance.Normal.Options.UseFont = True
        TileItemElement34.Text = "element7"
        TileItemElement34.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopRight
        Me.Ornament.Elements.Add(TileItemElement23)
        Me.Ornament.Elements.Add(TileItemElement25)
        Me.Ornament.Elements.Add(TileItemElement26)
        Me.Ornament.Elements.Add(TileItemElement27)
        Me.Ornament.Elements.Add(TileItemElement29)
        Me.Ornament.Elements.Add(TileItemElement32)
        Me.Ornament.Elements.Add(TileItemElement34)
        Me.Ornament.Id = 29
        Me.Ornament.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.Ornament.Name = "Ornament"
        '
        'frmHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 491)
        Me.Controls.Add(Me.TileControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmHome"
        Me.Text = "frmHome"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TI_Cash As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Credit As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Payment As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Receipt As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Sales As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Expense As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Income As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Receivable As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Payable As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem7 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_Agebalance As DevExpress.XtraEditors.TileItem
    Friend WithEvents TI_SalesChart As DevExpress.XtraEditors.TileItem
    Friend WithEvents Ornament As DevExpress.XtraEditors.TileItem
End Class
