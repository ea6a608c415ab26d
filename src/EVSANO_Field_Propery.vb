' Exposes the layout settings of one bill field to a PropertyGrid as a flat list of properties,
' each a getter and setter that pass straight through to a shared EVSANO_Voucher member. The grid
' groups them by the Category strings, whose numeric prefixes keep the groups in order when
' sorted, and the F-number prefixes order properties within a group. TypeConverter attributes hand
' value conversion to the named converter classes, and ReadOnly(True) locks the identifying
' properties in the grid. F43_Table is the only property whose accessors contain logic: for body
' lines it forces the bill-level base table.
Imports System.ComponentModel

''' <summary>
''' Property grid object for one field of the bill layout. It keeps no state of its own: every
''' property reads and writes a field on EVSANO_Voucher, so all instances show and change the same
''' values, and the grid edits whichever field was last loaded there.
''' </summary>
Public Class EVSANO_Field_Propery
    Inherits StringConverter
#Region "01.GENERAL"
    ''' <summary>
    ''' ReadOnly(True) only stops editing in the grid, and the setter still writes _PBillFor when
    ''' code assigns the property. Values shown here pass through the ClsBilltype converter.
    ''' </summary>
    <[ReadOnly](True), Category("01.General"), TypeConverter(GetType(ClsBilltype))> _
    Public Property F01_BillFor() As String
        Get
            Return EVSANO_Voucher._PBillFor
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._PBillFor = value
        End Set
    End Property

    ''' <summary>
    ''' Like F01 and F03 to F06, this is read-only in the grid, so the user can see the bill name
    ''' but it changes only through code that assigns this property or the EVSANO_Voucher field.
    ''' </summary>
    <[ReadOnly](True), Category("01.General")> _
    Public Property F02_BillName() As String
        Get
            Return EVSANO_Voucher._PBillName
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._PBillName = value
        End Set
    End Property

    <[ReadOnly](True), Category("01.General")> _
   Public Property F03_LineHead() As String
        Get
            ' _LLineHead is also the value F43_Table compares with "BODY", so whatever loads it
            ' decides whether the base table can be changed from the grid.
            Return EVSANO_Voucher._LLineHead
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._LLineHead = value
        End Set
    End Property

    <[ReadOnly](True), Category("01.General")> _
    Public Property F04_LineName() As String
        Get
            Return EVSANO_Voucher._LLineName
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._LLineName = value
        End Set
    End Property

    <[ReadOnly](True), Category("01.General")> _
    Public Property F05_FieldID() As String
        Get
            Return EVSANO_Voucher._FFieldID
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFieldID = value
        End Set
    End Property

    ''' <summary>
    ''' This property has no Category attribute, so the grid lists it under its default category
    ''' rather than under 01.General. It is read-only and converted through ClsFieldType.
    ''' </summary>
    <[ReadOnly](True), TypeConverter(GetType(ClsFieldType))> _
    Public Property F06_FieldType() As String
        Get
            Return EVSANO_Voucher._FFieldType
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFieldType = value
        End Set
    End Property

    ''' <summary>
    ''' F07 is the first property the grid lets the user edit. The typed text goes straight into
    ''' _FFieldName with no check, so an empty or repeated name is stored as entered.
    ''' </summary>
    <Category("01.General")> _
    Public Property F07_FieldName() As String
        Get
            Return EVSANO_Voucher._FFieldName
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFieldName = value
        End Set
    End Property

    ''' <summary>
    ''' The grid shows Boolean properties such as this one as a True/False choice, and the choice is
    ''' written to _FVisible immediately.
    ''' </summary>
    <Category("01.General")> _
    Public Property F09_Visible() As Boolean
        Get
            Return EVSANO_Voucher._FVisible
        End Get
        Set(ByVal value As Boolean)
            EVSANO_Voucher._FVisible = value
        End Set
    End Property
#End Region

#Region "04.BORDER"

    <Category("04.Border")> _
    Public Property F13_Border() As Boolean
        Get
            Return EVSANO_Voucher._FBorder
        End Get
        Set(ByVal value As Boolean)
            EVSANO_Voucher._FBorder = value
        End Set
    End Property
#End Region

#Region "05.BORDER INFO"
    ''' <summary>
    ''' DefaultValue("None") does not set _FBorderStyle. It only tells the grid to show the value in
    ''' bold when it differs from "None" and lets the grid's Reset command assign "None" through the
    ''' setter.
    ''' </summary>
    <DefaultValue("None"), Category("05.Border Info"), TypeConverter(GetType(Cls_CUS_BorderStyle))> _
    Public Property F15_Borderstyle() As String
        Get
            Return EVSANO_Voucher._FBorderStyle
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FBorderStyle = value
        End Set
    End Property
