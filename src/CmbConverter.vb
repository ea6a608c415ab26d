' Supplies the drop-down choices and the editable properties that a property grid shows for a
' voucher layout's header, lines and page. Each Cls converter derives from StringConverter and
' reports standard values, so the grid draws a drop-down of fixed strings; the list is not marked
' exclusive, so typed text is still accepted. The three property classes hold no data of their
' own: every getter and setter passes straight through to a GUI_Voucher member. Several members,
' such as _PBillFor, _PBillName and _LLineHead, are exposed by more than one class, so an edit
' made through one grid shows in the others. ClsTableList differs from the fixed lists: asking it
' for values opens the FIELDLIST dialog, and on OK it rewrites the stored table list before
' returning that list as the only choice.
Imports System.ComponentModel


''' <summary>
''' Offers three vertical positions as strings that carry a numeric prefix, such as "1.Middle".
''' StringConverter passes strings through unchanged, so whatever reads the property gets the full
''' text with its prefix.
''' </summary>
Public Class ClsVertical
    Inherits StringConverter
    ''' <summary>
    ''' A fresh list is built on each call, and the order of the Add calls is the order the
    ''' drop-down shows.
    ''' </summary>
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("0.Top")
        sizelist.Add("1.Middle")
        sizelist.Add("2.Bottom")
        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    ''' <summary>
    ''' Returning True makes the grid draw a drop-down. GetStandardValuesExclusive keeps its base
    ''' result, so a value typed outside the list is still stored.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Offers the same first two entries as ClsDataType. The lists are built separately, so adding a
''' choice to one does not add it to the other.
''' </summary>
Public Class ClsFormula
    Inherits StringConverter

    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("Text")
        sizelist.Add("Number")
        ' Return list 
        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Extends the Text and Number pair with Date and Image.
''' </summary>
Public Class ClsDataType
    Inherits StringConverter

    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("Text")
        sizelist.Add("Number")
        sizelist.Add("Date")
        sizelist.Add("Image")
        ' Return list 
        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Five sort choices. The RemoveChar forms are plain strings here, and this converter gives them no
''' behaviour of its own.
''' </summary>
Public Class ClsSort
    Inherits StringConverter
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("None")
        sizelist.Add("Asc")
        sizelist.Add("Desc")
        sizelist.Add("RemoveCharAsc")
        sizelist.Add("RemoveCharDesc")
        ' Return list 
        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' A one-entry list: the drop-down shows only SNO, but other text can still be typed because the
''' list is not exclusive.
''' </summary>
Public Class ClsPrefix
    Inherits StringConverter
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("SNO")
        ' Return list 
        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Three choices built in a list named lList rather than sizelist, with the same effect.
''' </summary>
Public Class ClsFieldType
    Inherits StringConverter
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim lList As New ArrayList
        lList.Add("Table")
        lList.Add("Shape")
        lList.Add("Text")
        ' Return list 
        Return New TypeConverter.StandardValuesCollection(lList)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Five aggregate names, stored as the chosen text, with the same case as shown here.
''' </summary>
Public Class ClsFunction
    Inherits StringConverter
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("Sum")
        sizelist.Add("Avg")
        sizelist.Add("Max")
        sizelist.Add("Min")
        sizelist.Add("Count")
        ' Return list 
        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Each entry joins a number in parentheses to a date or time pattern. The numbers are not
''' consecutive. (3) and (5) share dd/MM/yyyy, and (9) and (109) share MMM dd yyyy hh:mm:ss, so for
''' those pairs only the bracketed number tells the entries apart.
''' </summary>
Public Class ClsDateFormat
    Inherits StringConverter
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("(0).MMM dd yyyy hh:mmtt")
        sizelist.Add("(1).yyyy-MM-dd")
        sizelist.Add("(2).yy.MM.dd")
        sizelist.Add("(3).dd/MM/yyyy")
        sizelist.Add("(4).dd.MM.yy")
        sizelist.Add("(5).dd/MM/yyyy")
        sizelist.Add("(6).dd-MMM-yy")
        sizelist.Add("(8).hh.mm.ss")
        sizelist.Add("(9).MMM dd yyyy hh:mm:ss")
        sizelist.Add("(11).yy/MM/dd")
        sizelist.Add("(12).yyMMdd")
        sizelist.Add("(13).yyyy-MM-dd hh:mm")
        sizelist.Add("(14).hh:mm:ss:msec")
        sizelist.Add("(102).yyyy.MM.dd")
        sizelist.Add("(104).dd.MM.yyyy")
        sizelist.Add("(109).MMM dd yyyy hh:mm:ss")
        sizelist.Add("(112).yyyyMMdd")
        sizelist.Add("(126).yyyy-MM-ddThh:mm:ss")

        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Header view of the voucher: five properties that the grid shows as read-only and that pass
