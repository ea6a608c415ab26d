' Declares the form's controls, context menus and state fields, plus its constructor and disposal.
' The form is a DevExpress XtraForm. Its controls are declared WithEvents, so handler methods
' elsewhere in the class can bind to them through Handles clauses. The public fields hold settings
' as plain strings, booleans, integers, sizes and a padding, and any code in the class or its
' callers reads and writes them directly, with no checks here. The constructor must run
' InitializeComponent before any of these controls are used.
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents lets
    ''' handlers attach declaratively with Handles instead of AddHandler.
    ''' </summary>
    Friend WithEvents PNL_Left As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CMSHeader As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMSLine As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMINewline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMINewfield As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIDeleteline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIDuplicateline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIBill As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMINewbill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIOpenbill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSField As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMIDeletefield As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIDuplicatefield As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PrintDocument1 is declared WithEvents, so its printing events can be handled by methods
    ''' using Handles on this field.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PNL_Right As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CMILMoveup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMILMovedown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIFMoveup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIFMovedown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSZoom As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMIZoomin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIZoomout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftBottomPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTNToolTip As System.Windows.Forms.Button
    Friend WithEvents CMIDuplicateBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIPasteline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMICopyline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIDeletebill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIUnSetExceptthis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIExportto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIImportfrom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMIReplace As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PreviewOnTab As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PRINTING As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Preview As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CMIZoomout007 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CMIZoomin007 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TreeView As System.Windows.Forms.TreeView

#Region "Declaration"

    ''' <summary>
    ''' Class-level Dim is Private in Visual Basic, so this flag and the other Dim fields are
    ''' visible only inside this class. The flag starts as False.
    ''' </summary>
    Dim Process As Boolean = False

    Public _PTableList As String
    ''' <summary>
    ''' The ArrayList is created with the form, so it is never Nothing at start. _PTableList is a
    ''' String with no initializer, so it starts as Nothing.
    ''' </summary>
    Public _PTableArrayList As New ArrayList

    Public _PBillName As String
    Public _PBillFor As String
    Public _PPaperName As String
    Public _PCondition As String
    Public _PSetDefault As Boolean
    ''' <summary>
    ''' Padding and Size are structures, so _PMargin, _FSize and _LSize start at zero in every
    ''' member rather than Nothing.
    ''' </summary>
    Public _PMargin As Padding
    Public _PZoom As String
    ''' <summary>
    ''' T_VNo starts as an empty string, while the other public String fields without initializers
    ''' start as Nothing.
    ''' </summary>
    Public T_VNo As String = ""

    Public _LMergeLine As String
    'Form Fields Variable
    Public _FFieldID As String
    Public _FSize As Size
    Public _FVisible As Boolean
    Public _FFieldName As String
    Public _FHorizantal As String
    Public _FType As String
    Public _FLine As String
    Public _FBorder As Boolean
    Public _FBorderStyle As String
    ''' <summary>
    ''' _FDecimalPlace defaults to 0 until something assigns it.
    ''' </summary>
    Public _FDecimalPlace As Integer
    Public _FFieldType As String
    Public _FDateFormat As String
    Public _FSuppress As String
    Public _FDataType As String
    Public _FNumberToWord As Boolean
    Public _FPrefix As String
    Public _FSuffix As String
    Public _FFindI As String
    Public _FFindII As String
    Public _FReplaceI As String
    Public _FReplaceII As String
    Public _FRemoveChar As String
    Public _FFormula As Boolean
    Public _FFormulaType As String
    Public _FFormulaExpression As String
    Public _FLineName As String
    Public _FCommaStyle As String
    Public _FSort As String
    Public _FFunctions As String
    Public _FPageTotal As Boolean
    Public _FOnPage As String
    Public _FBaseTable As String
    Public _FBaseField As String
    Public _FTable1 As String
    Public _FField1 As String
    Public _FShow1 As String
    Public _FTable2 As String
    Public _FField2 As String
    Public _FShow2 As String
    Public _FTable3 As String
    Public _FField3 As String
    Public _FShow3 As String
    Public _FTable4 As String
    Public _FField4 As String
    Public _FShow4 As String
    Public _FCondition As String
    Public _HTotalLines As String
    Public _HTotalHeight As String
    Public _LSize As Size
    Public _LLineHead As String
    Public _LVisible As Boolean
    Public _LLineName As String
    Public _LOnPage As String
    Public _LTFWidth As String
    Public _LBorder As Boolean
    Public _LBorderStyle As String
    Public _LLineID As String
    ''' <summary>
    ''' Cur_Field, Cur_Values and Mode start as empty strings, so string methods can be called on
    ''' them before any assignment.
    ''' </summary>
    Public Cur_Field As String = ""
    Public Cur_Values As String = ""
    Public Mode As String = ""
    ''' <summary>
    ''' The Hashtable is untyped, so keys and values are Object and need casting when read.
    ''' </summary>
    Public MoneyList As New Hashtable
    Dim ImageList As New ImageList
    Public ReportGen As Boolean = False
    Public ReportInfo As String = ""

    ''' <summary>
    ''' P_PPControl is declared but not created, so it stays Nothing until some code assigns a
    ''' PrintPreviewControl.
    ''' </summary>
    Private P_PPControl As PrintPreviewControl

    ''' <summary>
    ''' BodyTable starts as an empty DataTable with no columns or rows.
    ''' </summary>
    Dim BodyTable As New DataTable

    ''' <summary>
    ''' P_Pages_List and _PageList are separate Hashtables, both created empty.
    ''' </summary>
    Dim P_Pages_List As New Hashtable
    Dim PP_Preview_First As Boolean = False
    ''' <summary>
    ''' PNWidth, PBWidth and PLRMargin start at 0, so any arithmetic on them before assignment works
    ''' with zero.
    ''' </summary>
    Dim PNWidth As Integer = 0
    Dim PBWidth As Integer = 0
    Dim PLRMargin As Integer = 0

    Dim _PageList As New Hashtable

    ''' <summary>
    ''' Multipage starts as the text "None", not as an empty string or Nothing.
    ''' </summary>
    Dim Multipage As String = "None"
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from finalization, and managed objects are
            ' left alone. AndAlso skips the call entirely when components is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
