' Converts whole numbers to words, opens viewing or editing forms for a record chosen by type,
' works out the next prefixed voucher number, sums a customer's sales balance, formats and builds
' dates, generates insert/update code text from a table's columns, and stores image files in a
' table column. NumToWord splits the digits into groups. It hands each group to
' ConvertONEs/ConvertTWOs, or to TConvertONEs/TConvertTWOs on the Tamil path, which look words up
' in MAINFORM.ArrWordList or MAINFORM.tArrWordList. Database work goes through SingleInteger,
' SingleString, Cmd_ExecuteParameter and the shared Con and Cmd objects.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.IO

Partial Module General_Class
    ''' <summary>
    ''' Works on the rounded whole value of Num by repeatedly taking leading digits according to how
    ''' many remain. Lengths 3, 4, 6, 8, 10 and 12 take one digit, lengths 5, 7, 9, 11 and 13 take
    ''' two, and a remaining 1 or 2 digits end the loop. Each group is written with the word for its
    ''' power of ten. Any exception makes the result an empty string.
    ''' </summary>
    Public Function NumToWord(ByVal Num As String, ByVal Type As String) As String
        Try
            If Type.ToUpper <> "TAMIL" Then
                Dim Word As String = ""
                Dim lNum As String
                Dim Remainder As Integer
                ' CLng rounds fractions, with halves going to the even neighbour, so "12.5"
                ' becomes 12 and "12.7" becomes 13; lNum then holds the digit text.
                lNum = CLng(Val(Num))

                Remainder = 0

                ' Numbers of 14 or more digits produce an empty result.
                If lNum.Length >= 14 Then Return ""

                Do Until lNum.Length = 0

                    ' Dval is the number divided by 10^(digits-1), and its text is one character
                    ' only when every following digit is zero. For example, 300000 gives "3", so
                    ' the whole rest is written at once and the loop ends. 100500 gives "1.005",
                    ' so only the first digit is consumed.
                    If lNum.Length = 6 Or lNum.Length = 8 Or lNum.Length = 10 Or lNum.Length = 12 Then
                        Dim Dval As Double
                        Dval = Val(Val(lNum) / (10 ^ (lNum.Length - 1)))
                        Dim Di As Integer = Dval.ToString.Length
                        If (IsNumeric(Val(lNum) / (10 ^ (lNum.Length - 1))) And Di = 1) = True Then
                            ' ConvertONEs uses only the first character of lNum, so passing the
                            ' whole text still writes just the leading digit with its power.
                            Word = Word & ConvertONEs(lNum, lNum.Length - 1)
                            lNum = ""
                        Else
                            Remainder = lNum.Substring(0, 1)
                            Word = Word & ConvertONEs(lNum, lNum.Length - 1)
                            lNum = lNum.Substring(1)

                        End If


                    ElseIf lNum.Length = 5 Or lNum.Length = 7 Or lNum.Length = 9 Or lNum.Length = 11 Or lNum.Length = 13 Then
                        Dim Dval As Double
                        Dval = Val(Val(lNum) / (10 ^ (lNum.Length - 2)))
                        Dim Di As Integer = Dval.ToString.Length
                        ' Remainder is an Integer, so a pair like "05" arrives as 5 and "00" as 0,
                        ' and ConvertTWOs turns 0 into no words.
                        Remainder = lNum.Substring(0, 2)
                        Word = Word & ConvertTWOs(Remainder, lNum.Length - 2)

                        ' A quotient whose text is one or two characters, such as 20 or 45, means
                        ' the remaining digits are zeros; 45500 gives 45.5 and the loop continues.
                        If (IsNumeric(Val(lNum) / (10 ^ (lNum.Length - 2))) And (Di = 1 Or Di = 2)) = True Then
                            lNum = ""
                        Else
                            lNum = lNum.Substring(2)
                        End If
                    ElseIf lNum.Length = 3 Or lNum.Length = 4 Then
                        Remainder = lNum.Substring(0, 1)
                        Word = Word & ConvertONEs(Remainder, lNum.Length - 1)
                        ' An all-zero tail such as "000" gives quotient 0, whose text is one
                        ' character, so the loop ends with no further words.
                        If (IsNumeric(Val(lNum) / (10 ^ (lNum.Length - 1))) And Val(Val(lNum) / (10 ^ (lNum.Length - 1))).ToString.Length = 1) = True Then
                            lNum = ""
                        Else
                            lNum = lNum.Substring(1)
                        End If
                    ElseIf lNum.Length = 2 Then
                        Word = Word + ConvertTWOs(lNum, 0)
                        lNum = ""
                    ElseIf lNum.Length = 1 Then
                        Word = Word + ConvertONEs(lNum, 0)
                        lNum = ""
                    End If

                Loop
                Return Word

            Else
                ' Uses the same grouping as the branch above, but with string keys into
                ' tArrWordList. A group followed by more digits passes CV "0", while a group that
                ' ends the number passes none, so the table can hold a separate "0"-prefixed entry
                ' for non-final groups.
                Dim tConvertTWOs1 As String = ""
                Dim tlNum As String
                Dim Remainder1 As String
                tlNum = CLng(Val(Num))

                Remainder1 = "0"

                If tlNum.Length >= 14 Then Return ""

                Do Until tlNum.Length = 0

                    If tlNum.Length = 6 Or tlNum.Length = 8 Or tlNum.Length = 10 Or tlNum.Length = 12 Then
                        Dim Dval As Double
                        Dval = Val(Val(tlNum) / (10 ^ (tlNum.Length - 1)))
                        Dim Di As Integer = Dval.ToString.Length
                        If (IsNumeric(Val(tlNum) / (10 ^ (tlNum.Length - 1))) And Di = 1) = True Then
                            tConvertTWOs1 = tConvertTWOs1 & TConvertONEs(tlNum, tlNum.Length - 1)
                            tlNum = ""
                        Else
                            Remainder1 = tlNum.Substring(0, 1)
                            tConvertTWOs1 = tConvertTWOs1 & TConvertONEs(tlNum, tlNum.Length - 1, "0")
                            tlNum = tlNum.Substring(1)

                        End If


                    ElseIf tlNum.Length = 5 Or tlNum.Length = 7 Or tlNum.Length = 9 Or tlNum.Length = 11 Or tlNum.Length = 13 Then
                        Dim Dval As Double
                        Dval = Val(Val(tlNum) / (10 ^ (tlNum.Length - 2)))
                        Dim Di As Integer = Dval.ToString.Length
                        ' Remainder1 is a String, so a pair like "05" reaches TConvertTWOs
                        ' unchanged and is reduced to "5" there by Val.
                        Remainder1 = tlNum.Substring(0, 2)

                        If (IsNumeric(Val(tlNum) / (10 ^ (tlNum.Length - 2))) And (Di = 1 Or Di = 2)) = True Then
                            tConvertTWOs1 = tConvertTWOs1 & TConvertTWOs(Remainder1, tlNum.Length - 2)
                            tlNum = ""
                        Else
                            tConvertTWOs1 = tConvertTWOs1 & TConvertTWOs(Remainder1, tlNum.Length - 2, "0")
                            tlNum = tlNum.Substring(2)
                        End If
                    ElseIf tlNum.Length = 3 Or tlNum.Length = 4 Then
                        Remainder1 = tlNum.Substring(0, 1)
                        ' The zero-tail test comes before the lookup here so that the right CV can
                        ' be chosen for this group.
                        If (IsNumeric(Val(tlNum) / (10 ^ (tlNum.Length - 1))) And Val(Val(tlNum) / (10 ^ (tlNum.Length - 1))).ToString.Length = 1) = True Then
                            tConvertTWOs1 = tConvertTWOs1 & TConvertONEs(Remainder1, tlNum.Length - 1)
                            tlNum = ""
                        Else
                            tConvertTWOs1 = tConvertTWOs1 & TConvertONEs(Remainder1, tlNum.Length - 1, "0")
                            tlNum = tlNum.Substring(1)
                        End If

                    ElseIf tlNum.Length = 2 Then
                        tConvertTWOs1 = tConvertTWOs1 + TConvertTWOs(tlNum, 0)
                        tlNum = ""
                    ElseIf tlNum.Length = 1 Then
                        tConvertTWOs1 = tConvertTWOs1 + TConvertONEs(tlNum, 0)
                        tlNum = ""
                    End If

                Loop
                Return tConvertTWOs1
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Writes a value of at most two digits. A multiple of ten, whose quotient by ten has
    ''' one-character text, or any value with its own non-empty entry is looked up directly.
    ''' Otherwise the tens digit followed by "0" and the units digit are looked up separately, so
    ''' "45" becomes word(40) &amp; word(5). Zero gives "".
    ''' </summary>
    Private Function ConvertTWOs(ByVal Num As String, ByVal Tens As Integer) As String
        Dim Word As String = ""
        Dim Power As Long
        Dim lNum As Long = Val(Num)
        Dim Dval As Double
        Dval = Val(Val(Num) / 10)
        Dim Di As Integer = Dval.ToString.Length
        If lNum = 0 Then Return ""

        If (IsNumeric(Val(Num) / 10) And Di = 1) Or (MAINFORM.ArrWordList(lNum) <> "") Then
            Word = MAINFORM.ArrWordList(lNum)
        Else
            lNum = Num.Substring(0, 1) + "0"
            Word = Word & MAINFORM.ArrWordList(lNum)
            Num = Num.Substring(1)
            lNum = Val(Num.Substring(0, 1))
            Word = Word & MAINFORM.ArrWordList(lNum)
        End If

        ' The power word comes from index 10^Tens, for example 1000 for Tens 3; Tens 0 uses index
        ' 0 instead of 1.
        Power = 10 ^ (Tens)
        If Tens = 0 Then Power = 0

        Return Word & MAINFORM.ArrWordList(Power)
    End Function
    ''' <summary>
    ''' Checks the whole value for zero but writes only the first digit: ConvertONEs("100500", 5)
    ''' gives word(1) &amp; word(100000).
    ''' </summary>
    Private Function ConvertONEs(ByVal Num As String, ByVal Tens As Integer) As String
        Dim Word As String = ""
        Dim Power As Long
        Dim lNum As Long = Val(Num)
        If lNum = 0 Then Return ""
        lNum = Num.Substring(0, 1)
        Word = MAINFORM.ArrWordList(lNum)

        Power = 10 ^ (Tens)
        If Tens = 0 Then Power = 0
        Word = Word & MAINFORM.ArrWordList(Power)
        Return Word
    End Function
    ''' <summary>
    ''' Splits the value like ConvertTWOs, but first tries one key that joins the value with the
    ''' zeros of its power. For "20" with Tens 3 that key is "20000". If the split is needed, the
    ''' tens key gets a leading zero: "45" reads "040", then "5", then CV followed by the power
    ''' text.
    ''' </summary>
    Private Function TConvertTWOs(ByVal Num As String, ByVal Tens As Integer, Optional CV As String = "") As String
        Dim Word As String = ""
        Dim Power As Long
        Dim lNum As String = Val(Num)
        Dim Dval As Double
        Dval = Val(Val(Num) / 10)
        Dim Di As Integer = Dval.ToString.Length
        If lNum = "0" Then Return ""

        Power = 10 ^ (Tens)
        If Tens = 0 Then Power = 0

        If (IsNumeric(Val(Num) / 10) And Di = 1) Or (MAINFORM.tArrWordList(lNum) <> "") Then
            Dim REM1 As String
            ' Power.ToString.Substring(1) drops the leading 1, so 1000 gives "000", while Tens 0
            ' (Power 0) gives no zeros and the key is the value alone.
            REM1 = lNum & Power.ToString.Substring(1)
            ' The combined key is checked without CV; when it exists, the entry read is CV
            ' followed by that key.
            If MAINFORM.tArrWordList(REM1) <> "" Then
                Word = MAINFORM.tArrWordList(CV & REM1)
            Else
                Word = MAINFORM.tArrWordList(lNum) & MAINFORM.tArrWordList(CV & Power.ToString)
            End If
        Else
            lNum = "0" & Num.Substring(0, 1) & "0"
            Word = Word & MAINFORM.tArrWordList(lNum)
            Num = Num.Substring(1)
            lNum = Val(Num.Substring(0, 1))
            Word = Word & MAINFORM.tArrWordList(lNum)
            Word = Word & MAINFORM.tArrWordList(CV & Power.ToString)
        End If

        Return Word
    End Function
    ''' <summary>
    ''' Takes the first digit of Num, gives "" for zero, then tries the combined key of digit and
    ''' zeros. Digit 3 with Tens 2 gives "300", which is read with CV in front; otherwise the result
    ''' is the digit word plus the entry for CV followed by the power text.
    ''' </summary>
    Private Function TConvertONEs(ByVal Num As String, ByVal Tens As Integer, Optional CV As String = "") As String
        Dim Word As String = ""
        Dim Power As Long
        Dim lNum As String = Val(Num)
        lNum = Num.Substring(0, 1)
        Word = MAINFORM.tArrWordList(lNum)
        Power = 10 ^ (Tens)
        If Val(lNum) = 0 Then Return ""
        If Tens = 0 Then Power = 0
        Dim REM1 As String
        REM1 = lNum & Power.ToString.Substring(1)
        If MAINFORM.tArrWordList(REM1) <> "" Then
            Word = MAINFORM.tArrWordList(CV & REM1)
        Else
            Word = Word & MAINFORM.tArrWordList(CV & Power.ToString)
        End If

        Return Word
    End Function

    'Goes to Info in Various Forms
    Public Sub Goto_Info(ByVal Goto_Type As String, ByVal Value As String, Optional ByVal UserId As Integer = 0, Optional ByVal BatchIDTag As Integer = 0)
        ' When UserId is omitted, the id held in MAINFORM.Username.Tag is used.
        If UserId = 0 Then UserId = Val(MAINFORM.Username.Tag)
        ' When ALLOW_ALL_GO_TO_OPTION is 0, a user whose type is CASHIER gets no navigation at
        ' all; any other setting lets every user pass.
        If MAINFORM.GENERAL_OPTIONS_1("ALLOW_ALL_GO_TO_OPTION") = 0 Then
            Dim UType As String = SingleString("select UserType from Master_User Where ID='" & Val(UserId) & "'")
            If UType = "CASHIER" Then Exit Sub
        End If
        ' Quotes are doubled only for the text literals in the queries; the raw Value is what the
        ' forms receive.
        Dim SqlValue As String = Replace(Value, "'", "''")
        ' Goto_Type is matched by exact, case-sensitive text, and an unmatched type does nothing.
        ' Voucher branches open their group in VIEW mode only after a count confirms a header row
        ' with that VNo; Sales and Salesreturn both check Sales_Header.
        If Goto_Type = "Sales" Then
            If SingleInteger("Select Count(*) from Sales_Header Where VNo='" & SqlValue & "'", False) <> 0 Then
                MAINFORM.SalesGroup("SALES", 101, "VIEW", Value, "")
            End If
        ElseIf Goto_Type = "EditHistory" Then
            Dim Aid As Integer = SingleInteger("Select ID from Master_Account Where Name='" & SqlValue & "'", False)
            If Aid <> 0 Then
                Dim Als As New frmAccountDetails
                Als.Accountid = Aid
                Als.ShowDialog()
            End If
        ElseIf Goto_Type = "Purchase" Then
            If SingleInteger("Select Count(*) from Purchase_Header Where VNo='" & SqlValue & "'", False) <> 0 Then
                MAINFORM.PurchaseGroup("PURCHASE", 201, "VIEW", Value, "")
            End If
        ElseIf Goto_Type = "Salesreturn" Then
            If SingleInteger("Select Count(*) from Sales_Header Where VNo='" & SqlValue & "'", False) <> 0 Then
                MAINFORM.SalesGroup("SALESRETURN", 102, "VIEW", Value, "")
            End If
        ElseIf Goto_Type = "Physicalstock" Then
            If SingleInteger("Select Count(*) from Physicalstock_Header Where VNo='" & SqlValue & "'", False) <> 0 Then
            End If
        ElseIf Goto_Type = "Damaged" Then
            If SingleInteger("Select Count(*) from Damaged_Header Where VNo='" & SqlValue & "'", False) <> 0 Then
                MAINFORM.PurchaseGroup("DAMAGED", 305, "VIEW", Value, "")
            End If
        ElseIf Goto_Type = "Production" Then
            If SingleInteger("Select Count(*) from Production_header Where VNo='" & SqlValue & "'", False) <> 0 Then
            End If
        ElseIf Goto_Type = "Purchasereturn" Then

        ElseIf Goto_Type = "EditAccount" Then
            ' Root, ID and type are read with three separate lookups by name. Only account types 3
            ' and 4 open frmAddCustomer, and for root EMPLOYEE the Salary page is shown and the
            ' Account page selected before the dialog opens.
            Dim Root As String = SingleString("Select Root From Master_Account Where Name=N'" & SqlValue & "'")
            Dim ID As String = SingleString("Select ID From Master_Account Where Name=N'" & SqlValue & "'")
            Dim ACType As String = SingleString("Select AccountType from Master_Account Where Name=N'" & SqlValue & "'")
            If ACType = "3" Or ACType = "4" Then
                Using Adcustomer As New frmAddCustomer
                    Adcustomer.AccountType = CInt(ACType)
                    Adcustomer.Root = Root
                    Adcustomer.ID = CInt(ID)
                    If Root = "EMPLOYEE" Then
                        Adcustomer.Salary.PageVisible = True
                        Adcustomer.TabPane1.SelectedPage = Adcustomer.Account
                    End If
                    Adcustomer.ShowDialog()
                End Using

            End If


        ElseIf Goto_Type = "EditProduct" Then
            ' Pid 0 means no product has that name, so nothing opens. Otherwise the parent goes
            ' into GroupNameTxt.Tag and the id into IDTxt before the dialog is shown.
            Dim Pid As Integer = SingleInteger("Select ID From Master_Product Where Name=N'" & SqlValue & "'", False)
            Dim Parent As String = SingleString("Select Parent From Master_Product Where Name=N'" & SqlValue & "'")
            If Pid = 0 Then
                Exit Sub
            End If
            Using PN As New frmProduct
                PN.GroupNameTxt.Tag = Parent
                PN.IDTxt.Text = Pid
                If PN.ShowDialog = Windows.Forms.DialogResult.OK Then
                End If
            End Using
        ElseIf Goto_Type = "EditBatch" Then
            Using B As New MASTER_BATCH
                Dim BatchID As Integer = BatchIDTag
                ' A nonzero BatchIDTag picks the batch directly; otherwise the id comes from the
                ' batch number. The product is always looked up by the batch number in Value, so
                ' the sub exits when Value matches no batch, even if BatchIDTag is given.
                If BatchID = 0 Then BatchID = SingleInteger("Select ID From Master_BatchList Where batchno='" & SqlValue & "'", False)
                B.Tag = SingleInteger("Select Product From Master_BatchList Where batchno='" & SqlValue & "'", False)
                If Val(B.Tag) = 0 Then
                    Exit Sub
                End If
                B.Zerostock = True
                ' BatchIdinfo carries a condition fragment that limits the form to this batch id.
                B.BatchIdinfo = " AND ID=" & BatchID
                B.AccessibleName = SingleString("Select Name From Master_Product Where ID =(Select Product From Master_BatchList Where ID='" & BatchID & "')")
                B.AccessibleDescription = "EDIT"
                B.GridName = "MASTERBATCH_PRODUCT"
                B.ShowDialog()
                B.Close()
            End Using
        End If

    End Sub
    ''' <summary>
    ''' Returns the prefix, a hyphen, and one more than the highest numeric suffix among VNo values
    ''' starting with that prefix. The suffix is converted to an integer in SQL and sorted as a
    ''' number, so "INV-12" outranks "INV-9" and the result is "INV-13". TableName is concatenated
    ''' into the query, so it must be a plain table name.
    ''' </summary>
    Public Function Invoice_Fixed_ID(ByVal IDPrefix As String, ByVal TableName As String) As String
        Dim CV As Double = 0
        IDPrefix = IDPrefix & "-"
        Dim SqlPrefix As String = Replace(IDPrefix, "'", "''")
        Dim ID As Integer = SingleInteger("Select Convert(Integer,Replace(VNo,'" & SqlPrefix & "','')) as ID From " & TableName & "  WHERE VNo Like '" & SqlPrefix & "%' Order By ID Desc", False)
        ID = ID + 1
        Return IDPrefix & ID
    End Function
    ''' <summary>
    ''' Only Type "SALES" computes a value: the total NetAmount minus the total PaidAmount over all
    ''' of the person's sales headers. For example, nets of 1000 and 250 with payments of 600 and
    ''' 250 give 400. Every other Type returns 0.
    ''' </summary>
    Public Function Balance(ByVal Type As String, ByVal Person As String) As Double
        Dim FinalBalance As Double = 0
        If Type = "PURCHASE" Then
        End If
        If Type = "SALES" Then
            FinalBalance = Val(SingleString("Select Sum(NetAmount)-Sum(PaidAmount) From Sales_Header  Where Customer='" & Replace(Person, "'", "''") & "'"))
        End If

        Return FinalBalance

    End Function
    Public Function GetDate(ByVal GDate As Date) As String
        ' The result is a four-digit year, two-digit month and two-digit day joined by hyphens.
        Dim LDate As String = Format(GDate, "yyyy-MM-dd")
        Return LDate
    End Function
    ''' <summary>
    ''' Builds the date from Now by shifting the year, then the month, then the day by their
    ''' differences, so the current time of day is kept. Each difference is measured after the
    ''' previous shift, so a day clamped by AddMonths is still corrected. A Day beyond the month's
    ''' end rolls over: Month 4 with Day 31 gives the first of May.
    ''' </summary>
    Public Function Set_Date(ByVal Day As Integer, ByVal Month As Integer, ByVal Year As Integer) As Date
        Dim Sdate As DateTime = Now

        Sdate = Sdate.AddYears(Year - Sdate.Year)
        Sdate = Sdate.AddMonths(Month - Sdate.Month)
        Sdate = Sdate.AddDays(Day - Sdate.Day)
        Return Sdate
    End Function
    'Generate a Insert Update Query for a Table
    ''' <summary>
    ''' Generate a Insert Query for the Specified table
    ''' </summary>
    ''' <param name="TableName">Mention a Name of Table Here</param>
    ''' <returns>Returns the Insert and Update text, each part ended by #</returns>
    Public Function Get_InsertUpdateQuery(ByVal TableName As String) As String
        Dim String_Query As String = "Insert Into " & TableName & " ("
        Dim String_Values As String = " Values("
        Dim String_UPDATE As String = "Update  " & TableName & " Set "
        Dim spl1 As String = ""
        Dim spl2 As String = ""
        Dim spl3 As String = ""
        Try
            ConOpen()
            ' The column names of TableName are read from the SQL Server catalog views, with the
            ' name passed as a parameter.
            Cmd = New SqlCommand("Select SC.name  From Sys.all_columns SC  Left Join sys.tables ST on SC.object_id=ST.object_id where st.name =@TableName", Con)
            Cmd.Parameters.AddWithValue("@TableName", If(TableName, ""))
            Dim Reader As SqlDataReader = Cmd.ExecuteReader
            ' For each column, six texts grow: the insert column list; values and update SET
            ' pieces that are Visual Basic string expressions reading a control named T plus the
            ' column name; an assignment from DT.ROWS(I).ITEM; and lines that enable and disable a
            ' control with the column's name.
            Do While Reader.Read
                String_Query = String_Query & Reader.GetString(0) & ","
                String_Values = String_Values & "'"" & T" & Reader.GetString(0) & ".Text & ""',"
                String_UPDATE = String_UPDATE & "" & Reader.GetString(0) & "='""& T" & Reader.GetString(0) & ".Text & ""',"
                spl1 = spl1 & Reader.GetString(0) & " = DT.ROWS(I).ITEM(""" & Reader.GetString(0) & """)" & vbCrLf
                spl2 = spl2 & Reader.GetString(0) & ".Enabled = True" & vbCrLf
                spl3 = spl3 & Reader.GetString(0) & ".Enabled = False" & vbCrLf
            Loop
            ' The sections are joined with "#" markers in this order: insert columns, values,
            ' update SET followed by " Where ", assignments, enable lines, disable lines. One
            ' trailing character is cut from the column list and two from the values text, while
            ' the update text keeps its trailing comma.
            Return String_Query.Substring(0, String_Query.Length - 1) & ") #" & String_Values.Substring(0, String_Values.Length - 2) & ")" & vbCrLf & " #" & String_UPDATE & " Where #" & vbCrLf & spl1 & "#" & vbCrLf & spl2 & "#" & vbCrLf & spl3 & "#" & vbCrLf
        Catch ex As Exception
            ' On any error the connection is closed and Nothing is returned.
            ConClosed()
            Return Nothing
        End Try
    End Function
    '====================Functions Region Images Start Here=====================
    Public Sub WriteImage(ByVal ImgLocation As String, ByVal FieldName As String, ByVal Condition As String, ByVal TableName As String, Optional ByVal NoExt As Boolean = False, Optional ByVal ImageBytes As Long = 512000)

        ' An empty path does nothing.
        If ImgLocation = "" Then Exit Sub

        '/* 500 Kilo Bytes */

        Dim FInfo As New FileInfo(ImgLocation)
        Dim Query As String = ""
        Dim IMGbytes As Byte()
        IMGbytes = Nothing
        Dim ImageFormats As String = Path.GetExtension(ImgLocation).ToLower
        Dim Flen As Long = FInfo.Length
        ' Size is checked before format, and the message gives the limit in KB; the default 512000
        ' bytes shows as 500. NoExt = True skips the format check; otherwise the lower-cased
        ' extension must be one of those listed.
        If Flen > ImageBytes Then
            MsgBox("File Size Should Be Less Than " & ImageBytes / 1024 & "KB")
            Exit Sub
        ElseIf NoExt = True Then

        ElseIf ImageFormats = ".jpg" Or ImageFormats = ".png" Or ImageFormats = ".bmp" Or ImageFormats = ".gif" Or
        ImageFormats = ".emf" Or ImageFormats = ".exif" Or ImageFormats = ".icon" Or ImageFormats = ".jpeg" Or
        ImageFormats = ".memorybmp" Or ImageFormats = ".tiff" Or ImageFormats = ".guid" Or ImageFormats = ".wmf" Or ImageFormats = ".ico" Or ImageFormats = ".tif" Then

        Else
            MsgBox("File Format Is Not Supported", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim FileNameCover As String = Path.GetFileNameWithoutExtension(ImgLocation)
        IMGbytes = Get_ImageByte(ImgLocation)
        ' Field, table and condition are concatenated into the UPDATE text, while the image bytes
        ' are passed as the @BIMAGE parameter through Cmd_ExecuteParameter.
        Query = "Update " & TableName & " Set " & FieldName & "=@BIMAGE WHERE " & Condition
        Dim Cmddictionary As New Hashtable
        Cmddictionary.Add("@BIMAGE", IMGbytes)
        Cmd_ExecuteParameter(Query, Cmddictionary)
    End Sub

End Module
