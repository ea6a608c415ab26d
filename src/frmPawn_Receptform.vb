' Declares the designer-side half of a DevExpress XtraForm: the component container, the control
' fields that InitializeComponent populates, and per-instance values such as ID and PawnNo.
' Disposal releases the container before handing off to the base form. The constructor runs
' InitializeComponent, so every WithEvents field holds a control before handler code touches it.
' LabelControl fields sit beside editable TextEdit fields and one CheckEdit, grouped under
' PanelControl containers.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPawn_Receptform
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when the form has no non-visual components, so the check
        ' avoids a NullReferenceException. A disposing value of False means the call came from a
        ' finalizer, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both paths, so the base form always releases its own window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the partial class attach to these controls, and
    ''' reassigning a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NetAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NetInterest As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PrincipalInterestPaid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InterestAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Months As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ExactDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl27 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LError As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Paid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Discount, Charges, LoanReceipt, InterestReceipt, Totalreceipt and TextEdit1 are TextEdit
    ''' inputs, unlike the LabelControl values around them, so they are the fields a user can type
    ''' into.
    ''' </summary>
    Friend WithEvents Discount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TotalBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Charges As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PrincipalBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LoanReceipt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents InterestBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InterestReceipt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Totalreceipt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CHKCompoundInterest As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' These are standard WinForms DataGridView columns, not DevExpress grid columns, so they
    ''' display only inside a System.Windows.Forms.DataGridView and not in an XtraGrid view.
    ''' </summary>
    Friend WithEvents PDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PInterest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PPrincipal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LInteresttype As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Public and defaulting to 0, so a caller can set ID and PawnNo after New and before showing
    ''' the form; 0 remains when nothing is assigned.
    ''' </summary>
    Public ID As Integer = 0
    Public PawnNo As Integer = 0
    Private LoanID As Integer = 0
    Private Term As String = ""
    ''' <summary>
    ''' Bank has no initializer, so it starts at the Integer default of 0, like LoanID. The string
    ''' fields start as empty strings rather than Nothing, so string operations on them need no null
    ''' check.
    ''' </summary>
    Private Bank As Integer
    Private Bankname As String = ""
    Private CardType As String = ""
    Private UPIService As String = ""
    Private Chequeno As String = ""
    Private Chequedate As String = ""

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents fields hold live controls before any
    ''' later constructor code or caller uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