#End Region

#Region "06.SIZE"
    ''' <summary>
    ''' Size is a value type, so the getter hands the grid a copy. When Width or Height is edited in
    ''' the expanded entry, the grid builds a new Size and passes it back through this setter, which
    ''' replaces _FSize as a whole.
    ''' </summary>
    <Category("06.Size")> _
    Public Property F17_Size() As Size
        Get
            Return EVSANO_Voucher._FSize
        End Get
        Set(ByVal value As Size)
            EVSANO_Voucher._FSize = value
        End Set
    End Property
#End Region

#Region "07.ALIGNMENT"
    ''' <summary>
    ''' The horizontal alignment is kept as a string, and the grid converts it through
    ''' ClsHorizantal.
    ''' </summary>
    <Category("07.Alignment"), TypeConverter(GetType(ClsHorizantal))> _
    Public Property F19_Horizantal() As String
        Get
            Return EVSANO_Voucher._FHorizantal
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FHorizantal = value
        End Set
    End Property
#End Region


#Region "09.FORMAT"
    <Category("09.Format"), TypeConverter(GetType(ClsDataType))> _
    Public Property F21_DataType() As String
        Get
            Return EVSANO_Voucher._FDataType
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FDataType = value
        End Set
    End Property
    ''' <summary>
    ''' The decimal place is held as a String, so nothing here checks that it is numeric. For
    ''' example, "2", "-1" and "two" are all stored as typed.
    ''' </summary>
    <Category("09.Format")> _
   Public Property F22_DecimalPlace() As String
        Get
            Return EVSANO_Voucher._FDecimalPlace
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FDecimalPlace = value
        End Set
    End Property
    <Category("09.Format")> _
    Public Property F23_Numbertoword() As Boolean
        Get
            Return EVSANO_Voucher._FNumberToWord
        End Get
        Set(ByVal value As Boolean)
            EVSANO_Voucher._FNumberToWord = value
        End Set
    End Property
    ''' <summary>
    ''' The date format is stored as text through ClsDateFormat. Nothing here ties it to
    ''' F21_DataType, so it is kept whatever data type is chosen.
    ''' </summary>
    <Category("09.Format"), TypeConverter(GetType(ClsDateFormat))> _
    Public Property F24_DateFormat() As String
        Get
            Return EVSANO_Voucher._FDateFormat
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FDateFormat = value
        End Set
    End Property
#End Region

#Region "10.TEXT INFO"
    <Category("10.Text Info"), TypeConverter(GetType(ClsPrefix))> _
    Public Property F25_Prefix() As String
        Get
            Return EVSANO_Voucher._FPrefix
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FPrefix = value
        End Set
    End Property
    <Category("10.Text Info")> _
Public Property F26_Suffix() As String
        Get
            Return EVSANO_Voucher._FSuffix
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FSuffix = value
        End Set
    End Property
    <Category("10.Text Info")> _
Public Property F27_Find_I() As String
        Get
            Return EVSANO_Voucher._FFindI
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFindI = value
        End Set
    End Property
    <Category("10.Text Info")> _
Public Property F28_Replace_I() As String
        Get
            Return EVSANO_Voucher._FReplaceI
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FReplaceI = value
        End Set
    End Property
    <Category("10.Text Info")> _
Public Property F29_Find_II() As String
        Get
            Return EVSANO_Voucher._FFindII
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFindII = value
        End Set
    End Property
    <Category("10.Text Info")> _
Public Property F30_Replace_II() As String
        Get
            Return EVSANO_Voucher._FReplaceII
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FReplaceII = value
        End Set
    End Property
    ''' <summary>
    ''' The characters to remove are stored as one string, exactly as entered.
    ''' </summary>
    <Category("10.Text Info")> _