''' straight through to GUI_Voucher.
''' </summary>
Public Class GuI_Head_Property
    Inherits StringConverter

    ''' <summary>
    ''' [ReadOnly](True) only stops editing in the property grid; the setter still writes
    ''' GUI_Voucher._PBillFor when it is called from code. GuI_Line_Propery and GUI_Page_Property
    ''' expose the same member, and the page view lets the user edit it.
    ''' </summary>
    <[ReadOnly](True), Category("01.GENERAL"), TypeConverterAttribute(GetType(ClsBilltype))>
    Public Property H01_BILLFOR() As String
        Get
            Return GUI_Voucher._PBillFor
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._PBillFor = Value
        End Set
    End Property
    <[ReadOnly](True), Category("01.GENERAL")>
    Public Property H02_BILLNAME() As String
        Get
            Return GUI_Voucher._PBillName
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._PBillName = Value
        End Set
    End Property
    ''' <summary>
    ''' This is the same member as L05_LineHead in the line view, so both grids always show one
    ''' value.
    ''' </summary>
    <[ReadOnly](True), Category("02.LINE")>
    Public Property H03_LINEHEAD() As String
        Get
            Return GUI_Voucher._LLineHead
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._LLineHead = Value
        End Set
    End Property
    ''' <summary>
    ''' Totals are held as String, so nothing here checks that the text is numeric.
    ''' </summary>
    <[ReadOnly](True), Category("02.LINE")>
    Public Property H04_TOTALLINES() As String
        Get
            Return GUI_Voucher._HTotalLines
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._HTotalLines = Value
        End Set
    End Property
    <[ReadOnly](True), Category("02.LINE")>
    Public Property H05_TOTALHEIGHT() As String
        Get
            Return GUI_Voucher._HTotalHeight
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._HTotalHeight = Value
        End Set
    End Property
End Class

