' Designer-generated half of a DevExpress XtraForm for purchase entry. It declares the form's
' panels, layout items, context-menu entries, label controls used as action buttons and
' DataGridView columns. It also holds public fields that outside code can assign, plus a few
' private working fields. The constructor calls InitializeComponent, and Dispose releases the
' designer's component container before handing off to the base form.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.LookAndFeel.UserLookAndFeel
Imports DevExpress.XtraPrinting
Imports SelnoNix.RPT
Imports System.Data.OleDb
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPurchaseinfo
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call (disposing True) and
        ' only when a container was created. A finalizer call (False) skips this block.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own handle and child controls are
        ' released even when no component container exists.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields let methods in the class attach through Handles clauses. Assigning a
    ''' different control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TLG As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNSaveTemplate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNFill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents TDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' These four actions are LabelControl instances rather than buttons, so their behaviour has to
    ''' come from label events such as Click.
    ''' </summary>
    Friend WithEvents BTNDelete As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These are standard WinForms DataGridView column types, unlike the DevExpress grid namespaces
    ''' imported above.
    ''' </summary>
    Friend WithEvents Taxamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HMRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HMGross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HMTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HMTaxamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HMAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Netamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCSAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Netvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewButtonColumn raises no Click of its own. Presses arrive through the owning
    ''' grid's CellContentClick or CellClick with this column's index.
    ''' </summary>
    Friend WithEvents EditButton As System.Windows.Forms.DataGridViewButtonColumn

    ''' <summary>
    ''' ID holds 0 until outside code assigns it, because the field is Public.
    ''' </summary>
    Public ID As Integer = 0
    Public Salestype_Text As String = ""
    ''' <summary>
    ''' TABLE starts as the literal text "TABLE" rather than an empty string.
    ''' </summary>
    Public TABLE As String = "TABLE"
    Public Salestype_Tag As String = ""
    ''' <summary>
    ''' With no initializer, datevalue holds Date.MinValue until something assigns it.
    ''' </summary>
    Public datevalue As Date
    ''' <summary>
    ''' Both conversion flags start False, so neither path applies unless a caller sets it.
    ''' </summary>
    Public est2purchase As Boolean = False
    Public order2purchase As Boolean = False
    Public Orderno As String = ""
    Public HSalesman As String = ""
    Public HSalesmanTag As String = ""
    Public HVerified As String = ""
    Public HVerifiedTag As String = ""
    ''' <summary>
    ''' Dim at class level makes this Private, and as an Integer it starts at 0.
    ''' </summary>
    Dim Enable_Gold_Silver_Prefix_Sales_And_Pure As Integer
    ''' <summary>
    ''' VF and Action are private and initialised, so they never start as Nothing.
    ''' </summary>
    Dim VF As String = ""
    Dim Action As String = ""

    ''' <summary>
    ''' VB runs the field initializers above (ID = 0, TABLE = "TABLE" and the others) before this
    ''' body, so they are already set when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
