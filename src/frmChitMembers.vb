' A DevExpress XtraForm is declared here as designer-managed fields, plus a few public and private
' values that hold the form's working state. The constructor calls InitializeComponent, which
' creates the controls and assigns them to these fields. Dispose releases the component container
' when the form is closed. Several LabelControl fields carry button-style names, and a custom grid
' type has its own set of text columns. The public integer fields and the Mode string can be set
' from outside the class.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Data.OleDb
Imports System.Drawing.Bitmap
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmChitMembers
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, which is the path from an
        ' explicit Dispose call rather than from finalization. The Nothing check covers forms
        ' where no component ever needed the container, so components was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both branches, so the form's own handle and child controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared Friend WithEvents. Other code in the same assembly can reach it,
    ''' and methods can attach to its events with Handles clauses.
    ''' </summary>
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The ten DataGridViewTextBoxColumn fields have only generic numbered names. Nothing in this
    ''' class ties them to a particular grid, so check InitializeComponent before reusing or
    ''' removing one.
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
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' BTNReprint, BTNPrint, BTNSave, BTNDelete, BTN_STATUS, BTNChangeGroup and BTN_Changeaccount
    ''' are all LabelControl, not button types. Any click behaviour must come from label event
    ''' handlers, and they do not take part in a form's AcceptButton or CancelButton handling.
    ''' </summary>
    Friend WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDelete As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LGiftValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_STATUS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LMaturityDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LChitCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LSchemeValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LDueAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LMonths As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTNChangeGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LChitGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Particular, Qty, Rate and Amount are column fields whose names match column headers.
    ''' Changing these field names also changes any Handles or code references that use them.
    ''' </summary>
    Friend WithEvents Particular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents IssuedValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LGift As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LGiftno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' PGv is typed as MyDataGridView rather than the standard grid, so its behaviour depends on
    ''' that class.
    ''' </summary>
    Friend WithEvents PGv As MyDataGridView
    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PPaid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' PDate, PVNo, PDue and PAmount are text box columns. Values placed in them are held as cell
    ''' values, and any arithmetic over them needs explicit conversion.
    ''' </summary>
    Friend WithEvents PDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PVNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PDue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TOpeningBalance is a LabelControl despite its prefix, so it displays a value but does not
    ''' accept typed input.
    ''' </summary>
    Friend WithEvents TOpeningBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPhone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Changeaccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LChitNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TImage As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' AccountID, ChitGroupId, ChitMemberID and Sno are Public and start at 0. Code outside the
    ''' class can assign them after construction and before the form is shown, and until then they
    ''' read as 0.
    ''' </summary>
    Public AccountID As Integer = 0
    Public ChitGroupId As Integer = 0
    ''' <summary>
    ''' Prefix is declared with Dim at class level, which makes it Private. Only members of this
    ''' class can read or change it, and it starts as an empty string.
    ''' </summary>
    Dim Prefix As String = ""
    ''' <summary>
    ''' Start and EndTo share one declaration line. Both are Private integers that begin at 0.
    ''' </summary>
    Dim Start As Integer = 0, EndTo As Integer = 0
    Public ChitMemberID As Integer = 0
    Public Sno As Integer = 0
    ''' <summary>
    ''' Mode is a plain String starting as "NEW", so any text can be stored in it. Code that
    ''' compares it must match the exact spelling and case used.
    ''' </summary>
    Public Mode As String = "NEW"

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because every WithEvents
    ''' field above stays Nothing until that call assigns it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
