<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSTOCKTally
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent creates and lays out every control below, so no field on this form may
    ''' be used before this call returns; until then they are all Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws,
        ' so the form's window handle and controls are still released.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched, so only the base class runs. The container can also be Nothing
            ' when the form holds no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must stay last and unconditional, because the base class disposes the child
            ' controls themselves.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents V_Weight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BTNProductLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemcategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Itemname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemtype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SubItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNResetALL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNResetLocation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNResetType As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' These columns are declared without a namespace, so they depend on System.Windows.Forms being
    ''' imported for this file or project.
    ''' </summary>
    Friend WithEvents MProduct As DataGridViewTextBoxColumn
    Friend WithEvents MStyle As DataGridViewTextBoxColumn
    Friend WithEvents MTagno As DataGridViewTextBoxColumn
    Friend WithEvents MType As DataGridViewTextBoxColumn
    Friend WithEvents MHuid As DataGridViewTextBoxColumn
    Friend WithEvents MPcs As DataGridViewTextBoxColumn
    Friend WithEvents MWeight As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Like the other button columns, Del reports clicks through its grid's CellContentClick event,
    ''' not through an event of its own.
    ''' </summary>
    Friend WithEvents Del As DataGridViewButtonColumn
    Friend WithEvents Product As DataGridViewTextBoxColumn
    Friend WithEvents SStyle As DataGridViewTextBoxColumn
    Friend WithEvents Tagno As DataGridViewTextBoxColumn
    Friend WithEvents SType As DataGridViewTextBoxColumn
    Friend WithEvents SHuid As DataGridViewTextBoxColumn
    Friend WithEvents SPcs As DataGridViewTextBoxColumn
    Friend WithEvents SWeight As DataGridViewTextBoxColumn

    ''' <summary>
    ''' This starts as an empty string rather than Nothing, so calling string members on it before
    ''' any assignment does not throw a NullReferenceException.
    ''' </summary>
    Private Typeofscan As String = ""

End Class