Public Property F32_RemoveChar() As String
        Get
            Return EVSANO_Voucher._FRemoveChar
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FRemoveChar = value
        End Set
    End Property
#End Region

#Region "12.FORMULA"
    ''' <summary>
    ''' The formula flag, F36 and F37 are separate fields. Entering an expression does not switch
    ''' F35 on, and switching it off does not clear the type or the expression.
    ''' </summary>
    <Category("12.Formula")> _
    Public Property F35_Formula() As Boolean
        Get
            Return EVSANO_Voucher._FFormula
        End Get
        Set(ByVal value As Boolean)
            EVSANO_Voucher._FFormula = value
        End Set
    End Property
    <Category("12.Formula"), TypeConverter(GetType(ClsFormula))> _
    Public Property F36_FormulaType() As String
        Get
            Return EVSANO_Voucher._FFormulaType
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFormulaType = value
        End Set
    End Property
    <Category("12.Formula")> _
    Public Property F37_FormulaExpression() As String
        Get
            Return EVSANO_Voucher._FFormulaExpression
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFormulaExpression = value
        End Set
    End Property
#End Region

#Region "13.SORT"
    <Category("13.Sort"), TypeConverter(GetType(ClsSort))> _
    Public Property F38_Sort() As String
        Get
            Return EVSANO_Voucher._FSort
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FSort = value
        End Set
    End Property
#End Region

#Region "14.SUMMARY"
    ''' <summary>
    ''' The summary function chosen through ClsFunction is stored in _FFunctions. F40_PageTotal is
    ''' an independent flag beside it.
    ''' </summary>
    <Category("14.Summary"), TypeConverter(GetType(ClsFunction))> _
    Public Property F39_Function() As String
        Get
            Return EVSANO_Voucher._FFunctions
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FFunctions = value
        End Set
    End Property
    <Category("14.Summary")> _
    Public Property F40_PageTotal() As Boolean
        Get
            Return EVSANO_Voucher._FPageTotal
        End Get
        Set(ByVal value As Boolean)
            EVSANO_Voucher._FPageTotal = value
        End Set
    End Property
#End Region

#Region "15.CONDITION"
    ''' <summary>
    ''' The condition is free text with no parsing or validation at this point.
    ''' </summary>
    <Category("15.Condition")> _
    Public Property F41_Condition() As String
        Get
            Return EVSANO_Voucher._FCondition
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FCondition = value
        End Set
    End Property
#End Region

#Region "15.CONDITION"
    ''' <summary>
    ''' "15.PrintOnPage" is a category separate from "15.Condition" even though both use the number
    ''' 15. Sorted by name, it follows "15.Condition".
    ''' </summary>
    <Category("15.PrintOnPage"), TypeConverter(GetType(ClsPrintOnPage))> _
    Public Property F42_OnPage() As String
        Get
            Return EVSANO_Voucher._FOnPage
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FOnPage = value
        End Set
    End Property
#End Region

#Region "16.BASE TABLE"
    ''' <summary>
    ''' The Description text appears in the grid's help pane when this property is selected. The
    ''' other table properties with the same text show the same help.
    ''' </summary>
    <Description("Good"), Category("16.Base Table"), TypeConverter(GetType(ClassTable))> _
    Public Property F43_Table() As String
        Get
            ' This getter has a side effect. For a BODY line, every read (and the grid reads on
            ' each refresh) first copies _PBaseTable into _FBaseTable. A field whose stored base
            ' table differs is therefore overwritten as soon as it is displayed.
            If EVSANO_Voucher._LLineHead = "BODY" Then
                EVSANO_Voucher._FBaseTable = EVSANO_Voucher._PBaseTable
            End If
            Return EVSANO_Voucher._FBaseTable
        End Get
        Set(ByVal value As String)
            ' For a BODY line the value chosen is discarded. For example, with _PBaseTable "A",
            ' picking "B" still stores "A". For any other line head the chosen value is stored.
            If EVSANO_Voucher._LLineHead = "BODY" Then
                EVSANO_Voucher._FBaseTable = EVSANO_Voucher._PBaseTable
            Else
                EVSANO_Voucher._FBaseTable = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The field list uses ClsTable, while each table property uses ClassTable.
    ''' </summary>
    <Description("Good"), Category("16.Base Table"), TypeConverter(GetType(ClsTable))> _
    Public Property F44_Field() As String
        Get
            Return EVSANO_Voucher._FBaseField
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FBaseField = value
        End Set
    End Property
