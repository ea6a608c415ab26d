' Partial designer half of a DevExpress form whose controls take amounts for tender by cash,
' credit, card and cheque, with a card type choice, cheque number and date, remarks, and labels
' for a total and a balance. Public fields hold bank, account, cheque, card and type values plus
' three flags, so code holding the form can set or read them. The constructor builds the controls,
' and Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTENDER
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization,
            ' and only if one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the class attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents TCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PCredit As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PCard As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TCard As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PCardType As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TCardType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PCheque As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TCheque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PChequeno As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TChequeno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PChequedate As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TChequedate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LB As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LTOTAL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TRemarks1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Until assigned, each of these strings is Nothing and each integer is 0.
    ''' </summary>
    Public BankName As String, ChequeNo As String, Term As String, UPIService As String, CardType As String, Type As String
    Public Bank As Integer, Account As Integer, ID As Integer
    Public Stopload As Boolean = False
    Public AllowBalance As Boolean = False
    Public VoucherEnableAll As Boolean = False
    ''' <summary>
    ''' Private, so only this class reads or changes it; it starts at zero.
    ''' </summary>
    Private Bal As Decimal = 0

    ''' <summary>
    ''' Building the controls here means they exist as soon as the form is constructed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
