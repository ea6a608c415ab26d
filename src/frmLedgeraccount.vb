' Holds the designer half of a DevExpress form: it cleans up the component container and declares
' public and private fields, defaulted to zero, False or empty text, that the form's other code
' can use.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLedgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form still disposes even if disposing the components
        ' throws.
        Try
            ' The container is disposed only on explicit disposal and only if it exists.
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
    ''' These strings start as Nothing, unlike Entrytype, which starts as an empty string.
    ''' </summary>
    Public BankName, ChequeNo, Term, UPIService, CardType, Type, Product As String
    Public Bank, Account, ID As Integer
    Public Entrytype As String = ""
    Public EditEntry As Boolean = False
    Public AccountType As Integer = 0
    Public Stopload As Boolean = False
    Private OldAmount As Decimal = 0.0
    Dim LEDGER_ACCOUNT_SHOW_ALL_PRODUCT As Integer = 0
    Dim Bal As Decimal = 0.0
    Dim FIXED_PURITY_SALES As Integer = 0
    Dim RETAIL_PURITY As String = "", WHOLE_SALES_PURITY As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
