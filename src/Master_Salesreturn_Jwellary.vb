' A jewellery sales-return window built on a DevExpress XtraForm, holding only the controls and
' fields it declares. The panels and the layout item arrange the form. The text-box columns define
' a line-item grid of product details, weights, wastage, making charge, tax and amounts. Private
' fields keep the working state: a data table, a date, voucher numbers, a font, and payment
' details such as bank, cheque, card type, UPI service and amounts.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class attach to these controls through Handles clauses.
    ''' Friend makes the controls reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents LC_RPanel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each DataGridViewTextBoxColumn below is one grid column whose cells are edited as text.
    ''' Numeric entries such as weights, rates and amounts therefore arrive as text until they are
    ''' converted.
    ''' </summary>
    Friend WithEvents CID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LessStoneWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Product As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICELIST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchaseRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOCATION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BALANCEQTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MRPRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrossWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WastagesRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wastages As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MakingCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weightscale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAXAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Taxable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Salesman As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BStyle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BPattern As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remarks1 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim fields are Private. DT starts as Nothing, so it must be assigned before any
    ''' of its rows or columns are read.
    ''' </summary>
    Dim DT As DataTable
    ''' <summary>
    ''' DateValue starts at DateTime.MinValue until something assigns it.
    ''' </summary>
    Dim DateValue As DateTime

    Dim BarcodeTxt As Decimal

    ''' <summary>
    ''' VNoID and SVNoID are Integers that start at zero until set.
    ''' </summary>
    Dim VNoID As Integer
    ''' <summary>
    ''' BFont starts as Nothing, so it needs a Font assigned before it is drawn with.
    ''' </summary>
    Dim BFont As System.Drawing.Font

    ''' <summary>
    ''' Grossamount is a Decimal and starts at zero, so totals added to it accumulate without an
    ''' explicit reset only the first time.
    ''' </summary>
    Dim Grossamount As Decimal
    Dim SVNoID As Integer

    ''' <summary>
    ''' These String fields start as Nothing rather than holding text, so reads before assignment
    ''' must allow for Nothing.
    ''' </summary>
    Dim BankName As String
    Dim ChequeNo As String
    Dim Term As String

    Dim UPIService As String
    Dim CardTYpe As String
    Dim ChequeDate As String
    ''' <summary>
    ''' Bank and Cash are Integers, unlike the Decimal amount fields below, and both start at zero.
    ''' </summary>
    Dim Bank As Integer
    Dim Cash As Integer

    ''' <summary>
    ''' These amounts are Decimal, which keeps currency values free of binary floating-point
    ''' rounding. Each starts at zero, so a mode with no amount entered keeps that value.
    ''' </summary>
    Dim CashReceipt As Decimal
    Dim Credit As Decimal
    Dim Card As Decimal
    Dim UPI As Decimal
    Dim Voucher As Decimal
    Dim Cheque As Decimal
    Dim CashRefunt As Decimal
End Class
