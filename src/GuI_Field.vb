' Exposes one report field's settings to a property grid and supplies the dropdown lists for them.
' GuI_Field_Propery has no storage of its own. Each property reads and writes a member of
' GUI_Voucher, so a grid edit changes that state at once and any code reading those members sees
' it without a copy step. The Category, ReadOnly, DefaultValue and TypeConverter attributes
' control how the grid groups, locks, highlights and fills each row. The table converters decide
' between EVSANO_Voucher and GUI_Voucher from the edited object's ToString text. The column
' converters read the table name that the matching table property stored, so a table has to be
' chosen before its field list means anything.
Imports System.ComponentModel

''' <summary>
''' Because every getter and setter forwards to GUI_Voucher, two instances of this class edit the
''' same data. The class does not override ToString, so the default full type name is what the
''' converters test for "EVSANO". That selects GUI_Voucher unless the namespace contains that text.
''' </summary>
Public Class GuI_Field_Propery
    Inherits StringConverter

#Region "01.General"


    ''' <summary>
    ''' ReadOnly(True) stops editing in the grid only, and the setter can still be called from code.
    ''' ClsBilltype supplies this row's conversion in the grid.
    ''' </summary>
    <Category("01.General"), [ReadOnly](True), TypeConverter(GetType(ClsBilltype))> _
    Public Property F01_BillFor() As String
        Get
            Return GUI_Voucher._PBillFor
        End Get
        Set(ByVal value As String)
            GUI_Voucher._PBillFor = value
        End Set
    End Property

    <Category("01.General"), [ReadOnly](True)> _
    Public Property F02_BillName() As String
        Get
            Return GUI_Voucher._PBillName
        End Get
        Set(ByVal value As String)
            GUI_Voucher._PBillName = value
        End Set
    End Property

    <Category("01.General"), [ReadOnly](True)> _
    Public Property F03_LineHead() As String
        Get
            Return GUI_Voucher._LLineHead
        End Get
        Set(ByVal value As String)
            GUI_Voucher._LLineHead = value
        End Set
    End Property

    <Category("01.General"), [ReadOnly](True)> _
 Public Property F04_LineName() As String
        Get
            Return GUI_Voucher._LLineName
        End Get
        Set(ByVal value As String)
            GUI_Voucher._LLineName = value
        End Set
    End Property

    ''' <summary>
    ''' The identity rows F01 to F06 are all marked read-only, so a user can see which field is
    ''' selected but cannot retarget it from the grid.
    ''' </summary>
    <Category("01.General"), [ReadOnly](True)> _
    Public Property F05_FieldID() As String
        Get
            Return GUI_Voucher._FFieldID
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFieldID = value
        End Set
    End Property

    ''' <summary>
    ''' This row has no Category attribute, so the grid shows it under its default Misc group rather
    ''' than with the other identity rows in "01.General".
    ''' </summary>
    <[ReadOnly](True), TypeConverter(GetType(ClsFieldType))> _
  Public Property F06_FieldType() As String
        Get
            Return GUI_Voucher._FFieldType
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFieldType = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the rows above it, the field name has no ReadOnly attribute and can be edited in the
    ''' grid.
    ''' </summary>
    <Category("01.General")> _
    Public Property F07_FieldName() As String
        Get
            Return GUI_Voucher._FFieldName
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFieldName = value
        End Set
    End Property

    <Category("01.General")> _
    Public Property F09_Visible() As Boolean
        Get
            Return GUI_Voucher._FVisible
        End Get
        Set(ByVal value As Boolean)
            GUI_Voucher._FVisible = value
        End Set
    End Property

#End Region

#Region "02.Backtype"


    ''' <summary>
    ''' DefaultValue does not set the starting value. The grid shows the row in bold when the stored
    ''' text differs from "Color", and a reset puts "Color" back.
    ''' </summary>
    <TypeConverter(GetType(ClsBackType)), Category("02.Backtype"), DefaultValue("Color")> _
    Public Property F10_Backtype() As String
        Get
            Return GUI_Voucher._FBackType
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FBackType = value
        End Set
    End Property

#End Region

#Region "03.Background"

    <Category("03.Background")> _
    Public Property F11_Backcolor() As Color
        Get
            Return GUI_Voucher._FBackColor
        End Get
        Set(ByVal value As Color)
            GUI_Voucher._FBackColor = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores whatever Image the grid's image editor returns. Clearing the row in the
    ''' grid passes Nothing.
    ''' </summary>
    <Category("03.Background")> _
    Public Property F12_Backimage() As Image
        Get
            Return GUI_Voucher._FBackImage
        End Get
        Set(ByVal value As Image)
            GUI_Voucher._FBackImage = value
        End Set
    End Property


    ''' <summary>
    ''' The Category here is "03.SHAPE" and not "03.Background", so this row and F07_Axis appear in
    ''' a separate group of their own in the grid.
    ''' </summary>
    <TypeConverter(GetType(ClsShape)), Category("03.SHAPE"), DefaultValue(False)> _
    Public Property F07_Shape() As String
        Get
            Return GUI_Voucher._FShape
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FShape = value
        End Set
    End Property

    ''' <summary>
    ''' Padding is a structure, so the getter returns a copy. When one side is edited in the grid,
    ''' the whole new Padding comes back through the setter.
    ''' </summary>
    <Category("03.SHAPE")> _
    Public Property F07_Axis() As Padding
        Get
            Return GUI_Voucher._fShapeAxis
        End Get
        Set(ByVal value As Padding)
            GUI_Voucher._fShapeAxis = value
        End Set
    End Property

#End Region

#Region "04.Border"

    <Category("04.Border")> _
   Public Property F13_Border() As Boolean
        Get
            Return GUI_Voucher._FBorder
        End Get
        Set(ByVal value As Boolean)
            GUI_Voucher._FBorder = value
        End Set
    End Property

#End Region

#Region "05.Border Info"


    ''' <summary>
    ''' The string "White" is converted to a Color and compared with the stored color to decide
    ''' whether the row is shown in bold and whether a reset is offered.
    ''' </summary>
    <Category("05.Border Info"), DefaultValue(GetType(Color), "White")> _
  Public Property F14_Bordercolor() As Color
        Get
            Return GUI_Voucher._FBorderColor
        End Get
        Set(ByVal value As Color)
            GUI_Voucher._FBorderColor = value
        End Set
    End Property


    ''' <summary>
    ''' "0.Solid" is compared with the stored text exactly, prefix included, so only a value with
    ''' the same prefix and wording counts as the default.
    ''' </summary>
    <TypeConverter(GetType(ClsBorderStyle)), Category("05.Border Info"), DefaultValue("0.Solid")> _
    Public Property F15_Borderstyle() As String
        Get
            Return GUI_Voucher._FBorderStyle
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FBorderStyle = value
        End Set
    End Property


    <Category("05.Border Info"), DefaultValue(5)> _
   Public Property F16_Borderwidth() As Integer
        Get
            Return GUI_Voucher._FBorderWidth
        End Get
        Set(ByVal value As Integer)
            GUI_Voucher._FBorderWidth = value
        End Set
    End Property

#End Region


#Region "06.Size"

    ''' <summary>
    ''' Only this setter checks its input before storing it. Every other property in the class
    ''' stores the value it receives unchanged.
    ''' </summary>
    <Category("06.Size")> _
   Public Property F17_Size() As Size
        Get
            Return GUI_Voucher._FSize
        End Get
        Set(ByVal value As Size)
            ' A new size is accepted only if widening the field by the change in width still fits
            ' the line. For example, with _LSize.Width 500, _LTFWidth 450 and a current width of
            ' 100, a new width of 140 gives 450 + 40 = 490 and is kept. A new width of 160 gives
            ' 510 and is dropped without any error. A narrower size gives a negative change and
            ' passes whenever the current total fits. Height is never checked on its own and is
            ' kept or dropped together with the width.
            If GUI_Voucher._LSize.Width >= GUI_Voucher._LTFWidth + (value.Width - GUI_Voucher._FSize.Width) Then
                ' _LTFWidth is not updated here, so the next check uses whatever value it holds at
                ' that point.
                GUI_Voucher._FSize = value
            End If

        End Set
    End Property

#End Region

#Region "07.Alignment"


    ''' <summary>
    ''' The stored value is the whole chosen string. The numeric prefixes and names in ClsDirection
    ''' match members of System.Drawing.StringFormatFlags, except for "None", which has no prefix.
    ''' </summary>
    <TypeConverter(GetType(ClsDirection)), Category("07.Alignment")> _
Public Property F18_Direction() As String
        Get
            Return GUI_Voucher._FDirection
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FDirection = value
        End Set
    End Property

    ''' <summary>
    ''' The stored value is the full list text with its prefix, for example "1.Center".
    ''' ClsHorizantal offers three such entries.
    ''' </summary>
    <Category("07.Alignment"), TypeConverter(GetType(ClsHorizantal))> _
    Public Property F19_Horizantal() As String
        Get
            Return GUI_Voucher._FHorizantal
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FHorizantal = value
        End Set
    End Property


    <TypeConverter(GetType(ClsVertical)), Category("07.Alignment")> _
    Public Property F20_Vertical() As String
        Get
            Return GUI_Voucher._FVertical
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FVertical = value
        End Set
    End Property

#End Region

#Region "09.Format"


    <Category("09.Format"), TypeConverter(GetType(ClsDataType))> _
    Public Property F21_DataType() As String
        Get
            Return GUI_Voucher._FDataType
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FDataType = value
        End Set
    End Property


    ''' <summary>
    ''' Decimal places are kept as a String, so the grid accepts any text here, including text that
    ''' is not a number.
    ''' </summary>
    <Category("09.Format")> _
    Public Property F22_DecimalPlace() As String
        Get
            Return GUI_Voucher._FDecimalPlace
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FDecimalPlace = value
        End Set
    End Property

    <Category("09.Format")> _
    Public Property F23_Numbertoword() As Boolean
        Get
            Return GUI_Voucher._FNumberToWord
        End Get
        Set(ByVal value As Boolean)
            GUI_Voucher._FNumberToWord = value
        End Set
    End Property


    ''' <summary>
    ''' ClsDateFormat supplies the choices. The chosen text is stored as given.
    ''' </summary>
    <Category("09.Format"), TypeConverter(GetType(ClsDateFormat))> _
    Public Property F24_DateFormat() As String
        Get
            Return GUI_Voucher._FDateFormat
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FDateFormat = value
        End Set
    End Property