''' <summary>
''' Line view of the voucher. The six General properties are read-only in the grid, and the
''' remaining properties are editable line settings stored under the _L members of GUI_Voucher.
''' </summary>
Public Class GuI_Line_Propery
    Inherits StringConverter
    <[ReadOnly](True), TypeConverterAttribute(GetType(ClsBilltype)), Category("01.General")>
    Public Property L01_BillFor() As String
        Get
            Return GUI_Voucher._PBillFor
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PBillFor = Value
        End Set
    End Property
    <[ReadOnly](True), Category("01.General")>
    Public Property L02_BillName() As String
        Get
            Return GUI_Voucher._PBillName
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PBillName = Value
        End Set
    End Property
    ''' <summary>
    ''' Shares _PBillID with P02_BillID, where the value can be edited.
    ''' </summary>
    <[ReadOnly](True), Category("01.General")>
    Public Property L03_BillID() As String
        Get
            Return GUI_Voucher._PBillID
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._PBillID = Value
        End Set
    End Property

    <[ReadOnly](True), Category("01.General")>
    Public Property L04_LineID() As String
        Get
            Return GUI_Voucher._LLineID
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._LLineID = Value
        End Set
    End Property
    <[ReadOnly](True), Category("01.General")>
    Public Property L05_LineHead() As String
        Get
            Return GUI_Voucher._LLineHead
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._LLineHead = Value
        End Set
    End Property
    <[ReadOnly](True), Category("01.General")>
    Public Property L06_LineName() As String
        Get
            Return GUI_Voucher._LLineName
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._LLineName = Value
        End Set
    End Property


    ''' <summary>
    ''' The numbered category and property names make the grid's alphabetical sort follow this
    ''' numbering. L07_Visible, L07_Shape and L07_Axis share the L07 prefix, so their order among
    ''' themselves falls back to the rest of each name.
    ''' </summary>
    <DefaultValue(True), Category("02.Appearance")>
    Public Property L07_Visible() As Boolean
        Get
            Return GUI_Voucher._LVisible
        End Get
        Set(ByVal Value As Boolean)

            GUI_Voucher._LVisible = Value
        End Set
    End Property


    <DefaultValue(False), Category("03.SHAPE"), TypeConverterAttribute(GetType(ClsShape))>
    Public Property L07_Shape() As String
        Get
            Return GUI_Voucher._LShape
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._LShape = Value
        End Set
    End Property
    ''' <summary>
    ''' Padding is a value type. Changing one side of the Padding that L07_Axis returns does not
    ''' touch _lShapeAxis; a whole Padding must be assigned back through the setter.
    ''' </summary>
    <Category("03.SHAPE"), DefaultValue(False)>
    Public Property L07_Axis() As Padding
        Get
            Return GUI_Voucher._lShapeAxis
        End Get
        Set(ByVal Value As Padding)
            GUI_Voucher._lShapeAxis = Value
        End Set
    End Property
    ''' <summary>
    ''' The line background type is stored in _LBackType, apart from the page's _PBackType, so line
    ''' and page backgrounds are set independently.
    ''' </summary>
    <DefaultValue("Color"), Category("03.Backtype"), TypeConverterAttribute(GetType(ClsBackType))>
    Public Property L08_Backtype() As String
        Get
            Return GUI_Voucher._LBackType
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._LBackType = Value
        End Set
    End Property
    ''' <summary>
    ''' Colour and image are kept side by side. Setting one does not clear the other, whatever
    ''' L08_Backtype holds.
    ''' </summary>
    <Category("04.Background")>
    Public Property L09_BackColor() As Drawing.Color
        Get
            Return GUI_Voucher._LBackColor
        End Get
        Set(ByVal Value As Drawing.Color)

            GUI_Voucher._LBackColor = Value
        End Set
    End Property
    <Category("04.Background")>
    Public Property L10_BackImage() As Drawing.Image
        Get
            Return GUI_Voucher._LBackImage
        End Get
        Set(ByVal Value As Drawing.Image)

            GUI_Voucher._LBackImage = Value
        End Set
    End Property
    ''' <summary>
    ''' The flag, colour, style and width are stored independently, so colour and width keep their
    ''' values while the border is switched off.
    ''' </summary>
    <Category("05.Border"), DefaultValue(False)>
    Public Property L11_Border() As Boolean
        Get
            Return GUI_Voucher._LBorder
        End Get
        Set(ByVal Value As Boolean)

            GUI_Voucher._LBorder = Value
        End Set
    End Property
    <DefaultValue(5), Category("05.Border")>
    Public Property L12_Bordercolor() As Drawing.Color
        Get
            Return GUI_Voucher._LBorderColor
        End Get
        Set(ByVal Value As Drawing.Color)

            GUI_Voucher._LBorderColor = Value
        End Set
    End Property
    <DefaultValue(5), Category("05.Border"), TypeConverterAttribute(GetType(ClsBorderStyle))>
    Public Property L13_Borderstyle() As String
        Get
            Return GUI_Voucher._LBorderStyle
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._LBorderStyle = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores any Integer as given, including zero and negative values.
    ''' </summary>
    <DefaultValue(5), Category("05.Border")>
    Public Property L14_Borderwidth() As Integer
        Get
            Return GUI_Voucher._LBorderWidth
        End Get
        Set(ByVal Value As Integer)
            GUI_Voucher._LBorderWidth = Value
        End Set
    End Property
    ''' <summary>
    ''' Size is a value type like Padding, so one dimension cannot be changed in place through this
    ''' property; assign a whole Size.
    ''' </summary>
    <DefaultValue(5), Category("06.Size")>
    Public Property L15_Size() As System.Drawing.Size
        Get
            Return GUI_Voucher._LSize
        End Get
        Set(ByVal Value As System.Drawing.Size)

            GUI_Voucher._LSize = Value
        End Set
    End Property
    ''' <summary>
    ''' The choices come from ClsPrintOnPage below, and any other typed text is also kept.
    ''' </summary>
    <Category("07.PrintOnPage"), TypeConverterAttribute(GetType(ClsPrintOnPage))>
    Public Property L16_OnPage() As String
        Get
            Return GUI_Voucher._LOnPage
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._LOnPage = Value
        End Set
    End Property
    ''' <summary>
    ''' The width is held as String under a category of its own, and the setter stores the text
    ''' without parsing it.
    ''' </summary>
    <Category("08.Total Field Width")>
    Public Property L17_LineWidth() As String
        Get
            Return GUI_Voucher._LTFWidth
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._LTFWidth = Value
        End Set
    End Property
    ''' <summary>
    ''' The condition text is stored as typed, with no parsing or validation in this class.
    ''' </summary>
    <Category("09.Condition")>
    Public Property L18_Condition() As String
        Get
            Return GUI_Voucher._LCondition
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._LCondition = Value
        End Set
    End Property
  
End Class
''' <summary>
''' Four page positions for the line view's L16_OnPage property.
''' </summary>
Public Class ClsPrintOnPage
    Inherits StringConverter
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
        Dim sizelist As New ArrayList
        sizelist.Add("All")
        sizelist.Add("First")
        sizelist.Add("Middle")
        sizelist.Add("Last")
        ' Return list 
        Return New TypeConverter.StandardValuesCollection(sizelist)
    End Function

    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Page view of the voucher. Unlike the header and line classes, it has no base class, and every
