' Partial half of a DevExpress XtraForm that holds state for a chit receipt screen and declares
' its panels, group box and grid columns. Public fields (IDs, voucher number, payment details)
' start at zero or empty and can be assigned from outside the form. The constructor builds the
' controls through InitializeComponent, and Dispose releases the components container before base
' cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmChitreceptform2
    Inherits DevExpress.XtraEditors.XtraForm

    Public ID As Integer = 0
    Public ChitNo As Integer = 0
    Public I_VNo As String = ""

    ''' <summary>
    ''' LDates has no initializer, so it holds DateTime.MinValue until assigned.
    ''' </summary>
    Dim JWELLCHIT_RECEIPT_SHOW_ALL_MONTH As Integer = 0
    Dim LDates As DateTime
    Dim Chit_Receipt_Single_For_A_Month As Integer = 0

    Dim TopL As Integer = 1000

    Public Term As String = ""
    ''' <summary>
    ''' Bank has no initializer, so it defaults to 0.
    ''' </summary>
    Public Bank As Integer
    Public Bankname As String = ""
    Public CardType As String = ""
    Public UPIService As String = ""
    Public Chequeno As String = ""
    Public Chequedate As String = ""
    Public VRemarks As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on explicit disposal, and the Nothing check covers
        ' forms with no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' WithEvents lets event handlers attach to these columns through Handles clauses.
    ''' </summary>
    Friend WithEvents Groupname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueFor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Scheme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Action_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChitValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Due As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Netpay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gold As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl

End Class
