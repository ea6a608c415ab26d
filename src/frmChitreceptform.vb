' Designer-side half of a DevExpress form: it releases the designer's component container on
' disposal, declares the form's labels, panels, picture box and grid columns, and holds public
' fields for identifiers and payment details that other code can set on an instance. The
' constructor builds the controls through InitializeComponent.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmChitreceptform
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing when no container-owned components were added, so the check
        ' avoids a null reference; cleanup also runs only on an explicit Dispose, not from
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own handle and controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents LDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LChitNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TImage As System.Windows.Forms.PictureBox
    Friend WithEvents LStatus As DevExpress.XtraEditors.GroupControl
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

    ''' <summary>
    ''' Bank has no initializer, so it starts at the Integer default of 0, like the other numeric
    ''' fields.
    ''' </summary>
    Public ID As Integer = 0
    Public ChitNo As Integer = 0
    Public I_VNo As String = ""
    Dim JWELLCHIT_RECEIPT_SHOW_ALL_MONTH As Integer = 0
    ''' <summary>
    ''' LDates starts as DateTime.MinValue until assigned.
    ''' </summary>
    Dim LDates As DateTime
    Dim Chit_Receipt_Single_For_A_Month As Integer = 0
    Dim TopL As Integer = 1000
    Public Term As String = ""
    Public Bank As Integer
    Public Bankname As String = ""
    Public CardType As String = ""
    Public UPIService As String = ""
    Public Chequeno As String = ""
    Public Chequedate As String = ""
    Public VRemarks As String = ""

    ''' <summary>
    ''' Field initializers have already run before InitializeComponent, so control setup sees the
    ''' default values above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
