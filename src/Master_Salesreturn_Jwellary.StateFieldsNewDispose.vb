' Holds the sales-return form's per-instance state fields, a constructor that builds the designer
' controls, and a Dispose override that frees the designer's component container before base
' disposal.
Imports SelnoNix.CLS
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DevExpress.XtraPrintingLinks
Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    Dim Action As String = ""
    Public TABLE As String = ""
    Dim VIEWDATA As String = ""
    Public EDITMODE As String = ""
    Public EDITVNO As String = ""
    Public ORIGINALTABLE As String = ""
    ''' <summary>
    ''' Each string initializer here is converted implicitly to the Decimal zero when the form is
    ''' created.
    ''' </summary>
    Dim LUnitQtyText As Decimal = "0.00"
    Dim LFreeQtyText As Decimal = "0.00"
    Dim LMrpValueText As Decimal = "0.00"
    Dim LDiscountText As Decimal = "0.00"
    Dim TPricelist As String = ""
    Dim CreditCard As String = ""
    ''' <summary>
    ''' The form starts in "NEW" mode until code elsewhere changes it.
    ''' </summary>
    Dim MODE As String = "NEW"
    Dim NO_NEED_SALES_CASHRECEIPT As Integer = 0
    Dim stop_batchfocus As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This only runs on explicit disposal, and is skipped when the designer created no
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