#End Region

#Region "10.Text Info"


    ''' <summary>
    ''' ClsPrefix supplies the grid's choices. F26 to F32 below take free text or a Boolean and have
    ''' no converter.
    ''' </summary>
    <TypeConverter(GetType(ClsPrefix)), Category("10.Text Info")> _
    Public Property F25_Prefix() As String
        Get
            Return GUI_Voucher._FPrefix
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FPrefix = value
        End Set
    End Property

    <Category("10.Text Info")> _
Public Property F26_Suffix() As String
        Get
            Return GUI_Voucher._FSuffix
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FSuffix = value
        End Set
    End Property

    ''' <summary>
    ''' F27 to F30 are two independent find and replace pairs, each kept as separate plain text.
    ''' Nothing here checks that a find text has a matching replace text.
    ''' </summary>
    <Category("10.Text Info")> _
Public Property F27_Find_I() As String
        Get
            Return GUI_Voucher._FFindI
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFindI = value
        End Set
    End Property

    <Category("10.Text Info")> _
Public Property F28_Replace_I() As String
        Get
            Return GUI_Voucher._FReplaceI
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FReplaceI = value
        End Set
    End Property

    <Category("10.Text Info")> _
Public Property F29_Find_II() As String
        Get
            Return GUI_Voucher._FFindII
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFindII = value
        End Set
    End Property

    <Category("10.Text Info")> _
