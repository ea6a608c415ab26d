' Turns a stored bill layout into a printed or previewed voucher, and supplies the helpers the
' layout drawing uses. PRINT reads the bill's page settings, checks its optional SQL condition,
' counts the body rows and splits them into First, Middle and Last pages in P_Pages_List before
' calling PRINTDOCUMENT. The header and body query builders chain up to four left joins from field
' settings and leave #Rep1#/#Rep2# markers around the selected column. Get_HeaderTable fills those
' markers per value type and then applies find/replace and prefix/suffix. The brush, font, pen and
' StringFormat helpers decode stored numeric or comma-separated settings into GDI+ objects.
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Printer stored in the page settings, used by PRINT only when the caller passes "DEFAULT".
    ''' </summary>
    Public _PPrinterName As String
    Public _PBaseTable As String
    ''' <summary>
    ''' Column of the base table that the query builders compare against the voucher number; read
    ''' from Evsano_Page_settings in PRINT.
    ''' </summary>
    Public _PBaseField As String
    Public _PPaperSize As Size
    ''' <summary>
    ''' For roll paper, the summed height of all BODY lines of the bill.
    ''' </summary>
    Dim P_BodyHeight As Single
    Dim P_BodyCount As Single
    ''' <summary>
    ''' Page count; stays 0 for roll paper, so the page list then marks pages 0 and 1 as "First".
    ''' </summary>
    Dim P_Pages As Single
    Private Sub PREVIEW_Click(sender As Object, e As EventArgs) Handles PRINTING.Click, Preview.Click, PreviewOnTab.Click
        ' The clicked control's Name becomes PRINTTYPE, so PRINTING, Preview and PreviewOnTab each
        ' reach PRINTDOCUMENT with their own mode.
        PRINT(TVNo.Text, CInt(_PBillID), sender.Name, "DEFAULT")
    End Sub
    ''' <summary>
    ''' Loads the bill's page settings, checks its print condition, splits the body rows into
    ''' First/Middle/Last pages and hands off to PRINTDOCUMENT. PRINTTYPE is passed on unchanged.
    ''' DefaultPrinter "DEFAULT" means the printer stored in the page settings is used; any other
    ''' name (or key Printer1 to Printer5) is printed to in its place.
    ''' </summary>
    Sub PRINT(VNo As String, BillID As Integer, Optional PRINTTYPE As String = "PRINT", Optional DefaultPrinter As String = "DEFAULT")
        Multipage = "None"
        _PBillID = BillID
        Dim Condition As String = General_Class.SingleString("Select Condition from Evsano_Page_settings Where ID='" & _PBillID & "'")
        _PBaseField = General_Class.SingleString("Select BaseField from Evsano_Page_settings Where ID='" & _PBillID & "'")
        _PBaseTable = General_Class.SingleString("Select BaseTable from Evsano_Page_settings Where ID='" & _PBillID & "'")
        ' An empty condition always prints; otherwise the query must return a non-zero integer, or
        ' printing stops silently before any state is reset.
        If Condition <> "" Then
            ' Each আ in the stored condition becomes a single quote before the #field#,
            ' #companyid# and #userid# placeholders are filled.
            Condition = Condition.Replace("আ", "'")
            Condition = Condition.Replace("#field#", SqlText(VNo))
            Condition = Condition.Replace("#companyid#", Val(MAINFORM.CompanyName.Tag))
            Condition = Condition.Replace("#userid#", Val(MAINFORM.Username.Tag))
            If General_Class.SingleInteger(Condition, False) = 0 Then Exit Sub
        End If
        _PageList.Clear()
        If _PBillID = 0 Then Exit Sub
        TVNo.Text = VNo
        BodyTable = Get_BodyTable()
        Dim Pbtm As New PaperSize
        Pbtm.RawKind = 0
        Dim PrinterName As String = ""
        Dim Body_DT As New DataTable
        LoadPage(_PBillID)
        If DefaultPrinter = "DEFAULT" Then PrinterName = _PPrinterName Else PrinterName = DefaultPrinter
        ' Row and page counters restart for every print run.
        P_Rows = 0
        P_CPages = 1
        TSPage.Items.Clear()
        ' Printable width is the paper width less the left and right margins.
        PNWidth = General_Class.SingleInteger("Select Width-(MLeft+MRight) from EVSANO_Page_settings Where ID='" & _PBillID & "'", False)
        P_Pages = 0
        If _PPaperType = "Roll" Then
            P_BodyHeight = General_Class.SingleInteger("Select SUM(Height) from EVSANO_Line_settings Where Bill_ID='" & _PBillID & "' And LineHead ='BODY'", False)
            If BodyTable Is Nothing Then
                P_BodyCount = 0
            Else
                P_BodyCount = BodyTable.Rows.Count
            End If
        ElseIf _PPaperType = "Standard" Then
            Dim P_Body_Height As Integer = 0
            P_BodyCount = 0
            If BodyTable Is Nothing Then
            Else
                P_BodyCount = BodyTable.Rows.Count
                ' Pages are rounded up, so 25 rows at 10 rows per page give Ceiling(2.5) = 3
                ' pages.
                P_Pages = Math.Ceiling((P_BodyCount) / _PPaperRows)
            End If
        End If
        P_Pages_List.Clear()
        ' This test is true only for exactly one page; that page is keyed under both 1 and 0 as
        ' "FirstLast".
        If P_Pages = 1 And P_Pages = 1 Or P_Pages = 1 And P_Pages = 0 Then
            P_Pages_List.Add(1, "FirstLast")
            P_Pages_List.Add(0, "FirstLast")
        ElseIf P_Pages = 1 Or P_Pages = 0 Then
            P_Pages_List.Add(1, "First")
            P_Pages_List.Add(0, "First")
        ElseIf P_Pages = 2 Then
            P_Pages_List.Add(1, "First")
            P_Pages_List.Add(2, "Last")
        ElseIf P_Pages >= 2 Then
            P_Pages_List.Add(1, "First")
            Dim I As Integer
            For I = 2 To P_Pages - 1
                P_Pages_List.Add(CInt(Val(I)), "Middle")
            Next
            P_Pages_List.Add(CInt(Val(P_Pages)), "Last")
        End If
        Pbtm.Width = _PPaperSize.Width
        Pbtm.Height = _PPaperSize.Height
        Dim ReprintSelectedPage As Integer = 0
        PRINTDOCUMENT(PRINTTYPE, PrinterName)
    End Sub
    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal; for example, O'Neil
    ''' becomes O''Neil, and Nothing becomes "".
    ''' </summary>
    Private Function SqlText(Value As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace("'", "''")
    End Function
    Public Function REMOVESPACE(STR As String) As String
        REMOVESPACE = STR.Replace(" ", "")
    End Function
    ''' <summary>
    ''' PColor holds a packed ARGB integer as text; for example, "-16777216" gives opaque black.
    ''' </summary>
    Function Draw_BrushInfo(PColor As String) As Brush
        Return New SolidBrush(Color.FromArgb(PColor))
    End Function

    ''' <summary>
    ''' Expects "Name,Size,Style"; for example, "Arial,10,1" gives Arial 10pt Bold. Fewer than three
    ''' parts or a size that Val reads as 0 throws, and the Times New Roman 12 font is returned
    ''' instead.
    ''' </summary>
    Function Draw_FontInfo(FontName As String) As Font
        Dim Pfont As Font = New Font("Times New Roman", 12, FontStyle.Regular)
        Try
            Dim SPLS() As String = FontName.ToString.Split(",")
            Dim pStyle As FontStyle = Val(SPLS(2))
            Dim pSize As Single = Val(SPLS(1))
            Dim PName As String = SPLS(0)
            Pfont = New Font(PName, pSize, pStyle)
            Return Pfont
        Catch ex As Exception
            Return Pfont
        End Try
    End Function
    ''' <summary>
    ''' PStyle is the numeric DashStyle (0 Solid, 1 Dash, and so on) and PWidth the pen width, both
    ''' read with Val.
    ''' </summary>
    Function Draw_PenInfo(PColor As String, PWidth As String, PStyle As String) As Pen
        Dim P As Pen
        P = New Pen(Color.FromArgb(PColor))
        P.DashStyle = Val(PStyle)
        P.Width = Val(PWidth)
        Return P
    End Function

    ''' <summary>
    ''' Each join hop matches the previous table's Show column to the next table's Field column, and
    ''' the deepest table's Show column is selected. For example, with only Table1 set, it builds
    ''' Select #Rep1#T1.Name#Rep2# From Sales FT Left Join Party T1 On FT.PartyID=T1.ID Where
    ''' FT.&lt;_PBaseField&gt;='&lt;voucher&gt;'. No matching settings row returns "".
    ''' </summary>
    Function HeaderQuery(ID As Integer) As String
        HeaderQuery = ""
        Dim TypeTable As New DataTable
        TypeTable = General_Class.Get_Datatable("Select BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4  From EVSANO_Field_Settings Where BaseTable<>'' And BaseField<>'' And ID=" & ID)
        Dim B_T As String = ""
        Dim B_F As String = ""
        Dim T1 As String = ""
        Dim F1 As String = ""
        Dim S1 As String = ""
        Dim T2 As String = ""
        Dim F2 As String = ""
        Dim S2 As String = ""
        Dim T3 As String = ""
        Dim F3 As String = ""
        Dim S3 As String = ""
        Dim T4 As String = ""
        Dim F4 As String = ""
        Dim S4 As String = ""
        ' When several settings rows match, each pass overwrites the result, so the last row
        ' decides.
        For i As Integer = 0 To TypeTable.Rows.Count - 1
            B_T = TypeTable.Rows(i)("BaseTable")
            B_F = TypeTable.Rows(i)("BaseField")
            T1 = TypeTable.Rows(i)("Table1")
            F1 = TypeTable.Rows(i)("Field1")
            S1 = TypeTable.Rows(i)("Show1")
            T2 = TypeTable.Rows(i)("Table2")
            F2 = TypeTable.Rows(i)("Field2")
            S2 = TypeTable.Rows(i)("Show2")
            T3 = TypeTable.Rows(i)("Table3")
            F3 = TypeTable.Rows(i)("Field3")
            S3 = TypeTable.Rows(i)("Show3")
            T4 = TypeTable.Rows(i)("Table4")
            F4 = TypeTable.Rows(i)("Field4")
            S4 = TypeTable.Rows(i)("Show4")
            ' The deepest non-empty table picks the join depth, so T4 is checked first.
            If T4 <> "" Then
                HeaderQuery = "Select #Rep1#T4." & S4 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Left Join " & T2 & " T2 On T1." & S1 & "=T2." & F2 & " Left Join " & T3 & " T3 On T2." & S2 & "=T3." & F3 & "  Left Join " & T4 & " T4 On T3." & S3 & "=T4." & F4 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            ElseIf T3 <> "" Then
                HeaderQuery = "Select #Rep1#T3." & S3 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Left Join " & T2 & " T2 On T1." & S1 & "=T2." & F2 & " Left Join " & T3 & " T3 On T2." & S2 & "=T3." & F3 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            ElseIf T2 <> "" Then
                HeaderQuery = "Select #Rep1#T2." & S2 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Left Join " & T2 & " T2 On T1." & S1 & "=T2." & F2 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            ElseIf T1 <> "" Then
                HeaderQuery = "Select #Rep1#T1." & S1 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            Else
                HeaderQuery = "Select #Rep1#FT." & B_F & "#Rep2# From " & B_T & " FT Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "' "
            End If
        Next
    End Function

    ''' <summary>
    ''' Builds exactly the same text as HeaderQuery for the same ID, including the #Rep1#/#Rep2#
    ''' markers.
    ''' </summary>
    Function BodyQuery(ID As Integer) As String
        BodyQuery = ""
        Dim TypeTable As New DataTable
        TypeTable = General_Class.Get_Datatable("Select BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4  From EVSANO_Field_Settings Where BaseTable<>'' And BaseField<>'' And ID=" & ID)
        Dim B_T As String = ""
        Dim B_F As String = ""
        Dim T1 As String = ""
        Dim F1 As String = ""
        Dim S1 As String = ""
        Dim T2 As String = ""
        Dim F2 As String = ""
        Dim S2 As String = ""
        Dim T3 As String = ""
        Dim F3 As String = ""
        Dim S3 As String = ""
        Dim T4 As String = ""
        Dim F4 As String = ""
        Dim S4 As String = ""
        For i As Integer = 0 To TypeTable.Rows.Count - 1
            B_T = TypeTable.Rows(i)("BaseTable")
            B_F = TypeTable.Rows(i)("BaseField")
            T1 = TypeTable.Rows(i)("Table1")
            F1 = TypeTable.Rows(i)("Field1")
            S1 = TypeTable.Rows(i)("Show1")
            T2 = TypeTable.Rows(i)("Table2")
            F2 = TypeTable.Rows(i)("Field2")
            S2 = TypeTable.Rows(i)("Show2")
            T3 = TypeTable.Rows(i)("Table3")
            F3 = TypeTable.Rows(i)("Field3")
            S3 = TypeTable.Rows(i)("Show3")
            T4 = TypeTable.Rows(i)("Table4")
            F4 = TypeTable.Rows(i)("Field4")
            S4 = TypeTable.Rows(i)("Show4")
            If T4 <> "" Then
                BodyQuery = "Select #Rep1#T4." & S4 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Left Join " & T2 & " T2 On T1." & S1 & "=T2." & F2 & " Left Join " & T3 & " T3 On T2." & S2 & "=T3." & F3 & "  Left Join " & T4 & " T4 On T3." & S3 & "=T4." & F4 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            ElseIf T3 <> "" Then
                BodyQuery = "Select #Rep1#T3." & S3 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Left Join " & T2 & " T2 On T1." & S1 & "=T2." & F2 & " Left Join " & T3 & " T3 On T2." & S2 & "=T3." & F3 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            ElseIf T2 <> "" Then
                BodyQuery = "Select #Rep1#T2." & S2 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Left Join " & T2 & " T2 On T1." & S1 & "=T2." & F2 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            ElseIf T1 <> "" Then
                BodyQuery = "Select #Rep1#T1." & S1 & "#Rep2# From " & B_T & " FT Left Join " & T1 & " T1 On FT." & B_F & "=T1." & F1 & " Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "'"
            Else
                BodyQuery = "Select #Rep1#FT." & B_F & "#Rep2# From " & B_T & " FT Where FT." & _PBaseField & "='" & SqlText(T_VNo) & "' "
            End If
        Next
    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns Object: a String for every value type except
    ''' Image, which returns the raw scalar.
    ''' </summary>
    Function Get_HeaderTable(ID As Integer, ValueType As String, NumDecimal As Integer, DateFormat As String, Prefix As String, _
                             Suffix As String, Find1 As String, Replace1 As String, Find2 As String, Replace2 As String, _
                             Formula As Boolean, Formulatype As String, Formulaexpression As String, No_To_Word As String, PageNo As String)
        Dim HTable As String = ""
        PageNo = Val(PageNo)
        Formulaexpression = Formulaexpression.Replace("আ", "'")
        ' #rows# is the last row count covered by this page and #brows# the count before it; at 10
        ' rows per page, page 3 gives 30 and 20.
        Formulaexpression = Formulaexpression.Replace("#rows#", _PPaperRows * PageNo)
        Formulaexpression = Formulaexpression.Replace("#brows#", _PPaperRows * (PageNo - 1))
        If ValueType = "Date" Then
            ' Only the text before the first "." is kept and the parentheses are stripped, so
            ' "(103).x" becomes style 103 in Convert(Varchar(50),col,103).
            DateFormat = DateFormat.Split(".")(0).ToString.Replace(")", "").Replace("(", "")
            HTable = (HeaderQuery(ID)).Replace("#Rep1#", "Convert(Varchar(50),").Replace("#Rep2#", "," & DateFormat & ")")
            HTable = General_Class.SingleString(HTable)
        ElseIf ValueType = "Number" Then
            If Formula = True Then
                ' Number formulas get both #vno# and #companyid# quoted; Text formulas below fill
                ' only #vno#.
                Formulaexpression = Formulaexpression.Replace("#vno#", "'" & SqlText(T_VNo) & "'").Replace("#companyid#", "'" & Val(MAINFORM.CompanyName.Tag) & "'")
                HTable = General_Class.SingleString(Formulaexpression)
            Else
                ' NumDecimal sets the scale, so 2 gives Convert(Decimal(15,2),T1.Amount).
                HTable = HeaderQuery(ID).Replace("#Rep1#", "Convert(Decimal(15," & NumDecimal & "),").Replace("#Rep2#", ")")
                HTable = General_Class.SingleString(HTable)
            End If
        ElseIf ValueType = "Image" Then
            HTable = HeaderQuery(ID).Replace("#Rep1#", "").Replace("#Rep2#", "").Replace("#companyid#", "'" & Val(MAINFORM.CompanyName.Tag) & "'")
            ' Images skip the find/replace and prefix/suffix steps below.
            Return General_Class.SingleObject(HTable)
        ElseIf ValueType = "Text" Then
            If Formula = True Then
                Formulaexpression = Formulaexpression.Replace("#vno#", "'" & SqlText(T_VNo) & "'")
                HTable = General_Class.SingleString(Formulaexpression)
            Else
                HTable = HeaderQuery(ID).Replace("#Rep1#", "").Replace("#Rep2#", "")
                HTable = General_Class.SingleString(HTable)
            End If
        Else
            HTable = HeaderQuery(ID).Replace("#Rep1#", "").Replace("#Rep2#", "")
            HTable = General_Class.SingleString(HTable)
        End If
        If HTable Is Nothing Then
            Return ""
        Else
            If Find1 <> "" Then
                HTable = HTable.Replace(Find1, Replace1)
            End If
            If Find2 <> "" Then
                HTable = HTable.Replace(Find2, Replace2)
            End If
            ' With number-to-word on and Prefix "TAMIL", the prefix acts as a flag and neither it
            ' nor the suffix is added.
            If No_To_Word.ToUpper = "TRUE" And Prefix.ToUpper = "TAMIL" Then
                HTable = HTable
            Else
                HTable = Prefix & HTable & Suffix
            End If
            Return HTable
        End If
    End Function
    ''' <summary>
    ''' Each argument is the numeric enum value: 0 Near, 1 Center, 2 Far for both alignments, and
    ''' StringFormatFlags bits for Direction.
    ''' </summary>
    Function Stringformat(Horizantal As String, Vertical As String, Direction As String) As StringFormat
        Dim StringF = New StringFormat
        StringF.Alignment = Val(Horizantal)
        StringF.LineAlignment = Val(Vertical)
        StringF.FormatFlags = Val(Direction)
        Return StringF
    End Function
    ''' <summary>
    ''' Only numeric text is converted, one character at a time through MoneyList, each word
    ''' followed by a space; so "12" gives MoneyList("1") &amp; " " &amp; MoneyList("2") &amp; " ".
    ''' Non-numeric text is returned unchanged.
    ''' </summary>
    Public Function NumToWord(Text As String) As String
        Dim Word As String = ""
        Dim i As Integer
        If IsNumeric(Text) = True Then
            For i = 0 To Text.Length - 1
                Dim chr As String = Text(i).ToString
                Word = Word & MoneyList(chr) & " "
            Next
        Else
            Return Text
        End If
        Return Word
    End Function
    ''' <summary>
    ''' Builds a rule of Line copies of "=", "-" or "*"; any other Type returns "", and a negative
    ''' Line makes PadLeft throw.
    ''' </summary>
    Public Function DrawLine(Line As Integer, Type As String) As String
        Dim Dstr As String = ""
        If Type = "DrawDoubleLine" Then
            Dstr = Dstr.PadLeft(Line, "=")
        ElseIf Type = "DrawLine" Then
            Dstr = Dstr.PadLeft(Line, "-")
        ElseIf Type = "DrawStarLine" Then
            Dstr = Dstr.PadLeft(Line, "*")
        End If
        Return Dstr
    End Function
End Class
