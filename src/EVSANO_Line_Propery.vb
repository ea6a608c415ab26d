' Exposes the selected print line's settings to a property grid by passing each property's getter
' and setter straight through to a field reached via EVSANO_Voucher, so every instance of this
' wrapper shows and changes the same values. The numeric prefixes on category and property names
' fix the order in which the grid lists them. The bill and line identity properties are read-only
' in the grid, while the visibility, border, size, merge, page and width settings can be edited.
' Only the size setter checks its input. It tests the width against the paper size and margins
' that the page wrapper writes, so those need to be set first for the check to mean anything.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
''' <summary>
''' Wraps the selected print line for a property grid. Like the page wrapper, it keeps no state and
''' edits EVSANO_Voucher's fields directly, so bill fields changed here also change on the page side.
''' </summary>
Public Class EVSANO_Line_Propery
    Inherits StringConverter

#Region "General"
    ''' <summary>
    ''' ReadOnly only blocks editing in the grid, so code can still call this setter and change the
    ''' bill type that the page wrapper also edits.
    ''' </summary>
    <Category("01.General"), TypeConverter(GetType(ClsBilltype)), [ReadOnly](True)> _
    Public Property L01_BillFor() As String
        Get
            Return EVSANO_Voucher._PBillFor
        End Get
        Set(value As String)
            EVSANO_Voucher._PBillFor = value
        End Set
    End Property
    <Category("01.General"), [ReadOnly](True)> _
    Public Property L02_BillName() As String
        Get
            Return EVSANO_Voucher._PBillName
        End Get
        Set(value As String)
            EVSANO_Voucher._PBillName = value
        End Set
    End Property

    <Category("01.General"), [ReadOnly](True)> _
    Public Property L03_BillID() As String
        Get
            Return EVSANO_Voucher._PBillID
        End Get
        Set(value As String)
            EVSANO_Voucher._PBillID = value
        End Set
    End Property

    <Category("01.General"), [ReadOnly](True)> _
    Public Property L04_LineID() As String
        Get
            Return EVSANO_Voucher._LLineID
        End Get
        Set(value As String)
            EVSANO_Voucher._LLineID = value
        End Set
    End Property
    <Category("01.General"), [ReadOnly](True)> _
    Public Property L05_LineHead() As String
        Get
            Return EVSANO_Voucher._LLineHead
        End Get
        Set(value As String)
            EVSANO_Voucher._LLineHead = value
        End Set
    End Property
    <Category("01.General"), [ReadOnly](True)> _
    Public Property L06_LineName() As String
        Get
            Return EVSANO_Voucher._LLineName
        End Get
        Set(value As String)
            EVSANO_Voucher._LLineName = value
        End Set
    End Property

#End Region
#Region "Appearance"
    ''' <summary>
    ''' The grid shows this value in normal weight while it is True and in bold when False, and the
    ''' grid's Reset puts it back to True.
    ''' </summary>
    <Category("02.Appearance"), DefaultValue(True)> _
    Public Property L07_Visible() As Boolean
        Get
            Return EVSANO_Voucher._LVisible
        End Get
        Set(value As Boolean)
            EVSANO_Voucher._LVisible = value
        End Set
    End Property
#End Region
#Region "Border"
    ''' <summary>
    ''' The grid shows False in normal weight and treats True as changed from the default.
    ''' </summary>
    <Category("05.Border"), DefaultValue(False)> _
    Public Property L11_Border() As Boolean
        Get
            Return EVSANO_Voucher._LBorder
        End Get
        Set(value As Boolean)
            EVSANO_Voucher._LBorder = value
        End Set
    End Property
    <Category("05.Border"), DefaultValue(5), TypeConverter(GetType(Cls_CUS_BorderStyle))> _
    Public Property L13_Borderstyle() As String
        Get
            Return EVSANO_Voucher._LBorderStyle
        End Get
        Set(value As String)
            EVSANO_Voucher._LBorderStyle = value
        End Set
    End Property
#End Region

#Region "TELVIRIX_Common"
    <Category("06.Size"), DefaultValue(5)> _
    Public Property L15_Size() As Size
        Get
            Return EVSANO_Voucher._LSize
        End Get
        Set(value As Size)
            ' Line width can only be less than or equal to the paper width less the margins
            If (EVSANO_Voucher._PPaperSize.Width - (EVSANO_Voucher._PMargin.Left + EVSANO_Voucher._PMargin.Right)) >= value.Width Then
                ' Example: a paper width of 850 with left and right margins of 50 leaves 750, so a
                ' width of 750 is stored, but 751 is dropped with no error and the old size stays.
                ' Height is never checked, and later changes to the paper or margins do not
                ' re-check a size already stored.
                EVSANO_Voucher._LSize = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property shares the L15_ prefix with the size property but sits in its own category, so
    ''' both are listed, and its dropdown comes from ClsMergeLine below.
    ''' </summary>
    <Category("06.MERGE LINE"), DefaultValue(5), TypeConverter(GetType(ClsMergeLine))> _
    Public Property L15_MergeLine() As String
        Get
            Return EVSANO_Voucher._LMergeLine
        End Get
        Set(value As String)
            EVSANO_Voucher._LMergeLine = value
        End Set
    End Property
    <Category("07.PrintOnPage"), TypeConverter(GetType(ClsPrintOnPage))> _
    Public Property L16_OnPage() As String
        Get
            Return EVSANO_Voucher._LOnPage
        End Get
        Set(value As String)
            EVSANO_Voucher._LOnPage = value
        End Set
    End Property
    ''' <summary>
    ''' The value is kept as text with no parsing and no check against L15_Size or the paper width.
    ''' </summary>
    <Category("08.Total Field Width")> _
    Public Property L16_LineWidth() As String
        Get
            Return EVSANO_Voucher._LTFWidth
        End Get
        Set(value As String)
            EVSANO_Voucher._LTFWidth = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Supplies the four merge choices as the dropdown list for L15_MergeLine.
    ''' GetStandardValuesExclusive is not overridden, so StringConverter's default of False lets the
    ''' user type a value outside the list as well.
    ''' </summary>
    Public Class ClsMergeLine
        Inherits StringConverter

        ''' <summary>
        ''' A new list is built on each call, and the dropdown shows the entries in the order they
        ''' are added here.
        ''' </summary>
        Public Overrides Function GetStandardValues(Context As System.ComponentModel.ITypeDescriptorContext) As StandardValuesCollection
            Dim objValueCollections As New ArrayList
            objValueCollections.Add("None")
            objValueCollections.Add("Left")
            objValueCollections.Add("Center")
            objValueCollections.Add("Right")
            Return New StandardValuesCollection(objValueCollections)
        End Function
        ''' <summary>
        ''' Returning True is what makes the grid show a dropdown instead of a plain text box.
        ''' </summary>
        Public Overrides Function GetStandardValuesSupported(Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return True
        End Function
    End Class
End Class