#End Region

#Region "17.TABLE I"
    <Description("Good"), Category("17.Table I"), TypeConverter(GetType(ClassTable))> _
    Public Property F45_Table_I() As String
        Get
            Return EVSANO_Voucher._FTable1
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FTable1 = value
        End Set
    End Property

    <Description("Good"), Category("17.Table I"), TypeConverter(GetType(ClsTable1))> _
    Public Property F46_Field_I() As String
        Get
            Return EVSANO_Voucher._FField1
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FField1 = value
        End Set
    End Property

    ''' <summary>
    ''' The show column uses the same ClsTable1 converter as F46_Field_I, so both are converted by
    ''' the same class.
    ''' </summary>
    <Description("Good"), Category("17.Table I"), TypeConverter(GetType(ClsTable1))> _
    Public Property F47_Show_I() As String
        Get
            Return EVSANO_Voucher._FShow1
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FShow1 = value
        End Set
    End Property
#End Region

#Region "18.BASE TABLE II"
    <Description("Good"), Category("18.Table II"), TypeConverter(GetType(ClassTable))> _
    Public Property F48_Table_II() As String
        Get
            Return EVSANO_Voucher._FTable2
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FTable2 = value
        End Set
    End Property

    <Description("Good"), Category("18.Table II"), TypeConverter(GetType(ClsTable2))> _
    Public Property F49_Field_II() As String
        Get
            Return EVSANO_Voucher._FField2
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FField2 = value
        End Set
    End Property

    <Description("Good"), Category("18.Table II"), TypeConverter(GetType(ClsTable2))> _
    Public Property F50_Show_II() As String
        Get
            Return EVSANO_Voucher._FShow2
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FShow2 = value
        End Set
    End Property
#End Region

#Region "19.TABLE III"
    ''' <summary>
    ''' Table III follows the same table, field and show layout, with ClsTable3 used for its field
    ''' and show properties.
    ''' </summary>
    <Description("Good"), Category("19.Table III"), TypeConverter(GetType(ClassTable))> _
    Public Property F51_Table_III() As String
        Get
            Return EVSANO_Voucher._FTable3
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FTable3 = value
        End Set
    End Property

    <Description("Good"), Category("19.Table III"), TypeConverter(GetType(ClsTable3))> _
    Public Property F52_Field_III() As String
        Get
            Return EVSANO_Voucher._FField3
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FField3 = value
        End Set
    End Property

    <Description("Good"), Category("19.Table III"), TypeConverter(GetType(ClsTable3))> _
    Public Property F53__Show_III() As String
        Get
            Return EVSANO_Voucher._FShow3
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FShow3 = value
        End Set
    End Property
#End Region

#Region "20.TABLE IV"
    <Description("Good"), Category("20.Table IV"), TypeConverter(GetType(ClassTable))> _
    Public Property F54_Table_IV() As String
        Get
            Return EVSANO_Voucher._FTable4
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FTable4 = value
        End Set
    End Property

    <Description("Good"), Category("20.Table IV"), TypeConverter(GetType(ClsTable4))> _
    Public Property F55_Field_IV() As String
        Get
            Return EVSANO_Voucher._FField4
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FField4 = value
        End Set
    End Property

    ''' <summary>
    ''' The show column of table IV uses ClsTable4, the same converter as F55_Field_IV, and is
    ''' stored in _FShow4.
    ''' </summary>
    <Description("Good"), Category("20.Table IV"), TypeConverter(GetType(ClsTable4))> _
Public Property F56_Show_IV() As String
        Get
            Return EVSANO_Voucher._FShow4
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._FShow4 = value
        End Set
    End Property
#End Region


End Class