Public Property F30_Replace_II() As String
        Get
            Return GUI_Voucher._FReplaceII
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FReplaceII = value
        End Set
    End Property

    <Category("10.Text Info")> _
Public Property F31_WordWrap() As Boolean
        Get
            Return GUI_Voucher._FWordWrap
        End Get
        Set(ByVal value As Boolean)
            GUI_Voucher._FWordWrap = value
        End Set
    End Property

    <Category("10.Text Info")> _
Public Property F32_RemoveChar() As String
        Get
            Return GUI_Voucher._FRemoveChar
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FRemoveChar = value
        End Set
    End Property

#End Region

#Region "11.Font"

    <Category("11.Font")> _
    Public Property F33_FontColor() As Color
        Get
            Return GUI_Voucher._FFontColor
        End Get
        Set(ByVal value As Color)
            GUI_Voucher._FFontColor = value
        End Set
    End Property

    <Category("11.Font")> _
    Public Property F34_FontName() As Font
        Get
            Return GUI_Voucher._FFontName
        End Get
        Set(ByVal value As Font)
            GUI_Voucher._FFontName = value
        End Set
    End Property

#End Region

#Region "12.Formula"

    ''' <summary>
    ''' The flag and the F36 and F37 rows are stored separately. Setting one does not clear or check
    ''' the others.
    ''' </summary>
    <Category("12.Formula")> _
    Public Property F35_Formula() As Boolean
        Get
            Return GUI_Voucher._FFormula
        End Get
        Set(ByVal value As Boolean)
            GUI_Voucher._FFormula = value
        End Set
    End Property


    <TypeConverter(GetType(ClsFormula)), Category("12.Formula")> _
     Public Property F36_FormulaType() As String
        Get
            Return GUI_Voucher._FFormulaType
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFormulaType = value
        End Set
    End Property


    <Category("12.Formula")> _
      Public Property F37_FormulaExpression() As String
        Get
            Return GUI_Voucher._FFormulaExpression
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFormulaExpression = value
        End Set
    End Property

