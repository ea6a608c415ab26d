' Part of a DevExpress form class that keeps its state in fields, with a constructor that builds
' the designer controls and a Dispose that releases them.
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOrderform
    Inherits DevExpress.XtraEditors.XtraForm

    Public ID As Integer = 0
    Dim OPrefix As String = ""

    Dim Enable_Gold_Silver_Prefix_Sales_And_Pure As Integer = 0

    Dim BankName, ChequeNo, Term, UPIService, CardTYpe, ChequeDate As String
    Dim Bank As Integer
    Dim Cash As Integer
    ''' <summary>
    ''' Decimal keeps these values in base ten, so a sum like 0.1 plus 0.2 comes out exact.
    ''' </summary>
    Dim CashReceipt, Credit, Card, UPI, Voucher, Cheque, CashRefunt As Decimal

    Dim VNoID As Integer = 0

    Dim stop_batchfocus As Boolean = False

    Dim sampledetails As String = ""

    Dim SalesmanID As Integer = 0
    Dim xerox As String = ""
    Dim otherdetails As String = ""

    ''' <summary>
    ''' InitializeComponent must run first so that the designer-made controls exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components may be Nothing, and when disposing is False only the base Dispose runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BTNAdddetails As DevExpress.XtraEditors.LabelControl
End Class
