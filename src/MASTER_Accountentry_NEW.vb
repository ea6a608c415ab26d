' Declares the designer-side half of a DevExpress account-entry form, with its controls, its
' per-instance state and its construction and disposal. The controls include a standard grid with
' eleven text columns, summary panels and labels, a toolbar of label "buttons", a context menu, an
' account lookup, and an XtraGrid whose view has columns for account, debit, credit, bank, cheque
' number, three comments, PDC date and two tag columns. The state fields hold working tables, mode
' flags and running amounts. Construction runs the field initializers first and then
' InitializeComponent, so any initializer that reads outside state runs before any control exists.
Imports System.Data.Sql
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MASTER_Accountentry_NEW
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these fields, and assigning a new
    ''' object to a field moves those handlers to it.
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
    Friend WithEvents PNL_SUMMARY As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents P2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel34 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents P8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents P1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CMS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNSaveTemplate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupplierIDTxt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Type As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TransactionType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel35 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CGRID As MyDataGridView
    Friend WithEvents Label37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNNew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Refresh As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNCancel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDELETE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNEdit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LDebit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PP7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCredit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TAccount As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PPGrid As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' GridControl1 is the host control and PGrid is the GridView that shows its rows, so code that
    ''' reads or edits cells works through PGrid rather than the control.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Account As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' AGrid is a repository editor, which is a reusable editor definition rather than a control,
    ''' and RepositoryItemGridLookUpEdit1View is declared next to it as a grid view.
    ''' </summary>
    Friend WithEvents AGrid As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Debit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Credit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChequeNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Comment1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Comment2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Comment3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PDCDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Account_Tag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AccountType_Tag As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' DT and LoadDT are created empty for each form instance, so two open copies of the form never
    ''' share rows.
    ''' </summary>
    Dim DT As New DataTable
    Private KeyValue As String
    Dim PartyID As String = ""
    Private RowIndex As Integer = 0
    Public CurrentGrid As String
    Public TABLE As String
    Private BatchAvail As Boolean = True
    Private HTAX As Double
    Private SaveProcess As Boolean = True
    ''' <summary>
    ''' HeaderControls starts empty and is not typed, so any key or value type can be stored in it
    ''' and lookups return Object.
    ''' </summary>
    Dim HeaderControls As Hashtable = New Hashtable
    Dim LastField As String = ""
    Public PGridSearch As String = ""

    Dim LastField_Focus As Boolean = False
    Dim BatchFocus As Boolean = False
    Public Grid_Search_By As String = ""
    Public TAB_Enter_By As Boolean = True
    Dim HeaderKeyDown As Boolean = False
    ''' <summary>
    ''' The column list is built once, when the instance is created, from the TOPSEARCH entry in
    ''' MAINFORM.GENERAL_OPTIONS_1. For example, an option value of 50 gives "TOP(50)
    ''' ID,Name,Parent,Description,Address1,Address2 ". MAINFORM's options must already be loaded
    ''' before this form is constructed, and a later change to the option does not reach a form that
    ''' is already open. Because the field is Public, a caller can replace the whole list after
    ''' construction.
    ''' </summary>
    Public Grid_Field As String = "TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ")  ID,Name,Parent,Description,Address1,Address2 "
    Private DataView As Boolean = False
    Dim stop_agrid As Boolean = False
    ''' <summary>
    ''' LDiscount, LAmount and LNetAmount are Decimal values that start at zero, while HTAX is a
    ''' Double with its default value of zero.
    ''' </summary>
    Private LDiscount As Decimal = 0
    Private LAmount As Decimal = 0
    Private LNetAmount As Decimal = 0
    Private BeforeDelete As Integer
    Dim CellEditEnded As Integer = 0
    Private FRMCLOSED As Boolean
    Dim Mode As String = ""
    Dim EditVNO As Boolean = False
    Public MSales As Boolean = False
    Dim Re_Print As Boolean = False
    Dim LoadDT As DataTable = New DataTable

    Dim WEditMode As Boolean = False
    Dim checkbankdialog As Boolean = False
    Dim Bankaccount As String = ""

    ''' <summary>
    ''' Field initializers such as Grid_Field have already run by the time InitializeComponent
    ''' creates and lays out the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is False when the call comes from a finalizer, and then components is
        ' not touched. The components field may also be Nothing if no designer component needed a
        ' container, so it is checked before Dispose is called.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose is called on every path, including the finalizer path, so the form's
        ' window handle and child controls are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