#End Region

#Region "13.Sort"


    <TypeConverter(GetType(ClsSort)), Category("13.Sort")> _
    Public Property F38_Sort() As String
        Get
            Return GUI_Voucher._FSort
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FSort = value
        End Set
    End Property

#End Region


#Region "14.Summary"

    ''' <summary>
    ''' ClsFunction supplies the summary choices. F40 is a separate Boolean under the same category.
    ''' </summary>
    <TypeConverter(GetType(ClsFunction)), Category("14.Summary")> _
    Public Property F39_Function() As String
        Get
            Return GUI_Voucher._FFunctions
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FFunctions = value
        End Set
    End Property

    <Category("14.Summary")> _
Public Property F40_PageTotal() As Boolean
        Get
            Return GUI_Voucher._FPageTotal
        End Get
        Set(ByVal value As Boolean)
            GUI_Voucher._FPageTotal = value
        End Set
    End Property

#End Region


#Region "15.Condition"

    <Category("15.Condition")> _
 Public Property F41_Condition() As String
        Get
            Return GUI_Voucher._FCondition
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FCondition = value
        End Set
    End Property

    ''' <summary>
    ''' The Category "15.PrintOnPage" differs from the "15.Condition" text used by F41, so the grid
    ''' shows this row in its own group.
    ''' </summary>
    <TypeConverter(GetType(ClsPrintOnPage)), Category("15.PrintOnPage")> _
   Public Property F42_OnPage() As String
        Get
            Return GUI_Voucher._FOnPage
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FOnPage = value
        End Set


    End Property

#End Region


#Region "16.Table"

    ''' <summary>
    ''' The table names offered here come from the voucher's _PTableArrayList. ClassTable reads the
    ''' EVSANO or GUI list depending on the instance text.
    ''' </summary>
    <Category("16.Base Table"), Description("Good"), TypeConverter(GetType(ClassTable))> _
    Public Property F43_Table() As String
        Get
            ' Reading the property has a side effect. For a line head equal to exactly "BODY" (a
            ' case-sensitive test), each read copies _PBaseTable into _FBaseTable, so merely
            ' showing the grid overwrites any earlier field table with the voucher's base table.
            If GUI_Voucher._LLineHead = "BODY" Then
                GUI_Voucher._FBaseTable = GUI_Voucher._PBaseTable
                Return GUI_Voucher._FBaseTable
            Else
                Return GUI_Voucher._FBaseTable
            End If
        End Get
        Set(ByVal value As String)
            ' On a BODY line the value typed or picked is ignored and the voucher's base table is
            ' stored again. Only other line heads keep the user's choice.
            If GUI_Voucher._LLineHead = "BODY" Then
                GUI_Voucher._FBaseTable = GUI_Voucher._PBaseTable
            Else
                GUI_Voucher._FBaseTable = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column list comes from ClsTable, which reads _FBaseTable. After F43 changes, this
    ''' dropdown lists the new table's columns the next time it opens.
    ''' </summary>
    <Category("16.Base Table"), Description("Good"), TypeConverter(GetType(ClsTable))> _
    Public Property F44_Field() As String
        Get
            Return GUI_Voucher._FBaseField
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FBaseField = value
        End Set
    End Property

#End Region

#Region "17.Table I"


    <Category("17.Table I"), Description("Good"), TypeConverter(GetType(ClassTable))> _
    Public Property F45_Table_I() As String
        Get
            Return GUI_Voucher._FTable1
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FTable1 = value
        End Set
    End Property

    ''' <summary>
    ''' Field_I and Show_I share ClsTable1, so both choose from the columns of _FTable1. Changing
    ''' F45 alters both lists, but any values already stored here are kept.
    ''' </summary>
    <Category("17.Table I"), Description("Good"), TypeConverter(GetType(ClsTable1))> _
 Public Property F46_Field_I() As String
        Get
            Return GUI_Voucher._FField1
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FField1 = value
        End Set
    End Property

    <Category("17.Table I"), Description("Good"), TypeConverter(GetType(ClsTable1))> _
  Public Property F47_Show_I() As String
        Get
            Return GUI_Voucher._FShow1
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FShow1 = value
        End Set
    End Property

#End Region


#Region "18.Table II"


    <Category("18.Table II"), Description("Good"), TypeConverter(GetType(ClassTable))> _
    Public Property F48_Table_II() As String
        Get
            Return GUI_Voucher._FTable2
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FTable2 = value
        End Set
    End Property

    <Category("18.Table II"), Description("Good"), TypeConverter(GetType(ClsTable2))> _
    Public Property F49_Field_II() As String
        Get
            Return GUI_Voucher._FField2
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FField2 = value
        End Set
    End Property


    <Category("18.Table II"), Description("Good"), TypeConverter(GetType(ClsTable2))> _
   Public Property F50_Show_II() As String
        Get
            Return GUI_Voucher._FShow2
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FShow2 = value
        End Set
    End Property

#End Region

#Region "19.Table III"


    <Category("19.Table III"), Description("Good"), TypeConverter(GetType(ClassTable))> _
    Public Property F51_Table_III() As String
        Get
            Return GUI_Voucher._FTable3
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FTable3 = value
        End Set
    End Property

    <Category("19.Table III"), Description("Good"), TypeConverter(GetType(ClsTable3))> _
               Public Property F52_Field_III() As String
        Get
            Return GUI_Voucher._FField3
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FField3 = value
        End Set
    End Property


    <Category("19.Table III"), Description("Good"), TypeConverter(GetType(ClsTable3))> _
    Public Property F53__Show_III() As String
        Get
            Return GUI_Voucher._FShow3
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FShow3 = value
        End Set
    End Property

#End Region

#Region "20.Table IV"

    <Description("Good"), TypeConverter(GetType(ClassTable)), Category("20.Table IV")> _
              Public Property F54_Table_IV() As String
        Get
            Return GUI_Voucher._FTable4
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FTable4 = value
        End Set
    End Property

    <Category("20.Table IV"), Description("Good"), TypeConverter(GetType(ClsTable4))> _
           Public Property F55_Field_IV() As String
        Get
            Return GUI_Voucher._FField4
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FField4 = value
        End Set
    End Property


    <Category("20.Table IV"), Description("Good"), TypeConverter(GetType(ClsTable4))> _
   Public Property F56_Show_IV() As String
        Get
            Return GUI_Voucher._FShow4
        End Get
        Set(ByVal value As String)
            GUI_Voucher._FShow4 = value
        End Set
    End Property

#End Region


End Class

#Region "16.TableConvertor"
''' <summary>
''' Backs every table-name row (F43, F45, F48, F51, F54) with the voucher's table list. Because it
''' does not override GetStandardValuesExclusive, the base TypeConverter returns False, so the grid
''' also accepts a typed name that is not in the list.
''' </summary>
Public Class ClassTable
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        ' The instance's ToString text picks which voucher's shared data feeds the list. Any text
        ' containing "EVSANO" reads EVSANO_Voucher, and everything else reads GUI_Voucher. Renaming the
        ' class or namespace, or overriding ToString, can switch the source. Context and its
        ' Instance must not be Nothing, because both are dereferenced here.
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") Then
            Return New TypeConverter.StandardValuesCollection(EVSANO_Voucher._PTableArrayList)
        Else
            Return New TypeConverter.StandardValuesCollection(GUI_Voucher._PTableArrayList)
        End If

    End Function

    ''' <summary>
    ''' Returning True makes the grid show a dropdown for this row instead of a plain text box.
    ''' </summary>
    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

End Class

''' <summary>
''' Lists the columns of the field's base table for F44. It picks the voucher the same way
''' ClassTable does.
''' </summary>
Public Class ClsTable
    Inherits StringConverter
    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim Lst As New ArrayList
        Dim BaseTable As String = ""
        ' When several objects are selected in the grid, Context.Instance is an object array whose
        ' ToString text is "System.Object[]", so the GUI_Voucher branch is taken.
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") Then
            BaseTable = EVSANO_Voucher._FBaseTable
        Else
            BaseTable = GUI_Voucher._FBaseTable
        End If

        ' The table name is passed as stored, so an empty or stale _FBaseTable goes straight to
        ' A_List_Column. The list it returns replaces the one created above.
        Lst = General_Class.A_List_Column(BaseTable)
        Return New TypeConverter.StandardValuesCollection(Lst)
    End Function

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

End Class
''' <summary>
''' Same pattern as ClsTable, but reads _FTable1 so F46 and F47 list the columns of the first extra
''' table.
''' </summary>
Public Class ClsTable1
    Inherits StringConverter
    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim Lst As New ArrayList
        Dim NewTable As String = ""
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") Then
            NewTable = EVSANO_Voucher._FTable1
        Else
            NewTable = GUI_Voucher._FTable1
        End If

        Lst = General_Class.A_List_Column(NewTable)
        Return New TypeConverter.StandardValuesCollection(Lst)
    End Function

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function


End Class
''' <summary>
''' Same pattern, reading _FTable2 for F49 and F50.
''' </summary>
Public Class ClsTable2
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim Lst As New ArrayList
        Dim NewTable As String = ""
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") Then
            NewTable = EVSANO_Voucher._FTable2
        Else
            NewTable = GUI_Voucher._FTable2
        End If

        Lst = General_Class.A_List_Column(NewTable)
        Return New TypeConverter.StandardValuesCollection(Lst)

    End Function

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