''' property except P22_Zoom is editable in the grid.
''' </summary>
Public Class GUI_Page_Property

    ''' <summary>
    ''' Editing this writes the same _PBillFor that H01_BILLFOR and L01_BillFor show as read-only,
    ''' so the change appears in those views too.
    ''' </summary>
    <Category("01.GENERAL"), TypeConverterAttribute(GetType(ClsBilltype))>
    Public Property P01_BillFor() As String
        Get
            Return GUI_Voucher._PBillFor
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._PBillFor = Value
        End Set
    End Property
    <Category("01.GENERAL")>
    Public Property P02_BillID() As String
        Get
            Return GUI_Voucher._PBillID
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._PBillID = Value
        End Set
    End Property
    <Category("01.GENERAL"), DefaultValue(5)>
    Public Property P03_BillName() As String
        Get
            Return GUI_Voucher._PBillName
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._PBillName = Value
        End Set
    End Property
    ''' <summary>
    ''' Uses the same ClsBackType choices as L08_Backtype but stores the value in _PBackType, so the
    ''' page setting is separate from the line setting.
    ''' </summary>
    <Category("02.BACKGROUND"), TypeConverterAttribute(GetType(ClsBackType)), DefaultValue("Color")>
    Public Property P04_Backtype() As String
        Get
            Return GUI_Voucher._PBackType
        End Get
        Set(ByVal Value As String)

            GUI_Voucher._PBackType = Value
        End Set
    End Property
    <Category("02.BACKGROUND")>
    Public Property P05_Backcolor() As Drawing.Color
        Get
            Return GUI_Voucher._PBackColor
        End Get
        Set(ByVal Value As Drawing.Color)

            GUI_Voucher._PBackColor = Value
        End Set
    End Property
    <Category("02.BACKGROUND")>
    Public Property P06_Backimage() As Drawing.Image
        Get
            Return GUI_Voucher._PBackImage
        End Get
        Set(ByVal Value As Drawing.Image)
            GUI_Voucher._PBackImage = Value
        End Set
    End Property

    <Category("03.SHAPE"), TypeConverterAttribute(GetType(ClsShape)), DefaultValue(False)>
    Public Property P07_Shape() As String
        Get
            Return GUI_Voucher._PShape
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PShape = Value
        End Set
    End Property

    ''' <summary>
    ''' Padding is a value type, so a change must be made by assigning a whole new Padding.
    ''' </summary>
    <Category("03.SHAPE")>
    Public Property P07_Axis() As Padding
        Get
            Return GUI_Voucher._PShapeAxis
        End Get
        Set(ByVal Value As Padding)
            GUI_Voucher._PShapeAxis = Value
        End Set
    End Property
    ''' <summary>
    ''' P07_Border shares the P07 prefix with P07_Shape and P07_Axis but sits in category 03.BORDER,
    ''' so the grid groups it with the border settings.
    ''' </summary>
    <Category("03.BORDER"), DefaultValue(False)>
    Public Property P07_Border() As Boolean
        Get
            Return GUI_Voucher._PBorder
        End Get
        Set(ByVal Value As Boolean)
            GUI_Voucher._PBorder = Value
        End Set
    End Property
    <DefaultValue(5), Category("03.BORDER")>
    Public Property P08_BorderColor() As Drawing.Color
        Get
            Return GUI_Voucher._PBorderColor
        End Get
        Set(ByVal Value As Drawing.Color)
            GUI_Voucher._PBorderColor = Value
        End Set
    End Property
    <DefaultValue(5), Category("03.BORDER"), TypeConverterAttribute(GetType(ClsBorderStyle))>
    Public Property P09_BorderStyle() As String
        Get
            Return GUI_Voucher._PBorderStyle
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PBorderStyle = Value
        End Set
    End Property
    <DefaultValue(5), Category("03.BORDER")>
    Public Property P11_BorderWidth() As Integer
        Get
            Return GUI_Voucher._PBorderWidth
        End Get
        Set(ByVal Value As Integer)
            GUI_Voucher._PBorderWidth = Value
        End Set
    End Property
    ''' <summary>
    ''' The four page margins arrive as one Padding value, so each change replaces all four sides at
    ''' once.
    ''' </summary>
    <DefaultValue(5), Category("04.MARGIN")>
    Public Property P12_Margin() As System.Windows.Forms.Padding
        Get
            Return GUI_Voucher._PMargin
        End Get
        Set(ByVal Value As System.Windows.Forms.Padding)
            GUI_Voucher._PMargin = Value
        End Set
    End Property
    <Category("05.DEFAULT PRINT"), DefaultValue(True)>
    Public Property P13_Setdefault() As Boolean
        Get
            Return GUI_Voucher._PSetDefault
        End Get
        Set(ByVal Value As Boolean)
            GUI_Voucher._PSetDefault = Value
        End Set
    End Property

    <DefaultValue(5), Category("06.PAGE TYPE"), TypeConverterAttribute(GetType(ClsPageType))>
    Public Property P14_Pagetype() As String
        Get
            Return GUI_Voucher._PPaperType
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PPaperType = Value
        End Set
    End Property


    ''' <summary>
    ''' The maximum row count is held as String, and the setter does no numeric check.
    ''' </summary>
    <Category("07.PAGE MAXROW"), DefaultValue(5)>
    Public Property P15_Rows() As String
        Get
            Return GUI_Voucher._PPaperRows
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PPaperRows = Value
        End Set
    End Property

    ''' <summary>
    ''' The page size and the paper name are stored in separate members, and setting one does not
    ''' update the other here.
    ''' </summary>
    <DefaultValue(5), Category("08.PAGE SIZE")>
    Public Property P16_Size() As System.Drawing.Size
        Get
            Return GUI_Voucher._PPaperSize
        End Get
        Set(ByVal Value As System.Drawing.Size)
            GUI_Voucher._PPaperSize = Value
        End Set
    End Property

    <TypeConverterAttribute(GetType(ClsPaperName)), Category("08.PAGE SIZE"), DefaultValue(5)>
    Public Property P17_PaperName() As String
        Get
            Return GUI_Voucher._PPaperName
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PPaperName = Value
        End Set
    End Property

    <DefaultValue(5), Category("09.PRINTER"), TypeConverterAttribute(GetType(ClsPrinterName))>
    Public Property P18_Printername() As String
        Get
            Return GUI_Voucher._PPrinterName
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PPrinterName = Value
        End Set
    End Property

    ''' <summary>
    ''' Opening this drop-down goes through ClsTableList, which shows FIELDLIST. The stored string
    ''' joins the chosen table names with "+".
    ''' </summary>
    <DefaultValue(5), Category("10.TABLES"), TypeConverterAttribute(GetType(ClsTableList))>
    Public Property P19_Table() As String
        Get
            Return GUI_Voucher._PTableList
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PTableList = Value
        End Set
    End Property

    <Category("11.BASE TABLE"), TypeConverterAttribute(GetType(ClsBaseTable))>
    Public Property P20_BaseTable() As String
        Get
            Return GUI_Voucher._PBaseTable
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PBaseTable = Value
        End Set
    End Property

    <Category("11.BASE TABLE"), TypeConverterAttribute(GetType(ClsBaseField))>
    Public Property P21_BaseField() As String
        Get
            Return GUI_Voucher._PBaseField
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PBaseField = Value
        End Set
    End Property
    ''' <summary>
    ''' Read-only in the grid. It uses the same ClsBaseField converter as P21_BaseField, while
    ''' storing its value in _PZoom.
    ''' </summary>
    <[ReadOnly](True), Category("12.ZOOM"), TypeConverterAttribute(GetType(ClsBaseField))>
    Public Property P22_Zoom() As String
        Get
            Return GUI_Voucher._PZoom
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PZoom = Value
        End Set
    End Property

    ''' <summary>
    ''' The page-level condition is stored in _PCondition, apart from the line-level _LCondition.
    ''' </summary>
    <Category("13.CONDITION")>
    Public Property P23_Condition() As String
        Get
            Return GUI_Voucher._PCondition
        End Get
        Set(ByVal Value As String)
            GUI_Voucher._PCondition = Value
        End Set
    End Property


End Class
''' <summary>
''' Unlike the fixed lists, fetching standard values here has a side effect: each call shows
''' FIELDLIST modally. Anything that asks this converter for its values therefore opens the dialog.
''' </summary>
Public Class ClsTableList
    Inherits StringConverter
    Public Overrides Function GetStandardValues(Context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection

        ' Collects "+name" for each chosen item, and Substring(1) later drops the leading plus.
        ' For example, items Orders and Customers build "+Orders+Customers", which is stored as
        ' "Orders+Customers".
        Dim lFieldCaption As String = ""
        ' Only the list of the voucher being edited is emptied, and only when the dialog returns
        ' OK, just before it is refilled.
        ' The target voucher is chosen from the edited object's ToString, which for these property
        ' classes is the type name. Any type whose name contains "EVSANO" in any case writes to
        ' EVSANO_Voucher, and every other type writes to GUI_Voucher. The same test repeats at each
        ' branch below, so renaming a property class changes which voucher is written.
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") = True Then
            ' The current stored string is handed to the dialog through Tag, so it must be set
            ' before ShowDialog is called.
            FIELDLIST.Tag = EVSANO_Voucher._PTableList
        Else
            FIELDLIST.Tag = GUI_Voucher._PTableList
        End If
        ' For any result other than OK, the block is skipped, so both the string and the array
        ' keep their old contents and the returned list shows the current value.
        If FIELDLIST.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Context.Instance.ToString.ToUpper.Contains("EVSANO") = True Then
                EVSANO_Voucher._PTableArrayList.Clear()
            Else
                GUI_Voucher._PTableArrayList.Clear()
            End If
            ' Items are read in list order. Each name goes into both the joined string and the
            ' array, so the two always hold the same names, in the same order and the same count.
            ' With no items, the loop does not run.
            For i As Integer = 0 To FIELDLIST.LFIELDLIST.Items.Count - 1
                lFieldCaption += "+" & FIELDLIST.LFIELDLIST.Items(i).ToString

                If Context.Instance.ToString.ToUpper.Contains("EVSANO") = True Then
                    EVSANO_Voucher._PTableArrayList.Add(FIELDLIST.LFIELDLIST.Items(i).ToString)
                Else
                    GUI_Voucher._PTableArrayList.Add(FIELDLIST.LFIELDLIST.Items(i).ToString)
                End If

            Next
            ' This check is needed because Substring(1) on an empty string would throw
            ' ArgumentOutOfRangeException. An empty selection therefore stores "" instead.
            If lFieldCaption <> "" Then
                If Context.Instance.ToString.ToUpper.Contains("EVSANO") = True Then
                    EVSANO_Voucher._PTableList = lFieldCaption.Substring(1)
                Else
                    GUI_Voucher._PTableList = lFieldCaption.Substring(1)
                End If
            Else
                If Context.Instance.ToString.ToUpper.Contains("EVSANO") = True Then
                    EVSANO_Voucher._PTableList = ""
                Else
                    GUI_Voucher._PTableList = ""
                End If

            End If
        End If

        ' The returned collection has a single entry, the joined string, so the drop-down offers
        ' only the current selection. For P19_Table, picking that entry writes the same string
        ' back through its setter.
        Dim lList As New ArrayList
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") = True Then
            lList.Add(EVSANO_Voucher._PTableList)
        Else
            lList.Add(GUI_Voucher._PTableList)
        End If

        ' Return list 
        Return New TypeConverter.StandardValuesCollection(lList)
    End Function

    ''' <summary>
    ''' Returning True keeps the drop-down button, and that button is the way the dialog gets opened
    ''' from the grid.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(Context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
