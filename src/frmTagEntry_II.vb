' Declares a DevExpress form whose public ID, LotNo, Type and PureRate values and private fields
' all start empty or zero; the constructor builds the controls through InitializeComponent, and
' Dispose frees the component container before the base form.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTagEntry_II
    Inherits DevExpress.XtraEditors.XtraForm

    Public ID As Integer = 0
    Public LotNo As Integer = 0
    Public Type As Integer = 0
    Public PureRate As Decimal = 0.0
    Dim Sizestock As String = ""

    Private SUB_ITEM_BASIS_TAG_PREFIX As Integer = 0
    Private Loads As Boolean = False
    Private nochange As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields stay Nothing until
    ''' it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' A False disposing means finalization, so managed components are left alone;
            ' components is Nothing when the designer created none.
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
    ''' WithEvents lets handlers bind to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents TTouch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Productname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Pricetype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TImage As PictureBox
    Friend WithEvents OVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As Timer
    Friend WithEvents PurchaseTouch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GC As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' One button column and five text columns for a standard DataGridView.
    ''' </summary>
    Friend WithEvents DeleteButton As DataGridViewButtonColumn
    Friend WithEvents SType As DataGridViewTextBoxColumn
    Friend WithEvents SWeight As DataGridViewTextBoxColumn
    Friend WithEvents SSize As DataGridViewTextBoxColumn
    Friend WithEvents SAmount As DataGridViewTextBoxColumn
    Friend WithEvents SDescription As DataGridViewTextBoxColumn
End Class
