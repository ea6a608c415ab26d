' Declares the controls and per-instance state for a DevExpress product form, builds its controls
' in the constructor, and disposes its component container with the form.
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProduct
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' These four fields are ComboBoxEdit controls despite their "chk" names; only CHKSubItems is a
    ''' CheckEdit.
    ''' </summary>
    Friend WithEvents Sizestockchk As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents AssortedCHK As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Zeropcschk As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TaxInclusiveChk As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CHKSubItems As DevExpress.XtraEditors.CheckEdit

    Private KeyValue As String
    Private PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    Dim IdStatus As Boolean = True
    Private ImageList As ImageList
    Private FormKeyDown As Boolean = True
    ''' <summary>
    ''' Each form instance gets its own empty Hashtable, so entries never carry over between
    ''' instances.
    ''' </summary>
    Dim TNode As Hashtable = New Hashtable()
    Dim TStop As Boolean = False
    ''' <summary>
    ''' These fields are public, so code outside the form can set them; they start at 0 or an empty
    ''' string.
    ''' </summary>
    Public WHOLESALEITEM As Integer = 0
    Public NameData As String = ""
    Public SUBITEMS As Integer = 0
    Private TREEAFTER As Boolean = False
    Private COPYText As String = ""
    Private WEditMode As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because WithEvents control fields stay Nothing until it
    ''' assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, hence the check; it is disposed only when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub
End Class
