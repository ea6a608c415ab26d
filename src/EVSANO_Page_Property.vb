' Presents the voucher page settings as property grid entries, and each one passes straight
' through to a field reached via EVSANO_Voucher. No setter here checks or converts its value, so
' whatever the grid hands over is stored as it is. The margin and paper size written here are the
' values the line wrapper's size setter measures line widths against. Changing them therefore
' changes which line sizes that setter will accept, but it does not alter sizes already stored.
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
''' <summary>
''' Wraps the voucher page settings for a property grid. It holds no state of its own. Every
''' property reads and writes a field of EVSANO_Voucher, so the line wrapper sees the same bill fields,
''' and a change made here shows up there too.
''' </summary>
Public Class EVSANO_Page_Property
    ''' <summary>
    ''' Unlike L01_BillFor in the line wrapper, this property can be edited, so the bill type is
    ''' chosen here and only displayed there.
    ''' </summary>
    <Category("01.GENERAL"), TypeConverter(GetType(ClsBilltype))> _
    Public Property P01_BillFor() As String
        Get
            Return EVSANO_Voucher._PBillFor
        End Get
        Set(value As String)
            EVSANO_Voucher._PBillFor = value
        End Set
    End Property
    <Category("01.GENERAL")> _
    Public Property P02_BillID() As String
        Get
            Return EVSANO_Voucher._PBillID
        End Get
        Set(value As String)
            EVSANO_Voucher._PBillID = value
        End Set
    End Property
    <Category("01.GENERAL"), DefaultValue(5)> _
    Public Property P03_BillName() As String
        Get
            Return EVSANO_Voucher._PBillName
        End Get
        Set(value As String)
            EVSANO_Voucher._PBillName = value
        End Set
    End Property

    ''' <summary>
    ''' The line wrapper subtracts Left plus Right from P16_Size's width to get the widest line it
    ''' will accept, and raising these margins later does not shrink line sizes already stored.
    ''' </summary>
    <Category("04.MARGIN"), DefaultValue(5)> _
    Public Property P12_Margin() As Padding
        Get
            Return EVSANO_Voucher._PMargin
        End Get
        Set(value As Padding)
            EVSANO_Voucher._PMargin = value
        End Set
    End Property
    ''' <summary>
    ''' The grid's Reset returns this to True, and True is shown in normal weight.
    ''' </summary>
    <Category("05.DEFAULT PRINT"), DefaultValue(True)> _
    Public Property P13_Setdefault() As Boolean
        Get
            Return EVSANO_Voucher._PSetDefault
        End Get
        Set(value As Boolean)
            EVSANO_Voucher._PSetDefault = value
        End Set
    End Property

    <Category("06.PAGE TYPE"), DefaultValue(5), TypeConverter(GetType(ClsPageType))> _
    Public Property P14_Pagetype() As String
        Get
            Return EVSANO_Voucher._PPaperType
        End Get
        Set(value As String)
            EVSANO_Voucher._PPaperType = value
        End Set
    End Property
    ''' <summary>
    ''' The row count is held as text, so a non-numeric entry is stored without complaint and any
    ''' parsing is left to whatever reads the field.
    ''' </summary>
    <Category("07.PAGE MAXROW"), DefaultValue(5)> _
    Public Property P15_Rows() As String
        Get
            Return EVSANO_Voucher._PPaperRows
        End Get
        Set(value As String)
            EVSANO_Voucher._PPaperRows = value
        End Set
    End Property
    ''' <summary>
    ''' Example: with left and right margins of 40 each, setting a width of 600 caps new line widths
    ''' at 520 in the line wrapper's size setter.
    ''' </summary>
    <Category("08.PAGE SIZE"), DefaultValue(5)> _
    Public Property P16_Size() As Size
        Get
            Return EVSANO_Voucher._PPaperSize
        End Get
        Set(value As Size)
            EVSANO_Voucher._PPaperSize = value
        End Set
    End Property
    <Category("08.PAGE SIZE"), DefaultValue(5), TypeConverter(GetType(ClsPaperName))> _
    Public Property P17_PaperName() As String
        Get
            Return EVSANO_Voucher._PPaperName
        End Get
        Set(value As String)
            EVSANO_Voucher._PPaperName = value
        End Set
    End Property
    <Category("09.PRINTER"), DefaultValue(5), TypeConverter(GetType(ClsPrinterName))> _
    Public Property P18_Printername() As String
        Get
            Return EVSANO_Voucher._PPrinterName
        End Get
        Set(value As String)
            EVSANO_Voucher._PPrinterName = value
        End Set
    End Property

    ''' <summary>
    ''' The chosen table name is stored as plain text, and nothing here checks it against the base
    ''' table below.
    ''' </summary>
    <Category("10.TABLES"), DefaultValue(5), TypeConverter(GetType(ClsTableList))> _
    Public Property P19_Table() As String
        Get
            Return EVSANO_Voucher._PTableList
        End Get
        Set(value As String)
            EVSANO_Voucher._PTableList = value
        End Set
    End Property
    ''' <summary>
    ''' P20 and P21 are stored independently, and nothing here clears the base field when the base
    ''' table changes.
    ''' </summary>
    <Category("11.BASE TABLE"), TypeConverter(GetType(ClsBaseTable))> _
    Public Property P20_BaseTable() As String
        Get
            Return EVSANO_Voucher._PBaseTable
        End Get
        Set(value As String)
            EVSANO_Voucher._PBaseTable = value
        End Set
    End Property
    <Category("11.BASE TABLE"), TypeConverter(GetType(ClsBaseField))> _
    Public Property P21_BaseField() As String
        Get
            Return EVSANO_Voucher._PBaseField
        End Get
        Set(value As String)
            EVSANO_Voucher._PBaseField = value
        End Set
    End Property
    ''' <summary>
    ''' ReadOnly only disables editing in the grid, so code can still call the setter.
    ''' </summary>
    <Category("12.ZOOM"), [ReadOnly](True), TypeConverter(GetType(ClsBaseField))> _
    Public Property P22_Zoom() As String
        Get
            Return EVSANO_Voucher._PZoom
        End Get
        Set(value As String)
            EVSANO_Voucher._PZoom = value
        End Set
    End Property

    ''' <summary>
    ''' The condition text is stored exactly as entered, with no parsing or validation.
    ''' </summary>
    <Category("13.CONDITION")> _
    Public Property P23_Condition() As String
        Get
            Return EVSANO_Voucher._PCondition
        End Get
        Set(value As String)
            EVSANO_Voucher._PCondition = value
        End Set
    End Property


End Class
