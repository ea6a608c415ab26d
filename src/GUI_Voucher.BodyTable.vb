' Builds and runs the SQL query that fills a voucher's BODY line from the per-bill field settings.
' Get_BodyTable reads the BODY field rows for _PBillID. It turns each row into a select
' expression, either over the base table or over a chain of up to four LEFT JOINed lookup tables,
' and collects sort and group keys along the way. Formula rows are kept as tagged placeholders and
' resolved afterwards against the earlier column expressions, so the order of the field rows
' matters. The assembled SELECT is filtered to T_VNo on _PBaseField, and the method returns the
' resulting DataTable, or Nothing on any error.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.ComponentModel.Design
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar.ViewInfo
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Mask

Partial Public Class GUI_Voucher
    Inherits XtraForm

    ''' <summary>
    ''' Every failure lands in the outer Catch and returns Nothing, so callers must test for Nothing
    ''' rather than expect an exception. Failures include no field rows, a repeated header text
    ''' among formula rows, a repeated group number, a malformed setting or a failing generated
    ''' query.
    ''' </summary>
    Public Function Get_BodyTable() As DataTable
        Try
            Dim TableSTR As String
            Dim TableName As String
            ' Holds one select expression per added column, in field-row order. Formula entries
            ' carry a [NUMBERi] or [TEXTi] tag in front, where i is the field-row index.
            Dim DataTableColsList As New ArrayList
            Dim VoucherTableCol As ArrayList
            Dim GetGroup As String
            Dim BodyTable As DataTable = New DataTable()
            Dim FIELDNAME As String = ""
            Dim OrderStr As String = ""
            Dim QRY As String = ""
            Dim PREFIX As String = ""
            Dim ColumnName As String = ""
            Dim TopCols As Integer = 0
            Dim TopStr As String = ""
            Dim Column_Type As String = ""
            Dim GroupByStr As String = ""
            Dim MasterTable As String = ""
            Dim MasterTable1 As String = ""
            Dim MasterTable2 As String = ""
            Dim MasterTable3 As String = ""
            Dim AliasTable As String = ""
            Dim LeftJoinTables As New ArrayList
            Dim LeftJoinTableLists As String = ""
            Dim Aggregate As String = ""
            Dim NoofDecimal As String = ""
            Dim PREFIXAGGR As String = ""
            Dim SUFFIXAGGR As String = ""
            ' Holds the bare value expression of each non-formula row (the field, or its
            ' aggregate) without formatting. Formula placeholders such as (0) and (1) are indexes
            ' into this list.
            Dim AggregateColumns As New ArrayList
            Dim GROUPORDERBY As String = ""
            Dim FIND1 As String = ""
            Dim REPLACE1 As String = ""
            Dim FIND2 As String = ""
            Dim REPLACE2 As String = ""
            Dim FIND1STR As String = ""
            Dim FIND2STR As String = ""
            Dim DateFormatStr As String = ""
            Dim DateFormat As String = ""
            Dim ColExists As Integer
            Dim FinalQuery As String = ""
            Dim ValidateQuery As String = ""
            ' Keys are ORDERBYDATA.Count at insert time (0, 1, 2, and so on), so the list iterates
            ' in the order the sort settings were read.
            Dim ORDERBYDATA As New SortedList
            Dim NOOFDECIMALS As New SortedList
            Dim SortingCol As String = ""
            Dim ORDERBYSTR As String
            Dim SORTSTR As String
            ' Keyed by the row's GROUPBY number, so GROUP BY columns come out in that numeric
            ' order. A repeated number makes Add throw.
            Dim GROUPBYDATA As New System.Collections.SortedList
            Dim HAVING As String = ""
            ' Finds the ID of the BODY line for the current bill. Its field rows are loaded next.
            Dim LineID As Integer = General_Class.SingleInteger("Select ID  from gui_line_settings Where LineHead ='BODY' AND Bill_ID='" & Replace(_PBillID, "'", "''") & "'", False)
            ' Row order here, by DBO.RemoveChar(FieldName), fixes the output column order and the
            ' row indexes used by formula tags and placeholders. The aliases let the rest of the
            ' method read fixed column names.
            BodyTable = General_Class.Get_Datatable("Select ID As RNo,BaseTable as TABLENAME ,BaseField  as FIELDNAME, Table1  as MTABLE, Field1  as RFIELD, Show1  as SFIELD, Table2  as MTABLE1, Field2  as RFIELD1, Show2  as SFIELD1, Table3  as MTABLE2, Field3  as RFIELD2, Show3  as SFIELD2, Table4  as MTABLE3, Field4  as RFIELD3 , Show4  as SFIELD3, FieldName AS HEADERTEXT,'' As AGGREGATE,'' As GROUPBY,SORT As ORDERBY,DataType  as COLUMNTYPE, RemoveChar,  Prefix  , Suffix , 0 As Total, DecimalPlace  as NOOFDECIMAL,Find1  , Replace1  , Find2  , Replace2  ,DateFormat, Formula   , FormulaType  , FormulaExpression  ,  Functions , PageTotal  , OnPage,Condition From GUI_Field_Settings Where  Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID='" & LineID & "'  Order By DBO.RemoveChar(FieldName)")
            ' The base table and its alias come from the first row only, and every row's field is
            ' qualified with this alias. With no rows, Rows(0) throws and the method returns
            ' Nothing.
            TableSTR = REMOVESPACE(BodyTable.Rows(0)("TABLENAME") & BodyTable.Rows(0)("RNO"))
            TableName = BodyTable.Rows(0)("TABLENAME")
            FinalQuery = ""
            For I = 0 To BodyTable.Rows.Count - 1
                ' Field qualified with the base alias. For lookup rows it is later replaced by the
                ' shown field of the last joined table.
                FIELDNAME = TableSTR & "." & BodyTable.Rows(I)("FIELDNAME")
                If I = 0 Then
                    FinalQuery = FIELDNAME
                End If
                PREFIX = BodyTable.Rows(I)("PREFIX")
                SUFFIXAGGR = BodyTable.Rows(I)("SUFFIX")
                Dim MySuffix As String = SUFFIXAGGR
                Dim MyPrefix As String = PREFIX
                ' Inside stored prefix and suffix text, #base# becomes the base alias and ##
                ' becomes a single quote. This lets settings carry SQL quotes and refer to the
                ' base table.
                SUFFIXAGGR = MySuffix.Replace("#base#", TableSTR).Replace("#br#", "'#br#'").Replace("##", "'")
                PREFIXAGGR = MyPrefix.Replace("#base#", TableSTR).Replace("#br#", "'#br#'").Replace("##", "'")
                ' Plain text is turned into a SQL string literal joined with +. For example, a
                ' suffix of " Kg" becomes +' Kg', giving expr+' Kg'. Text containing "select" is
                ' left as raw SQL so a subquery can be used.
                If MySuffix.ToLower.Contains("select") = False Then
                    If SUFFIXAGGR = "" Then Else SUFFIXAGGR = "+'" + SUFFIXAGGR + "'"
                End If
                If MyPrefix.ToLower.Contains("select") = False Then
                    If PREFIXAGGR = "" Then Else PREFIXAGGR = "'" + PREFIXAGGR + "'+"
                End If

                ' Val turns "2" into Decimal (15,2), and an empty or non-numeric setting into
                ' Decimal (15,0).
                NoofDecimal = "Decimal (15," & Val(BodyTable.Rows(I)("NOOFDECIMAL")) & ")"
                Column_Type = BodyTable.Rows(I)("COLUMNTYPE").ToString.ToUpper

                FIND1 = BodyTable.Rows(I)("Find1")
                REPLACE1 = BodyTable.Rows(I)("Replace1")
                FIND2 = BodyTable.Rows(I)("Find2")
                REPLACE2 = BodyTable.Rows(I)("Replace2")
                ' Gives the last two REPLACE arguments. For example, Find1 "-" and Replace1 "x"
                ' give '-','x', which completes REPLACE(expr,'-','x').
                FIND1STR = "'" + FIND1 + "','" + REPLACE1 + "'"
                FIND2STR = "'" + FIND2 + "','" + REPLACE2 + "'"
                If Column_Type = "DATE" Then
                    Try
                        DateFormatStr = BodyTable.Rows(I)("DATEFORMAT").ToString
                        ' Takes the text between the first "(" and the first ")". For example,
                        ' "dd/mm/yyyy(103)" gives "(103", which becomes ",103", the style argument
                        ' of CONVERT.
                        DateFormat = DateFormatStr.Substring(DateFormatStr.IndexOf("("), DateFormatStr.IndexOf(")") - DateFormatStr.IndexOf("("))
                        DateFormat = "," & DateFormat.Replace("(", "").Replace(")", "")
                    Catch ex As Exception
                        ' A missing or misordered parenthesis makes Substring throw, so style 3 is
                        ' used instead. DateFormat is not reset between rows.
                        DateFormat = ",3"
                    End Try
                End If
                ' An empty MTABLE means the column is read directly from the base table.
                If BodyTable.Rows(I)("MTABLE") = "" Then
                    Dim FormulaAdded As Boolean = False
                    'For Formula Columns
                    If BodyTable.Rows(I)("FORMULA") = True Then
                        If BodyTable.Rows(I)("FORMULATYPE").ToString.ToUpper = "NUMBER" Then
                            DataTableColsList.Add("[NUMBER" & I & "]" & BodyTable.Rows(I)("FORMULAEXPRESSION") & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                            NOOFDECIMALS.Add(BodyTable.Rows(I)("HEADERTEXT"), NoofDecimal & "@" & FIND1STR)
                        Else
                            DataTableColsList.Add("[TEXT" & I & "]" & BodyTable.Rows(I)("FORMULAEXPRESSION") & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                            NOOFDECIMALS.Add(BodyTable.Rows(I)("HEADERTEXT"), NoofDecimal & "@" & FIND1STR)
                        End If
                        FormulaAdded = True
                    End If
                    If FormulaAdded = False Then
                        If BodyTable.Rows(I)("AGGREGATE") <> "" Then
                            If Column_Type = "TEXT" Then
                                DataTableColsList.Add(PREFIXAGGR & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")),"  & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                            Else
                                If Column_Type = "NUMBER" Then
                                    DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoofDecimal & "," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & "))),"  & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                                Else
                                    If Column_Type = "DATE" Then
                                        DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")" & DateFormat & ")," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                                    End If
                                End If
                            End If
                            AggregateColumns.Add(BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")")
                        Else
                            ' Each plain column is cast to NVARCHAR(256), passed through both
                            ' find/replace pairs and wrapped in the prefix and suffix. This makes
                            ' every output column text.
                            If Column_Type = "TEXT" Then
                                DataTableColsList.Add(PREFIXAGGR & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & FIELDNAME & ")," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                            Else
                                ' Numbers are first converted to Decimal(15,n), so the text shows
                                ' exactly n decimal places.
                                If Column_Type = "NUMBER" Then
                                    DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoofDecimal & "," & FIELDNAME & "))," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                                Else
                                    ' In this non-aggregate branch AGGREGATE is empty, so the
                                    ' wrapper reduces to parentheses, as in
                                    ' CONVERT(NVARCHAR(256),(T.F),103).
                                    If Column_Type = "DATE" Then
                                        DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")" & DateFormat & ")," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                                    End If
                                End If
                            End If
                            ' Rows of a type other than TEXT, NUMBER or DATE still add an
                            ' AggregateColumns entry but add no select column.
                            AggregateColumns.Add(FIELDNAME)
                        End If
                    End If
                    GROUPORDERBY = BodyTable.Rows(I)("ORDERBY")

                    ' Only the four exact values RemoveCharAsc, RemoveCharDesc, Asc and Desc add a
                    ' sort key. Any other value leaves the column unsorted.
                    If BodyTable.Rows(I)("ORDERBY") = "RemoveCharAsc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, "DBO.RemoveChar(" & FIELDNAME & ") Asc")
                    ElseIf BodyTable.Rows(I)("ORDERBY") = "RemoveCharDesc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, "DBO.RemoveChar(" & FIELDNAME & ") Desc")
                    ElseIf BodyTable.Rows(I)("ORDERBY") = "Asc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, FIELDNAME & " Asc")
                    ElseIf BodyTable.Rows(I)("ORDERBY") = "Desc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, FIELDNAME & " Desc")
                    End If
                    If BodyTable.Rows(I)("GROUPBY") <> "" Then GROUPBYDATA.Add(CInt(Val(BodyTable.Rows(I)("GROUPBY"))), FIELDNAME)
                Else
                    Dim WhereCond As String = ""
                    Dim LastTableName As String = ""
                    ' Each alias is the table name plus the settings row ID, so the same master
                    ' table joined for two rows gets two distinct aliases.
                    MasterTable = REMOVESPACE(BodyTable.Rows(I)("MTABLE") & BodyTable.Rows(I)("RNO"))
                    MasterTable1 = REMOVESPACE(BodyTable.Rows(I)("MTABLE1") & BodyTable.Rows(I)("RNO"))
                    MasterTable2 = REMOVESPACE(BodyTable.Rows(I)("MTABLE2") & BodyTable.Rows(I)("RNO"))
                    MasterTable3 = REMOVESPACE(BodyTable.Rows(I)("MTABLE3") & BodyTable.Rows(I)("RNO"))
                    ' The joins are chained so that each hop uses the previous table's shown field
                    ' as its key. For example, with MTABLE and MTABLE1 set, the chain is
                    ' base.FIELDNAME = M.RFIELD, then M.SFIELD = M1.RFIELD1, and the column shows
                    ' M1.SFIELD1.
                    If BodyTable.Rows(I)("MTABLE3") <> "" Then
                        FIELDNAME = MasterTable3 & "." & BodyTable.Rows(I)("SFIELD3")
                        WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE") & " " & MasterTable & " ON " & TableSTR & "." & BodyTable.Rows(I)("FIELDNAME") & "=" & MasterTable & "." & BodyTable.Rows(I)("RFIELD")
                        LastTableName = MasterTable
                        WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE1") & " " & MasterTable1 & " ON " & LastTableName & "." & BodyTable.Rows(I)("SFIELD") & "=" & MasterTable1 & "." & BodyTable.Rows(I)("RFIELD1")
                        LastTableName = MasterTable1
                        WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE2") & " " & MasterTable2 & " ON " & LastTableName & "." & BodyTable.Rows(I)("SFIELD1") & "=" & MasterTable2 & "." & BodyTable.Rows(I)("RFIELD2")
                        LastTableName = MasterTable2
                        WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE3") & " " & MasterTable3 & " ON " & LastTableName & "." & BodyTable.Rows(I)("SFIELD2") & "=" & MasterTable3 & "." & BodyTable.Rows(I)("RFIELD3")
                    Else
                        If BodyTable.Rows(I)("MTABLE2") <> "" Then
                            FIELDNAME = MasterTable2 & "." & BodyTable.Rows(I)("SFIELD2")
                            WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE") & " " & MasterTable & " ON " & TableSTR & "." & BodyTable.Rows(I)("FIELDNAME") & "=" & MasterTable & "." & BodyTable.Rows(I)("RFIELD")
                            LastTableName = MasterTable
                            WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE1") & " " & MasterTable1 & " ON " & LastTableName & "." & BodyTable.Rows(I)("SFIELD") & "=" & MasterTable1 & "." & BodyTable.Rows(I)("RFIELD1")
                            LastTableName = MasterTable1
                            WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE2") & " " & MasterTable2 & " ON " & LastTableName & "." & BodyTable.Rows(I)("SFIELD1") & "=" & MasterTable2 & "." & BodyTable.Rows(I)("RFIELD2")
                        Else
                            If BodyTable.Rows(I)("MTABLE1") <> "" Then
                                FIELDNAME = MasterTable1 & "." & BodyTable.Rows(I)("SFIELD1")
                                WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE") & " " & MasterTable & " ON " & TableSTR & "." & BodyTable.Rows(I)("FIELDNAME") & "=" & MasterTable & "." & BodyTable.Rows(I)("RFIELD")
                                LastTableName = MasterTable
                                WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE1") & " " & MasterTable1 & " ON " & LastTableName & "." & BodyTable.Rows(I)("SFIELD") & "=" & MasterTable1 & "." & BodyTable.Rows(I)("RFIELD1")
                            Else
                                If BodyTable.Rows(I)("MTABLE") <> "" Then
                                    FIELDNAME = MasterTable & "." & BodyTable.Rows(I)("SFIELD")
                                    WhereCond = WhereCond & " LEFT JOIN " & BodyTable.Rows(I)("MTABLE") & " " & MasterTable & " ON " & TableSTR & "." & BodyTable.Rows(I)("FIELDNAME") & "=" & MasterTable & "." & BodyTable.Rows(I)("RFIELD")
                                End If
                            End If
                        End If
                    End If
                    ' Each lookup row adds its own chain of joins. Base-table rows add none.
                    LeftJoinTables.Add(WhereCond)
                    ' This builds the same expressions as the base-table branch, but over the last
                    ' joined table's field. Lookup rows get no formula handling.
                    If BodyTable.Rows(I)("AGGREGATE") <> "" Then
                        If Column_Type = "TEXT" Then
                            DataTableColsList.Add(PREFIXAGGR & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")),"  & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                        Else
                            If Column_Type = "NUMBER" Then
                                DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoofDecimal & "," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & "))),"  & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                            Else
                                If Column_Type = "DATE" Then
                                    DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")" & DateFormat & ")," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                                End If
                            End If
                        End If
                        AggregateColumns.Add(BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")")
                    Else
                        If Column_Type = "TEXT" Then
                            DataTableColsList.Add(PREFIXAGGR & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & FIELDNAME & ")," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                        Else
                            If Column_Type = "NUMBER" Then
                                DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoofDecimal & "," & FIELDNAME & "))," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                            Else
                                If Column_Type = "DATE" Then
                                    DataTableColsList.Add(PREFIXAGGR & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & BodyTable.Rows(I)("AGGREGATE") & "(" & FIELDNAME & ")" & DateFormat & ")," & FIND1STR & ")," & FIND2STR & ")" & SUFFIXAGGR & " AS " & BodyTable.Rows(I)("HEADERTEXT"))
                                End If
                            End If
                        End If
                        AggregateColumns.Add(FIELDNAME)
                    End If
                    GROUPORDERBY = BodyTable.Rows(I)("ORDERBY")
                    If GROUPORDERBY = "RemoveCharAsc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, "DBO.RemoveChar(" & FIELDNAME & ") Asc")
                    ElseIf GROUPORDERBY = "RemoveCharDesc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, "DBO.RemoveChar(" & FIELDNAME & ") Desc")
                    ElseIf GROUPORDERBY = "Asc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, FIELDNAME & " Asc")
                    ElseIf GROUPORDERBY = "Desc" Then
                        ORDERBYDATA.Add(ORDERBYDATA.Count, FIELDNAME & " Desc")
                    End If
                    If BodyTable.Rows(I)("GROUPBY") <> "" Then GROUPBYDATA.Add(CInt(Val(BodyTable.Rows(I)("GROUPBY"))), FIELDNAME)
                End If
            Next

            TopStr = ""
            SortingCol = ""
            SORTSTR = ""
            HAVING = ""
            LeftJoinTableLists = ""
            ' SNO is a serial number ordered by the configured sort keys. It is built only when at
            ' least one column exists.
            If DataTableColsList.Count >= 1 Then
                If ORDERBYDATA.Count >= 1 Then
                    ORDERBYSTR = ""
                    For ORD = 0 To ORDERBYDATA.Count - 1
                        ORDERBYSTR = ORDERBYSTR & "," & ORDERBYDATA(ORD)
                    Next
                    If ORDERBYSTR = "" Then Else ORDERBYSTR = ORDERBYSTR.Substring(1)
                    If ORDERBYSTR.Length = 0 Then
                    Else
                        If ORDERBYSTR.Substring(0, 1) = "," Then ORDERBYSTR = ORDERBYSTR.Substring(1)
                    End If
                    TopStr = " CONVERT(BIGINT,ROW_NUMBER() OVER(ORDER BY " & ORDERBYSTR & ")) AS SNO"
                Else
                    ' Any failure in this block leaves TopStr empty, so the query then has no SNO
                    ' column. One such failure is an empty AggregateColumns when the first column
                    ' is a formula.
                    Try
                        ' With no sort configured, SNO follows the first column's expression,
                        ' taken as the text before its first " AS ", or the first non-formula
                        ' column when the first column is a formula. AVRLABREPORT gets a constant
                        ' 0 instead.
                        GetGroup = DataTableColsList(0).ToString.Replace(" AS ", "%")
                        SortingCol = GetGroup.Split("%")(0)
                        If SortingCol.StartsWith("[NUMBER0]") Or SortingCol.StartsWith("[TEXT0]") Then SortingCol = AggregateColumns(0).ToString
                        If _PBillName = "AVRLABREPORT" Then
                            TopStr = " 0 AS SNO"
                        Else
                            TopStr = " CONVERT(BIGINT,ROW_NUMBER() OVER(ORDER BY " & SortingCol & ")) AS SNO"
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If
            ' This second pass resolves formula placeholders and appends every column to TopStr
            ' after SNO.
            For j As Integer = 0 To DataTableColsList.Count - 1
                ColumnName = ""
                Dim g As Integer = AggregateColumns.Count - 1
                ' A tag is recognized only when its number equals the entry's position j. That
                ' holds only while every earlier field row added exactly one entry.
                If DataTableColsList(j).ToString.StartsWith("[NUMBER" & j & "]") Then
                    ' StartsWith guarantees that "[" is at index 0, so removing IndexOf("]")+1
                    ' characters drops exactly the tag.
                    ColumnName = DataTableColsList(j).ToString.Remove(DataTableColsList(j).ToString.IndexOf("["), DataTableColsList(j).ToString.IndexOf("]") + 1)
                    Dim ColumnSaved As Boolean = False
                    For Col As Integer = 0 To AggregateColumns.Count - 1
                        If ColumnSaved = True Then
                        Else
                            ' With AggregateColumns = {T1.Qty, T1.Rate}, "(0)*(1) AS Amount"
                            ' becomes " CONVERT(MONEY,ISNULL(T1.Qty,0))*
                            ' CONVERT(MONEY,ISNULL(T1.Rate,0)) AS Amount". Null inputs therefore
                            ' count as zero.
                            ColumnName = ColumnName.Replace("(" & Col & ")", " CONVERT(MONEY,ISNULL(" & AggregateColumns(Col) & ",0))")
                            If g = Col Then
                                Dim MyColumnName As String = ColumnName.Replace(" AS ", "~")
                                ' The resolved expression, taken before " AS ", is appended to
                                ' AggregateColumns. In the example it becomes index 2, so later
                                ' formulas can use (2). With an empty list the loop does not run
                                ' and nothing is appended.
                                AggregateColumns.Add(MyColumnName.Split("~")(0))
                                ColumnSaved = True
                            End If
                        End If
                    Next
                    ColumnName = ColumnName.Replace(" AS ", "^")
                    ' Number formulas are always shown as text with two decimal places, whatever
                    ' NOOFDECIMAL says.
                    ColumnName = "CONVERT(VARCHAR(250),(CONVERT(DECIMAL(15,2)," + ColumnName.Split("^")(0) + "))) AS " + ColumnName.Split("^")(1)
                    TopStr = TopStr + "," + ColumnName
                ElseIf DataTableColsList(j).ToString.StartsWith("[TEXT" & j & "]") Then
                    ColumnName = DataTableColsList(j).ToString.Remove(DataTableColsList(j).ToString.IndexOf("["), DataTableColsList(j).ToString.IndexOf("]") + 1)
                    For Col As Integer = 0 To AggregateColumns.Count - 1
                        ' Text formulas substitute each placeholder as a plain NVARCHAR cast. They
                        ' are neither added to AggregateColumns nor reformatted.
                        ColumnName = ColumnName.Replace("(" & Col & ")", " CONVERT(NVARCHAR," & AggregateColumns(Col) & ")")
                    Next
                    TopStr = TopStr + "," + ColumnName
                Else
                    TopStr = TopStr & "," & DataTableColsList(j)
                End If
            Next
            ' The join clauses are concatenated in field-row order after the base table.
            For t = 0 To LeftJoinTables.Count - 1
                LeftJoinTableLists = LeftJoinTableLists & " " & LeftJoinTables(t)
            Next

            ' Only keys from 0 to Count are visited. For example, keys 1 and 2 are both used, but
            ' a lone key 5 (Count 1) is skipped.
            For O = 0 To GROUPBYDATA.Count
                If GROUPBYDATA.Contains(O) = False Then Continue For
                HAVING = HAVING & "," & GROUPBYDATA(O)
            Next

            For O = 0 To ORDERBYDATA.Count
                If ORDERBYDATA.Contains(O) = False Then Continue For
                SORTSTR = SORTSTR & "," & ORDERBYDATA(O)
            Next
            ' Removes the first character: the leading space before SNO, or the leading comma of
            ' the first column when there is no SNO.
            If TopStr = "" Then Else TopStr = TopStr.Substring(1)
            If SortingCol = "" Then Else SortingCol = SortingCol.Substring(1)
            If SORTSTR = "" Then Else SORTSTR = SORTSTR.Substring(1)
            If HAVING = "" Then Else HAVING = HAVING.Substring(1)
            If SORTSTR = "" Then Else SORTSTR = " ORDER BY " & SORTSTR
            GroupByStr = ""
            ' GROUP BY uses the group keys in number order. ORDER BY reuses the same sort keys as
            ' SNO, and it follows GROUP BY when both exist.
            If HAVING <> "" And SORTSTR <> "" Then
                GroupByStr = " GROUP BY " & HAVING & SORTSTR
            ElseIf HAVING <> "" And SORTSTR = "" Then
                GroupByStr = " GROUP BY " & HAVING
            ElseIf HAVING = "" And SORTSTR <> "" Then
                GroupByStr = SORTSTR
            End If

            ' Limits the rows to those whose _PBaseField on the base table equals T_VNo, with
            ' quotes doubled. Both must be set before the call.
            ValidateQuery = " SELECT " + TopStr + " FROM " + TableName + " " + TableSTR + LeftJoinTableLists + " WHERE " + TableSTR + "." + _PBaseField + "='" + Replace(T_VNo, "'", "''") + "' "

            QRY = ""
            FIELDNAME = ""

            OrderStr = " " & GroupByStr
            QRY = ValidateQuery + " " + OrderStr
            QRY = QRY
            ' BodyTable is reused to hold the query result, which replaces the settings rows read
            ' earlier.
            BodyTable = General_Class.Get_Datatable(QRY)
            Return BodyTable
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class
