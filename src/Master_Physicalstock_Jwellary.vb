' Declares a DevExpress form as a partial class, so these members combine with the class's other
' declarations into one type. It holds three kinds of members: controls and menu items reached
' through WithEvents fields, individually typed grid column fields, and form-level state fields
' with their starting values. The public fields can be set by other code after the form is built.
' The constructor runs InitializeComponent before anything else, so the designer-created objects
' exist before any other code touches them.
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraSpreadsheet.Commands

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Master_Physicalstock_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Friend WithEvents fields can be reached from anywhere in the assembly, and any Handles
    ''' clause in the class can attach to their events. If one of these fields is reassigned, Visual
    ''' Basic moves those handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Salestype As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BTNBarcodePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_SinglelineBarcode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMSDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditBatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditProduct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTN_Newinvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Each column has its own typed field, so code can reach a column object directly instead of
    ''' looking it up by name or index in the grid's column collection.
    ''' </summary>
    Friend WithEvents CID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Package As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Inclrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pricetype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Product, BatchNO, Unit, PRICELIST, TAX and Salesman are typed as NoEnterColumn rather than
    ''' as plain text box columns. Code that casts a column's type must allow for this.
    ''' </summary>
    Friend WithEvents Product As NoEnterColumn
    Friend WithEvents BatchNO As NoEnterColumn
    Friend WithEvents HUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As NoEnterColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICELIST As NoEnterColumn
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
    Friend WithEvents Purity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WastagesRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wastages As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MakingCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weightscale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX As NoEnterColumn
    Friend WithEvents TAXAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Taxable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Salesman As NoEnterColumn
    Friend WithEvents BColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BStyle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BPattern As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BComment1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Shortname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Because of New, the table is created with the form, so it is not Nothing unless something
    ''' reassigns it.
    ''' </summary>
    Dim DT As New DataTable
    Dim KeyValue As String
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string methods can be called on it before
    ''' it is first assigned.
    ''' </summary>
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    ''' <summary>
    ''' CurrentGrid and TABLE have no initializer, so they stay Nothing until something assigns
    ''' them.
    ''' </summary>
    Public CurrentGrid As String
    Public TABLE As String
    ''' <summary>
    ''' Starts as True, unlike the other Boolean flags here, which start as False or take the
    ''' default.
    ''' </summary>
    Dim BatchAvail As Boolean = True
    Dim HTAX As Double
    ''' <summary>
    ''' A Hashtable takes keys and values of type Object, so each lookup must cast the value back to
    ''' its real type.
    ''' </summary>
    Dim HeaderControls As New Hashtable
    Public PGridSearch As String = ""
    Dim LastField_Focus As Boolean = False
    Dim BatchFocus As Boolean = False
    Public Grid_Search_By As String = ""
    Public TAB_Enter_By As Boolean = True
    Public BENEFIT_SEARCH As Integer = 0
    Public DIRECT_GRID_FOCUS As Integer = 0
    Public AFTER_SALES_HEADER_CLEAR As Integer = 0
    ''' <summary>
    ''' The price list name is preset, so code that reads it before any selection gets this value
    ''' rather than an empty string.
    ''' </summary>
    Dim PricelistS As String = "STANDARD"
    ''' <summary>
    ''' No initializer is given, so the field holds the Date type's default value until it is
    ''' assigned.
    ''' </summary>
    Dim DateValue As Date
    Dim VNoId As Integer = 0
    Dim HeaderIn As Boolean = False
    Dim DataView As Boolean = False
    Dim BeforeDelete As Integer
    Dim CellEditEnded As Integer = 0
    Dim FRMCLOSED As Boolean
    Dim TransactionType As String = ""
    ''' <summary>
    ''' Mode starts as "NEW" and Action starts empty, so any code that branches on them takes the
    ''' "NEW" path until one is changed.
    ''' </summary>
    Dim Mode As String = "NEW"
    Dim Action As String = ""
    Dim Roundoff As Integer = 0
    Dim OPENINGSTOCK_INCLRATE_INSTEADOF_PURCHASERATE As Integer = 0
    Dim ViewData As Boolean = False
    Public MSales As Boolean = False
    ''' <summary>
    ''' LoadDT is a second table, separate from DT and also created with the form. Filling one does
    ''' not change the other.
    ''' </summary>
    Dim LoadDT As New DataTable
    Dim OLDCellRIndex As Integer = 0
    Dim OLDCellCIndex As Integer = 0
    ''' <summary>
    ''' EditMode and EditVNo are public and start empty, so a caller can set them after construction
    ''' and before the form is shown.
    ''' </summary>
    Public EditMode As String = ""
    Public EditVNo As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any other code that uses the WithEvents fields, because
    ''' those fields are Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
