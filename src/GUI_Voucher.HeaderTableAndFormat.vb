' Produces the values printed in a voucher's header and helps lay them out. Get_HeaderTable fills
' placeholders in a per-field query or formula and runs it through General_Class. It then applies
' up to two find/replace pairs and wraps the result in a prefix and suffix. Stringformat turns
' stored numeric strings into a StringFormat, and NumToWords spells a number digit by digit from
' lookup lists.
Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns a String for every type except Image, whose raw object is returned and skips the
    ''' later find/replace and prefix steps.
    ''' </summary>
    Public Function Get_HeaderTable(ByVal ID As Integer, ByVal ValueType As String, ByVal NumDecimal As Integer, ByVal DateFormat As String, ByVal Prefix As String, ByVal Suffix As String, ByVal Find1 As String, ByVal Replace1 As String, ByVal Find2 As String, ByVal Replace2 As String, ByVal Formula As Boolean, ByVal Formulatype As String, ByVal Formulaexpression As String, ByVal No_To_Word As String, ByVal PageNo As String)

        Dim L_Query As String
        L_Query = ""

        PageNo = Val(PageNo)

        Formulaexpression = Formulaexpression.Replace("আ", "'")
        ' For example, with 20 paper rows on page 3, #rows# becomes 60 and #brows# becomes 40, the
        ' rows up to and before this page.
        Formulaexpression = Formulaexpression.Replace("#rows#", Val(_PPaperRows) * PageNo)
        Formulaexpression = Formulaexpression.Replace("#brows#", Val(_PPaperRows) * (PageNo - 1))

        If ValueType = "Date" Then
            ' A format such as "(5).x" keeps only "5", which becomes the Convert style number.
            DateFormat = CInt(Val(DateFormat.Split(".")(0).ToString.Replace(")", "").Replace("(", ""))).ToString()
            L_Query = HeaderQuery(ID).Replace("#Rep1#", "Convert(Varchar(50),").Replace("#Rep2#", "," + DateFormat + ")")
            L_Query = General_Class.SingleString(L_Query)
        ElseIf ValueType = "Number" Then
            If Formula = True Then
                ' Doubling single quotes keeps the voucher number a single SQL literal.
                Formulaexpression = Formulaexpression.Replace("#vno#", "'" & Replace(T_VNo, "'", "''") & "'").Replace("#companyid#", "'" & Val(MAINFORM.CompanyName.Tag) & "'")
                L_Query = General_Class.SingleString(Formulaexpression)

            Else
                ' With NumDecimal 2 the column is wrapped as Convert(Decimal(15,2), …).
                L_Query = HeaderQuery(ID).Replace("#Rep1#", "Convert(Decimal(15," & NumDecimal & "),").Replace("#Rep2#", ")")
                L_Query = General_Class.SingleString(L_Query)
            End If

        ElseIf ValueType = "Image" Then
            L_Query = HeaderQuery(ID).Replace("#Rep1#", "").Replace("#Rep2#", "")
            Return General_Class.SingleObject(L_Query)
        ElseIf ValueType = "Text" Then
            If Formula = True Then
                Formulaexpression = Formulaexpression.Replace("#vno#", "'" & Replace(T_VNo, "'", "''") & "'").Replace("#companyid#", "'" & Val(MAINFORM.CompanyName.Tag) & "'")
                L_Query = General_Class.SingleString(Formulaexpression)
            Else
                L_Query = HeaderQuery(ID).Replace("#Rep1#", "").Replace("#Rep2#", "")
                L_Query = General_Class.SingleString(L_Query)
            End If
        Else
            L_Query = HeaderQuery(ID).Replace("#Rep1#", "").Replace("#Rep2#", "")
            L_Query = General_Class.SingleString(L_Query)
        End If

        ' An empty query result yields "" without the prefix or suffix.
        If L_Query Is Nothing Then
            Return ""
        End If

        ' Empty find strings are skipped because String.Replace rejects an empty old value.
        If Not Find1 = "" Then
            L_Query = L_Query.Replace(Find1, Replace1)
        End If
        If Not Find2 = "" Then
            L_Query = L_Query.Replace(Find2, Replace2)
        End If

        ' In this case both Prefix and Suffix are left off.
        If No_To_Word.ToUpper = "TRUE" And Prefix.ToUpper = "TAMIL" Then
            L_Query = L_Query
        Else
            L_Query = Prefix + L_Query + Suffix
        End If

        Return L_Query

    End Function


    Public Function Stringformat(ByVal Horizantal As String, ByVal Vertical As String, ByVal Direction As String) As StringFormat
        Dim _Stringformat As New StringFormat
        ' Val then CInt map "0", "1" and "2" to the Near, Center and Far values.
        _Stringformat.Alignment = CInt(Val(Horizantal)) ''Sets text Horizonatally
        _Stringformat.LineAlignment = CInt(Val(Vertical)) ''Sets text vertically
        _Stringformat.FormatFlags = CInt(Val(Direction))

        Return _Stringformat
    End Function

    Public Function NumToWords(ByVal Text As String, ByVal Type As String) As String
        Dim NTW As String = ""
        If IsNumeric(Text) Then
            ' Each character is looked up separately, so "12" gives the word for 1, then the word
            ' for 2.
            For i As Integer = 0 To Text.Length - 1
                Dim value As String = Text(i).ToString()
                If Type.ToUpper = "TAMIL" Then
                    NTW = NTW & TMoneyList(value) & " "
                Else
                    NTW = NTW & MoneyList(value) & " "
                End If
            Next
        Else
            ' Non-numeric text is returned unchanged.
            NTW = Text

        End If
        Return NTW
    End Function

End Class