End Class
''' <summary>
''' Same pattern, reading _FTable3 for F52 and F53.
''' </summary>
Public Class ClsTable3
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim Lst As New ArrayList
        Dim NewTable As String = ""
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") Then
            NewTable = EVSANO_Voucher._FTable3
        Else
            NewTable = GUI_Voucher._FTable3
        End If

        Lst = General_Class.A_List_Column(NewTable)
        Return New TypeConverter.StandardValuesCollection(Lst)
    End Function

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function


End Class
''' <summary>
''' Same pattern, reading _FTable4 for F55 and F56.
''' </summary>
Public Class ClsTable4
    Inherits StringConverter
    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim Lst As New ArrayList
        Dim NewTable As String = ""
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") Then
            NewTable = EVSANO_Voucher._FTable4
        Else
            NewTable = GUI_Voucher._FTable4
        End If

        Lst = General_Class.A_List_Column(NewTable)
        Return New TypeConverter.StandardValuesCollection(Lst)
    End Function

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function


End Class
#End Region

#Region "07.Direction"

''' <summary>
''' A fixed list for F18 that is built again on every call. The user picks one entry at a time, so
''' the stored value is a single string and never a combination of flags.
''' </summary>
Public Class ClsDirection
    Inherits StringConverter
    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim Lst As New ArrayList
        ' "None" is the only entry without a numeric prefix, so it is the one case where splitting
        ' on the first dot finds nothing.
        Lst.Add("None")
        Lst.Add("1.DirectionRightToLeft")
        Lst.Add("2.DirectionVertical")
        Lst.Add("4.FitBlackBox")
        Lst.Add("32.DisplayFormatControl")
        Lst.Add("1024.NoFontFallback")
        Lst.Add("2048.MeasureTrailingSpaces")
        Lst.Add("4096.NoWrap")
        Lst.Add("8192.LineLimit")
        Lst.Add("16384.NoClip")
        Return New TypeConverter.StandardValuesCollection(Lst)
    End Function

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function


End Class

''' <summary>
''' A fixed three-entry list for F19, numbered 0 to 2. GetStandardValuesSupported returns True, so
''' the grid shows these entries as a dropdown.
''' </summary>
Public Class ClsHorizantal
    Inherits StringConverter
    Public Overloads Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim Lst As New ArrayList
        Lst.Add("0.Left")
        Lst.Add("1.Center")
        Lst.Add("2.Right")
        Return New TypeConverter.StandardValuesCollection(Lst)
    End Function

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function


End Class

#End Region
