' Declares the designer-generated part of a DevExpress XtraForm partial class: a group control,
' the column fields for a DataGridView, and a few form-level state fields. The column and group
' control fields are WithEvents, so methods elsewhere in the class can handle their events through
' Handles clauses. They are also Friend, so other code in the same assembly can reach them. Every
' field is only declared here; none is created, assigned or read in these lines.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new instance to it detaches Handles-based
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Each column field from here to Pricetype is a separate WithEvents variable. Renaming or
    ''' removing one breaks any Handles clause or code that refers to it by this name.
    ''' </summary>
    Friend WithEvents CID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Shortname As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' BENEFIT, Product, BatchNO, Unit, PRICELIST, FreeProduct and TAX are declared as
    ''' NoEnterColumn rather than DataGridViewTextBoxColumn. Code that checks or casts a column by
    ''' its type has to allow for both types.
    ''' </summary>
    Friend WithEvents BENEFIT As NoEnterColumn
    Friend WithEvents Product As NoEnterColumn
    Friend WithEvents BatchNO As NoEnterColumn
    Friend WithEvents Unit As NoEnterColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICELIST As NoEnterColumn
    Friend WithEvents UnitQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchaseRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOCATION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BALANCEQTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Inclrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MRPRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Package As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FreeProduct As NoEnterColumn
    Friend WithEvents FreeProductQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weightscale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExDuty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExDutyAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Variance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderDeliveryVNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX As NoEnterColumn
    Friend WithEvents TAXAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiffGain As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OldSPLRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BPattern As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BStyle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remarks1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BExpiryDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMFRDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BComment3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents splinclrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents deductionrate1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents deductionamount1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents othercostrate1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents othercostamount1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents othercostrate2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents othercostamount2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OldStockbal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CessRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cessamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pricetype As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim declares a Private field in Visual Basic. KeyValue, HTAX, DateValue,
    ''' BeforeDelete and FRMCLOSED can therefore be used only inside this class, though from any of
    ''' its partial declarations.
    ''' </summary>
    Dim KeyValue As String
    ''' <summary>
    ''' CurrentGrid and TABLE are Public, so any code holding a reference to the form can read or
    ''' overwrite them. Both hold Nothing until something assigns them.
    ''' </summary>
    Public CurrentGrid As String
    Public TABLE As String
    ''' <summary>
    ''' HTAX starts at 0 and DateValue at DateTime.MinValue, the default values of Double and
    ''' DateTime.
    ''' </summary>
    Dim HTAX As Double
    Dim DateValue As DateTime
    ''' <summary>
    ''' BeforeDelete starts at 0 and FRMCLOSED at False until code in the class sets them.
    ''' </summary>
    Dim BeforeDelete As Integer
    Dim FRMCLOSED As Boolean

End Class
