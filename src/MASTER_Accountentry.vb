' Holds the designer-side part of an account entry form built on a DevExpress XtraForm, declaring
' its grid columns (account, debit, credit, bank, cheque number, collection date and three comment
' columns), a status label, and the form-level state used while entering rows. The constructor
' calls InitializeComponent, and Dispose releases the designer component container before the base
' form cleans up.
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MASTER_Accountentry
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, meaning the call came from Dispose
        ' rather than the finalizer, and only if the container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every call, whichever branch ran above.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BTN_Grid_Adjust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACCOUNT As NoEnterColumn
    Friend WithEvents Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BANK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHEQUENO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLLECTIONDATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMMENT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMMENT2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMMENT3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LStatus As DevExpress.XtraEditors.LabelControl

    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Public CurrentGrid As String
    Public TABLE As String
    Dim BatchAvail As Boolean = True
    Dim HTAX As Double
    Dim SaveProcess As Boolean = True
    Dim HeaderControls As New Hashtable
    Dim LastField As String = ""
    Public PGridSearch As String = ""
    Dim LastField_Focus As Boolean = False
    Dim BatchFocus As Boolean = False
    Public Grid_Search_By As String = ""
    Public TAB_Enter_By As Boolean = True 'TRUE FOR GRID,FALSE FOR PGRID
    Dim HeaderKeyDown As Boolean = False
    ''' <summary>
    ''' Built once per form instance while fields initialize, before the constructor body, so
    ''' MAINFORM.GENERAL_OPTIONS_1 must already hold "TOPSEARCH". For example, a value of 50 gives
    ''' "TOP(50)  ID,Name,Parent,Description,Address1,Address2 ".
    ''' </summary>
    Public Grid_Field As String = "TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ")  ID,Name,Parent,Description,Address1,Address2 "
    Dim DataView As Boolean = False
    Dim LDiscount, LAmount, LNetAmount As Decimal
    Dim BeforeDelete As Integer
    Dim CellEditEnded As Integer = 0
    Dim FRMCLOSED As Boolean
    Dim Mode As String = ""
    Dim EditVNO As Boolean = False
    Public MSales As Boolean = False
    Dim Re_Print As Boolean = False
    Dim LoadDT As New DataTable
    Dim WEditMode As Boolean = False
    Dim checkbankdialog As Boolean = False
    Dim Bankaccount As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
