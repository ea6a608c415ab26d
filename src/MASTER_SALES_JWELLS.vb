' Holds the designer-managed declarations of a jewellery sales form: fields for entry state,
' DevExpress tab, toolbar and panel controls, and text columns for a grid. The constructor builds
' the controls and Dispose releases them.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

    Dim DT As DataTable
    Dim DateValue As DateTime
    Dim Action As String = "" '---NEW/EDIT----
    Public TABLE As String = ""
    Dim VIEWDATA As String = ""
    Dim BarcodeTxt As Decimal = Decimal.Zero
    Public EDITMODE As String = ""
    Public EDITVNO As String = ""
    Public ORIGINALTABLE As String = ""
    ''' <summary>
    ''' The string literal is implicitly converted, so these Decimal fields start at zero.
    ''' </summary>
    Dim LUnitQtyText As Decimal = "0.00"
    Dim LFreeQtyText As Decimal = "0.00"
    Dim LMrpValueText As Decimal = "0.00"
    Dim LDiscountText As Decimal = "0.00"
    Dim Voucher As String = ""
    ''' <summary>
    ''' A VB array bound of 20 gives 21 slots, indices 0 through 20, each Nothing until an ArrayList
    ''' is assigned to it.
    ''' </summary>
    Dim AL_OldGold(20) As ArrayList '---20 COLUMNS---
    Dim AL_Chit(20) As ArrayList '---20 COLUMNS---
    Dim CreditCard As String = ""
    Dim BFont As Font
    Dim Grossamount As Decimal = Decimal.Zero
    '---------29-02-2016--------
    Dim MODE As String = "NEW"
    Dim NO_NEED_SALES_CASHRECEIPT As Integer = 0 'By default No Need for No.Of days Sales GOLD Weight
    Dim stop_batchfocus As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before any code touches the WithEvents controls, since they
    ''' stay Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not finalization. components stays
        ' Nothing when the designer added no components, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call releases the form's window handle and its child controls, so it runs after
        ' the component container is disposed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and the handlers re-bind whenever a
    ''' field is reassigned.
    ''' </summary>
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents OProduct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OWaste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OPurity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORound As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TopPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTN_Refresh As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDELETE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNNew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TCashreceipt As System.Windows.Forms.TextBox
    Friend WithEvents ErrorLable As DevExpress.XtraEditors.LabelControl
End Class
