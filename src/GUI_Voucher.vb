' Defines the shared state of a DevExpress XtraForm whose controls are built by the designer in
' InitializeComponent. Almost all members are public fields, grouped by prefix. The _P fields hold
' page and paper settings, the _F fields hold per-field formatting and lookup settings, and the _L
' fields hold line-level settings. Because they are public, other code can set or read them
' directly on the form instance. The private fields at the end keep print-preview counters and a
' row table. Dispose releases the designer component container before handing off to the base
' form.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting.Control

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs InitializeComponent first, so the designer-created controls exist before any code on
    ''' the form reads or changes them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure MyBase.Dispose still runs even if releasing the components
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose, where disposing is
            ' True. The Nothing check covers forms whose designer code never created a container.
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
    ''' Starts False on every new form instance.
    ''' </summary>
    Private Process As Boolean = False
    Public _PTableList As String
    ''' <summary>
    ''' Created together with the form, so callers can add entries at once without checking for
    ''' Nothing.
    ''' </summary>
    Public _PTableArrayList As New ArrayList

    Public ReportID As String
    Public ReportName As String

    Public _PBackColor As Color
    Public _PBorderColor As Color
    Public _PBackImage As Image

    Public _PBackType As String
    Public _PPaperType As String
    Public _PPrinterName As String

    Public _PBillName As String
    Public _PBillFor As String
    Public _PBaseTable As String
    Public _PBaseField As String

    Public _PPaperSize As Size
    Public _PPaperRows As String
    Public _PPaperName As String

    Public _PBorderWidth As Integer
    Public _PBorder As Boolean

    Public _PBorderStyle As String
    Public _PSetDefault As Boolean

    Public _PMargin As Padding

    Public _PBillID As String
    Public _PShape As String
    Public _PZoom As String
    Public _PCondition As String
    Public _PShapeAxis As Padding

    Public T_VNo As String = ""            'Tablewise Filter Value 

    Public _FShape As String

    Public _fShapeAxis As Padding

    Public _FFieldID As String
    Public _FBackColor As Color
    Public _FForeColor As Color
    Public _FSize As Size

    Public _FVisible As Boolean

    Public _FFieldName As String
    Public _FDirection As String

    Public _FHorizantal As String
    Public _FVertical As String

    Public _FType As String
    Public _FLine As String

    Public _FFontName As Font
    Public _FFontColor As Color
    Public _FBackImage As Image
    Public _FBackType As String

    Public _FBorder As Boolean    'True False
    Public _FBorderColor As Color
    Public _FBorderStyle As String
    Public _FBorderWidth As Integer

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
    Public _FWordWrap As Boolean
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

    Public _LShape As String
    Public _lShapeAxis As Padding
    Public _HTotalLines As String
    Public _HTotalHeight As String
    Public _LBackColor As Color
    Public _LSize As Size
    Public _LLineHead As String

    Public _LVisible As Boolean

    Public _LLineName As String
    Public _LOnPage As String
    Public _LTFWidth As String

    Public _LBackImage As Image
    Public _LBackType As String
    Public _LBorder As Boolean

    Public _LBorderWidth As Integer
    Public _LBorderColor As Color
    Public _LBorderStyle As String

    Public _LLineID As String
    Public _LCondition As String

    ''' <summary>
    ''' Both strings start empty rather than Nothing, so they can be concatenated or compared
    ''' without a null check.
    ''' </summary>
    Public Cur_Field As String = ""
    Public Cur_Values As String = ""

    Public Mode As String = ""

    ''' <summary>
    ''' Both tables are created empty with the form, so lookups on a fresh form simply find nothing.
    ''' </summary>
    Public MoneyList As New Hashtable
    Public TMoneyList As New Hashtable

    Private ImageList As New System.Windows.Forms.ImageList

    Private P_PPControl As PrintPreviewControl

    ''' <summary>
    ''' These counters are Single and all start at 0, so any arithmetic on them before they are set
    ''' uses zero.
    ''' </summary>
    Private P_BodyHeight As Single = 0
    Private P_BodyCount As Single = 0

    Private P_Pages As Single = 0
    Private P_CPages As Single = 0
    Private P_Rows As Single = 0

    ''' <summary>
    ''' Starts empty, like T_VNo, so string comparisons against it work before it is assigned.
    ''' </summary>
    Private P_VNo As String = ""
    ''' <summary>
    ''' An empty DataTable with no columns exists from construction, so code can read it before it
    ''' is filled.
    ''' </summary>
    Private BodyTable As New DataTable

    ' hasable pages 

    Private P_Pages_List As New Hashtable
    ''' <summary>
    ''' Starts False for each new form instance.
    ''' </summary>
    Private PP_Preview_First As Boolean = False
End Class
