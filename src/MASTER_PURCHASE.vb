' Partial Windows Forms class derived from the DevExpress XtraForm that declares the form's
' controls and its form-level state, with the constructor running InitializeComponent to build the
' controls. Controls are declared Friend WithEvents, so event handlers in the class can attach
' with Handles clauses and other code in the same assembly can reach them. The state fields are
' ordinary instance fields shared by every method of the class, and the Public ones can also be
' set from outside the form. Dispose releases the component container before the base form cleans
' up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MASTER_PURCHASE
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Both checks are needed: disposing is False when the call comes from finalization, where
        ' managed objects must not be touched, and components stays Nothing if nothing was ever
        ' added to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not the container existed, so the base XtraForm always releases its own
        ' resources after the component container has been disposed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Grid columns DataGridViewTextBoxColumn1 through DataGridViewTextBoxColumn27 are plain text
    ''' columns, and their names say nothing about the data they hold, so any code that uses them
    ''' must be read to learn their meaning.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' NoEnterColumn is a custom column type declared in this project, not a standard DataGridView
    ''' column, and it is also the type of the Product and TAX columns further down.
    ''' </summary>
    Friend WithEvents NoEnterColumn1 As NoEnterColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Despite their names, TextBox1, TextBox2 and TextBox3 are DevExpress TextEdit controls, so
    ''' code copied from standard WinForms TextBox usage may not carry over unchanged.
    ''' </summary>
    Friend WithEvents TextBox1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextBox2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' CMsOPtion, ContextMenuStrip1 and ContextMenuStrip2 are three separate context menus; the
    ''' ToolStripMenuItem fields between them are declared WithEvents so their Click events can be
    ''' handled directly.
    ''' </summary>
    Friend WithEvents CMsOPtion As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNBarcodePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditProduct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditBatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BTNSaveTemplate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CenterPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TopPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PNL_SUMMARY As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChangeunitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNChangeuser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertManualBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeBillPrefixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UpdateTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PP8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPoint1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents P1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The command controls from BTNSearch to BTNNew are declared as LabelControl rather than a
    ''' button type, so anything they do when pressed has to come from event handlers attached to
    ''' the labels.
    ''' </summary>
    Friend WithEvents BTNSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Refresh As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNCancel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDELETE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNNew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents P2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAcccountinformation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HPnl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PP7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LInvoicevalue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel35 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel34 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PP2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PP3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LWeight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents P8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PBillNo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TVNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PAccount As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TAccount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Lable As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PVehicle As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TTowardsvno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' These columns, Product through BALANCE, have descriptive names; Product and TAX use
    ''' NoEnterColumn and the rest are plain text columns.
    ''' </summary>
    Friend WithEvents Product As NoEnterColumn
    Friend WithEvents Shortname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Purchaserate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Inclrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MRPRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX As NoEnterColumn
    Friend WithEvents TAXAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BALANCE As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' In VB, field initializers run before the body of Sub New, so DT and LoadDT already exist as
    ''' empty tables when InitializeComponent runs.
    ''' </summary>
    Dim DT As New DataTable
    ''' <summary>
    ''' KeyValue, like TABLE below, has no initializer and so starts as Nothing, while most other
    ''' String fields here start as an empty string; code comparing them should allow for both.
    ''' </summary>
    Dim KeyValue As String
    Dim PartyID As String = ""
    ''' <summary>
    ''' A RowIndex of 0 refers to the first grid row from the start, so a stale value is
    ''' indistinguishable from a real first-row index.
    ''' </summary>
    Dim RowIndex As Integer = 0
    Public TABLE As String
    Public SalesType_Text As String = ""
    Public SalesType_Tag As String = ""
    Dim BatchAvail As Boolean = True
    ''' <summary>
    ''' Hashtable is non-generic, so keys and values come back as Object and must be cast by whoever
    ''' reads them, and lookups of a missing key return Nothing instead of throwing.
    ''' </summary>
    Dim HeaderControls As New Collections.Hashtable
    Public PGridSearch As String = ""
    Dim LastField_Focus As Boolean = False
    Dim BatchFocus As Boolean = False
    Public Grid_Search_By As String = ""
    Public TAB_Enter_By As Boolean = True
    Public BENEFIT_SEARCH As Integer = 0
    Public BTN_Type_Text As String = ""
    Public BTN_Type_Tag As String = ""
    Public AFTER_SALES_HEADER_CLEAR As Integer = 0
    ''' <summary>
    ''' PriceLists starts with the value STANDARD rather than empty, so the form has a price-list
    ''' value even before anything assigns one.
    ''' </summary>
    Dim PriceLists As String = "STANDARD"

    Dim HeaderIn As Boolean = False
    Dim DataView As Boolean = False
    Dim Stop_TC As Boolean = False
    ''' <summary>
    ''' Assigning Nothing to a Decimal gives 0, not a null value, so Ac_balance, Ac_creditlimit,
    ''' AccountCreditLimit and AccountBalance all start at zero, and an unset balance cannot be told
    ''' apart from a genuine zero balance.
    ''' </summary>
    Dim Ac_balance As Decimal = Nothing
    Dim Ac_creditlimit As Decimal = Nothing
    ''' <summary>
    ''' BeforeDelete and FRMCLOSED have no initializer, so they take the type defaults of 0 and
    ''' False.
    ''' </summary>
    Dim BeforeDelete As Integer
    Dim CellEditEnded As Integer = 0
    Dim FRMCLOSED As Boolean
    ''' <summary>
    ''' Mode starts as NEW and is Private, so only this class can change it; any comparisons against
    ''' it must use the same exact casing, because VB string equality is case-sensitive by default.
    ''' </summary>
    Private Mode As String = "NEW"
    Dim AccountCreditLimit As Decimal = Nothing
    Dim AccountBalance As Decimal = Nothing
    Private Action As String = ""
    Private ViewData As Boolean = False
    Public MSales As Boolean = False
    Dim LoadDT As New DataTable
    ''' <summary>
    ''' OLDCellRIndex and OLDCellCIndex both start at 0, which points at the top-left cell until
    ''' they are assigned, so they cannot show whether a previous cell was ever recorded.
    ''' </summary>
    Dim OLDCellRIndex As Integer = 0
    Dim OLDCellCIndex As Integer = 0
    Dim WEditMode As Boolean = False
    Dim dontchangeDATE As Boolean = False
    ''' <summary>
    ''' Without an initializer, DateValue holds Date.MinValue rather than Nothing, because Date is a
    ''' value type; a check for an unset date has to compare against that value.
    ''' </summary>
    Dim DateValue As Date

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until it runs every
    ''' WithEvents control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
