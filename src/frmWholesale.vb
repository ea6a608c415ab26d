' Designer-generated half of a DevExpress XtraForm: declares grid columns, label controls and
' three public fields, calls InitializeComponent from its constructor, and disposes its component
' container with the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmWholesale
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The seven text columns are WithEvents fields, so handlers declared with Handles clauses
    ''' attach automatically when InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents C_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Product As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Touch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TCashBal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TSilverBal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TGoldBal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WS_TYPE As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Public, so any caller can set them before the form is shown; they default to 0 and an empty
    ''' string.
    ''' </summary>
    Public ID As Integer = 0
    Public ChitNo As Integer = 0
    Public I_VNo As String = ""

    ''' <summary>
    ''' InitializeComponent must run first, since every WithEvents control field is Nothing until it
    ''' is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only explicit disposal (disposing True) releases the container, and the null check
        ' covers forms whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the XtraForm releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
