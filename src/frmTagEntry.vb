' Declares a DevExpress XtraForm with its state fields and WithEvents controls; the constructor
' builds the controls and Dispose releases their component container.
Imports System.Data.SqlClient
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTagEntry
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These public fields start at zero, and other code in the program can set them on an instance
    ''' before the form is shown.
    ''' </summary>
    Public ID As Integer = 0
    Public LotNo As Integer = 0
    Public Type As Integer = 0
    Public PureRate As Decimal = 0
    Private Sizestock As String = ""
    Private SUB_ITEM_BASIS_TAG_PREFIX As Integer = 0
    Private Loads As Boolean = False
    Private nochange As Boolean = False

    ''' <summary>
    ''' InitializeComponent creates the controls here, so they exist before any event handler or
    ''' caller uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if releasing the component container throws.
        Try
            ' Components are released only when disposing is True, and the container may be
            ' Nothing if none were added.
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
    ''' WithEvents lets methods bind to these controls' events through Handles clauses, and Friend
    ''' keeps the controls visible within the assembly.
    ''' </summary>
    Friend WithEvents TTouch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Productname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Pricetype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TImage As System.Windows.Forms.PictureBox
    Friend WithEvents OVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PurchaseTouch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VAPType As DevExpress.XtraEditors.LabelControl
End Class
