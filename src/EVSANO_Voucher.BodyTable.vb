' Builds and runs a SQL Server query that returns the body lines of the voucher whose number is
' typed in TVNo, with each column shaped by rows of EVSANO_Field_Settings for the current
' _PBillID. Get_BodyTable first finds the BODY line of that bill, then walks its field rows once,
' turning each into a formatted select expression, an optional LEFT JOIN chain, a sort entry and a
' group entry, all held in local lists. A second pass adds a ROW_NUMBER serial column and expands
' formula columns by replacing numbered placeholders with earlier column expressions. The pieces
' are joined into one statement filtered on _PBaseField of the base table and passed to
' General_Class.Get_Datatable; any exception along the way yields Nothing.
Imports SelnoNix.General_Class
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraLayout
Imports DevExpress.Skins
Imports DevExpress.XtraBars
Imports System.Collections
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Partial Public Class EVSANO_Voucher
    ''' <summary>
    ''' Callers must treat Nothing as failure: a bill with no BODY field rows, a null setting value,
    ''' a duplicate header or group key, or a database error all end in the Catch.
    ''' </summary>
    Public Function Get_BodyTable() As DataTable
        Try
            Dim Query As String
            Dim SubQuery As String
            Dim FieldName As String
            Dim FieldNameNew As String
            Dim FieldNameAlias As String

            Dim Line_ID As Integer

            Dim FinalMasterTableAlias As String
            Dim FinalMasterTable As String

            Dim FinalFieldName As String
            Dim FinalGroupBy As String
            Dim FinalOrderBy As String

            Dim SQL As String
            Dim GrpBy As String
            Dim FullQuery As String

            Dim AliasCol As String
            Dim SelField As String
            Dim NoFunc As Boolean
            Dim ShellFromjoin As String

            ' HavingCond collects the LEFT JOIN text of each lookup column, FieldAggregate holds
            ' each column's select expression, and GroupByHead holds each non-formula column's
            ' bare value expression, whose position is the number a formula uses as a placeholder.
            Dim HavingCond As ArrayList = New ArrayList
            Dim FieldAggregate As ArrayList = New ArrayList
            Dim GroupByHead As ArrayList = New ArrayList

            ' Sort entries are keyed by their insertion count, so ORDER BY follows settings row
            ' order; group entries are keyed by the number stored in GROUPBY.
            Dim sortedOrderby As SortedList = New SortedList
            Dim sortedGroupBy As SortedList = New SortedList

            Dim FieldCond As String = ""
            Dim F1Cond As String = ""
            Dim F2Cond As String = ""
            Dim N As Integer = 0
            Dim Find1 As String = ""
            Dim REPLACE1 As String = ""
            Dim Find2 As String = ""
            Dim REPLACE2 As String = ""
            Dim RemoveChar As String = ""
            Dim FinalRemoveChar As String = ""
            Dim NoOfDecimal As String = ""
            Dim FieldType As String = ""
            Dim DateFm As String = ""
            Dim HavCond As String = ""
            Dim MasterTableAlias As String = ""
            Dim MasterTableAlias1 As String = ""
            Dim MasterTableAlias2 As String = ""
            Dim MasterTableAlias3 As String = ""
            Dim SLNoQuery As String = ""
            Dim OrderBy As String = ""

            Dim sortedMaster As SortedList = New SortedList
            Dim Dt As New DataTable

            ' Only the BODY line of the bill is used; its ID becomes the Line_ID filter below, and
            ' the bill ID has quotes doubled before being embedded.
            Line_ID = SingleInteger("Select ID  from EVSANO_line_settings Where LineHead ='BODY' AND " &
                        "Bill_ID='" & Replace(_PBillID, "'", "''") & "'", False)

            ' Columns are aliased to the names the loop reads; this query returns AGGREGATE and
            ' GROUPBY as empty strings, and rows arrive ordered by DBO.RemoveChar(FieldName),
            ' which fixes the column order and therefore the placeholder numbers formulas refer
            ' to.
            Dt = Get_Datatable("Select ID As RNo,BaseTable as TABLENAME ,BaseField  as FIELDNAME," &
             " Table1  as MTABLE, Field1  as RFIELD, Show1  as SFIELD, Table2  as MTABLE1, Field2  as RFIELD1," &
             " Show2  as SFIELD1, Table3  as MTABLE2, Field3  as RFIELD2, Show3  as SFIELD2, Table4  as MTABLE3," &
             " Field4  as RFIELD3 , Show4  as SFIELD3, FieldName AS HEADERTEXT,'' As AGGREGATE,'' As GROUPBY,SORT As ORDERBY,DataType  as COLUMNTYPE," &
             " RemoveChar,  Prefix  , Suffix , 0 As Total," &
             " DecimalPlace  as NOOFDECIMAL,Find1  , Replace1  , Find2  , Replace2  ,DateFormat, Formula   , FormulaType  ," &
             " FormulaExpression  ,  Functions , PageTotal  , OnPage,Condition" &
             " From EVSANO_Field_Settings Where  Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID='" & Line_ID & "'  Order By DBO.RemoveChar(FieldName)")

            ' The first settings row decides the base table for every column; its alias is
            ' REMOVESPACE applied to the table name followed by that row's ID, so table Detail
            ' with ID 7 passes Detail7.
            FinalMasterTableAlias = REMOVESPACE(Dt.Rows(0)("TABLENAME") & Dt.Rows(0)("RNO"))
            FinalMasterTable = Dt.Rows(0)("TABLENAME")

            For p = 0 To Dt.Rows.Count - 1

                ' Default value expression for the column; lookup columns overwrite it with the
                ' show field of the last joined table.
                FieldCond = FinalMasterTableAlias & "." & Dt.Rows(p)("FIELDNAME")

                F1Cond = Dt.Rows(p)("PREFIX")
                F2Cond = Dt.Rows(p)("SUFFIX")

                '---Prefix & Suffix Addition
                If F1Cond <> "" Then
                    ' Prefix and suffix become quoted literals joined with +, so prefix No. gives
                    ' 'No.'+ in front of the expression; embedded quotes are doubled.
                    F1Cond = "'" & Replace(F1Cond, "'", "''") & "'+"
                End If
                If F2Cond <> "" Then
                    F2Cond = "+'" & Replace(F2Cond, "'", "''") & "'"
                End If

                ' Val turns the decimal-place setting into a number, so 2 gives Decimal (15,2) and
                ' a blank or non-numeric value gives Decimal (15,0).
                NoOfDecimal = "Decimal (15," & Val(Dt.Rows(p)("NOOFDECIMAL")) & ")"
                FieldType = Dt.Rows(p)("COLUMNTYPE").ToString.ToUpper
                Find1 = Dt.Rows(p)("Find1")
                REPLACE1 = Dt.Rows(p)("Replace1")
                Find2 = Dt.Rows(p)("Find2")
                REPLACE2 = Dt.Rows(p)("Replace2")
                ' Each Find/Replace pair becomes the last two arguments of a REPLACE call; the
                ' column text passes through the first pair and then the second.
                RemoveChar = "'" & Replace(Find1, "'", "''") & "','" & Replace(REPLACE1, "'", "''") & "'"
                FinalRemoveChar = "'" & Replace(Find2, "'", "''") & "','" & Replace(REPLACE2, "'", "''") & "'"

                If FieldType = "DATE" Then
                    Try
                        Dim DateType As String = Dt.Rows(p)("DATEFORMAT").ToString
                        ' Takes the text between the first ( and the first ), so dd/MM/yyyy (103)
                        ' gives ,103 as the style argument of CONVERT; when either bracket is
                        ' missing, Substring gets a negative value, throws, and ,3 is used.
                        DateFm = DateType.Substring(DateType.IndexOf("("), DateType.IndexOf(")") - DateType.IndexOf("("))
                        DateFm = "," & DateFm.Replace("(", "").Replace(")", "")
                    Catch ex As Exception
                        DateFm = ",3"
                    End Try
                End If
                ' Rows without a lookup table read straight from the base table or are formulas;
                ' rows with one go through the join chain in the Else part.
                If Dt.Rows(p)("MTABLE") = "" Then
                    '============================ Custom Expression =================================
                    NoFunc = False
                    ' Formula rows are stored tagged [NUMBERp] or [TEXTp] in front of the raw
                    ' expression so the second pass can find them; the sort check below still uses
                    ' the base field in FieldCond for them.
                    If Dt.Rows(p)("FORMULA") = True Then

                        If Dt.Rows(p)("FORMULATYPE").ToString.ToUpper = "NUMBER" Then
                            FieldAggregate.Add("[NUMBER" & p & "]" & Dt.Rows(p)("FORMULAEXPRESSION") & " AS " & Dt.Rows(p)("HEADERTEXT"))

                            ' A second formula with the same header text makes SortedList.Add
                            ' throw, which ends the method with Nothing.
                            sortedMaster.Add(Dt.Rows(p)("HEADERTEXT"), NoOfDecimal & "@" & RemoveChar)
                        Else
                            FieldAggregate.Add("[TEXT" & p & "]" & Dt.Rows(p)("FORMULAEXPRESSION") & " AS " & Dt.Rows(p)("HEADERTEXT"))

                            sortedMaster.Add(Dt.Rows(p)("HEADERTEXT"), NoOfDecimal & "@" & RemoveChar)
                        End If
                        NoFunc = True
                    End If

                    If NoFunc = False Then
                        ' With an aggregate, the aggregate of the field is converted, cleaned by
                        ' both REPLACE pairs and wrapped in prefix and suffix, and the aggregate
                        ' call itself is recorded for formulas.
                        If Dt.Rows(p)("AGGREGATE") <> "" Then
                            If FieldType = "TEXT" Then
                                FieldAggregate.Add(F1Cond & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & "))," _
                                                & RemoveChar & ")," _
                                                & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                            ElseIf FieldType = "NUMBER" Then
                                FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoOfDecimal & "," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")))," _
                                                & RemoveChar & ")," _
                                                & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                            ElseIf FieldType = "DATE" Then
                                FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")" & DateFm & ")," _
                                                & RemoveChar & ")," _
                                                & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                            End If

                            GroupByHead.Add(Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")")
                        Else
                            ' Each column ends as prefix + REPLACE(REPLACE(CONVERT(NVARCHAR(256),
                            ' value), find1, repl1), find2, repl2) + suffix AS header; NUMBER
                            ' first converts to the Decimal type so the text carries the set
                            ' number of places.
                            If FieldType = "TEXT" Then
                                FieldAggregate.Add(F1Cond & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & FieldCond & ")," & RemoveChar & ")," & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))
                            ElseIf FieldType = "NUMBER" Then
                                FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoOfDecimal & "," & FieldCond & "))," & RemoveChar & ")," & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))
                            ElseIf FieldType = "DATE" Then
                                ' With AGGREGATE empty this puts the bare field in parentheses
                                ' inside CONVERT, followed by the date style kept in DateFm.
                                FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")" & DateFm & ")," _
                                                & RemoveChar & ")," _
                                                & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                            End If

                            ' The bare field, not the formatted text, is what formula placeholders
                            ' later expand to.
                            GroupByHead.Add(FieldCond)

                        End If
                    End If

                    OrderBy = Dt.Rows(p)("ORDERBY")
                    ' Only these four ORDERBY values add a sort term; any other value leaves the
                    ' column out of the ordering.
                    If Dt.Rows(p)("ORDERBY") = "RemoveCharAsc" Then
                        sortedOrderby.Add(sortedOrderby.Count, "DBO.RemoveChar(" & FieldCond & ") Asc")
                    ElseIf Dt.Rows(p)("ORDERBY") = "RemoveCharDesc" Then
                        sortedOrderby.Add(sortedOrderby.Count, "DBO.RemoveChar(" & FieldCond & ") Desc")
                    ElseIf Dt.Rows(p)("ORDERBY") = "Asc" Then
                        sortedOrderby.Add(sortedOrderby.Count, FieldCond & " Asc")
                    ElseIf Dt.Rows(p)("ORDERBY") = "Desc" Then
                        sortedOrderby.Add(sortedOrderby.Count, FieldCond & " Desc")
                    End If
                    If Dt.Rows(p)("GROUPBY") <> "" Then
                        ' Val makes a non-numeric group position 0, and two rows with the same
                        ' position make SortedList.Add throw.
                        sortedGroupBy.Add(CInt(Val(Dt.Rows(p)("GROUPBY"))), FieldCond)
                    End If

                Else

                    FieldNameAlias = ""
                    FieldNameNew = ""
                    ' Each lookup level gets its own alias of table name plus settings row ID, so
                    ' the same table joined for two columns does not clash: Item for rows 4 and 9
                    ' passes Item4 and Item9 to REMOVESPACE.
                    MasterTableAlias = REMOVESPACE(Dt.Rows(p)("MTABLE") & Dt.Rows(p)("RNO"))
                    MasterTableAlias1 = REMOVESPACE(Dt.Rows(p)("MTABLE1") & Dt.Rows(p)("RNO"))
                    MasterTableAlias2 = REMOVESPACE(Dt.Rows(p)("MTABLE2") & Dt.Rows(p)("RNO"))
                    MasterTableAlias3 = REMOVESPACE(Dt.Rows(p)("MTABLE3") & Dt.Rows(p)("RNO"))


                    ' The deepest filled level decides the chain: the base field joins Table1 on
                    ' Field1, each level's show field then joins the next level's key field, and
                    ' the column shows the show field of the last table; levels are tested from 4
                    ' down.
                    If Dt.Rows(p)("MTABLE3") <> "" Then

                        FieldCond = MasterTableAlias3 & "." & Dt.Rows(p)("SFIELD3")

                        FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE") & " " & MasterTableAlias & " ON " & FinalMasterTableAlias & "." & Dt.Rows(p)("FIELDNAME") & "=" & MasterTableAlias & "." & Dt.Rows(p)("RFIELD")
                        FieldNameNew = MasterTableAlias
                        FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE1") & " " & MasterTableAlias1 & " ON " & FieldNameNew & "." & Dt.Rows(p)("SFIELD") & "=" & MasterTableAlias1 & "." & Dt.Rows(p)("RFIELD1")
                        FieldNameNew = MasterTableAlias1
                        FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE2") & " " & MasterTableAlias2 & " ON " & FieldNameNew & "." & Dt.Rows(p)("SFIELD1") & "=" & MasterTableAlias2 & "." & Dt.Rows(p)("RFIELD2")
                        FieldNameNew = MasterTableAlias2
                        FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE3") & " " & MasterTableAlias3 & " ON " & FieldNameNew & "." & Dt.Rows(p)("SFIELD2") & "=" & MasterTableAlias3 & "." & Dt.Rows(p)("RFIELD3")
                    Else
                        If Dt.Rows(p)("MTABLE2") <> "" Then

                            FieldCond = MasterTableAlias2 & "." & Dt.Rows(p)("SFIELD2")

                            FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE") & " " & MasterTableAlias & " ON " & FinalMasterTableAlias & "." & Dt.Rows(p)("FIELDNAME") & "=" & MasterTableAlias & "." & Dt.Rows(p)("RFIELD")
                            FieldNameNew = MasterTableAlias
                            FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE1") & " " & MasterTableAlias1 & " ON " & FieldNameNew & "." & Dt.Rows(p)("SFIELD") & "=" & MasterTableAlias1 & "." & Dt.Rows(p)("RFIELD1")
                            FieldNameNew = MasterTableAlias1
                            FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE2") & " " & MasterTableAlias2 & " ON " & FieldNameNew & "." & Dt.Rows(p)("SFIELD1") & "=" & MasterTableAlias2 & "." & Dt.Rows(p)("RFIELD2")
                        Else
                            If Dt.Rows(p)("MTABLE1") <> "" Then

                                FieldCond = MasterTableAlias1 & "." & Dt.Rows(p)("SFIELD1")

                                FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE") & " " & MasterTableAlias & " ON " & FinalMasterTableAlias & "." & Dt.Rows(p)("FIELDNAME") & "=" & MasterTableAlias & "." & Dt.Rows(p)("RFIELD")
                                FieldNameNew = MasterTableAlias
                                FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE1") & " " & MasterTableAlias1 & " ON " & FieldNameNew & "." & Dt.Rows(p)("SFIELD") & "=" & MasterTableAlias1 & "." & Dt.Rows(p)("RFIELD1")
                            Else
                                If Dt.Rows(p)("MTABLE") <> "" Then

                                    FieldCond = MasterTableAlias & "." & Dt.Rows(p)("SFIELD")

                                    FieldNameAlias = FieldNameAlias & " LEFT JOIN " & Dt.Rows(p)("MTABLE") & " " & MasterTableAlias & " ON " & FinalMasterTableAlias & "." & Dt.Rows(p)("FIELDNAME") & "=" & MasterTableAlias & "." & Dt.Rows(p)("RFIELD")

                                End If
                            End If
                        End If
                    End If

                    ' Join text is kept per row and emitted in row order after the base table, so
                    ' each alias exists before the select list and WHERE clause are evaluated.
                    HavingCond.Add(FieldNameAlias)

                    ' Lookup columns are formatted exactly like base columns, only over the joined
                    ' show field held in FieldCond.
                    If Dt.Rows(p)("AGGREGATE") <> "" Then
                        If FieldType = "TEXT" Then
                            FieldAggregate.Add(F1Cond & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & "))," _
                                            & RemoveChar & ")," _
                                            & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                        ElseIf FieldType = "NUMBER" Then
                            FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoOfDecimal & "," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")))," _
                                            & RemoveChar & ")," _
                                            & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                        ElseIf FieldType = "DATE" Then
                            FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")" & DateFm & ")," _
                                             & RemoveChar & ")," _
                                             & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))
                        End If
                        GroupByHead.Add(Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")")
                    Else
                        If FieldType = "TEXT" Then
                            FieldAggregate.Add(F1Cond & "REPLACE(REPLACE(CONVERT(NVARCHAR(256)," & FieldCond & ")," & RemoveChar & ")," & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                        ElseIf FieldType = "NUMBER" Then
                            FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256),CONVERT(" & NoOfDecimal & "," & FieldCond & "))," & RemoveChar & ")," & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))


                        ElseIf FieldType = "DATE" Then
                            FieldAggregate.Add(F1Cond & " REPLACE(REPLACE (CONVERT(NVARCHAR(256)," & Dt.Rows(p)("AGGREGATE") & "(" & FieldCond & ")" & DateFm & ")," _
                                             & RemoveChar & ")," _
                                             & FinalRemoveChar & ")" & F2Cond & " AS " & Dt.Rows(p)("HEADERTEXT"))

                        End If
                        GroupByHead.Add(FieldCond)
                    End If


                    ' Sorting and grouping for lookup columns use the joined show field, not the
                    ' base key.
                    OrderBy = Dt.Rows(p)("ORDERBY")
                    If OrderBy = "RemoveCharAsc" Then
                        sortedOrderby.Add(sortedOrderby.Count, "DBO.RemoveChar(" & FieldCond & ") Asc")
                    ElseIf OrderBy = "RemoveCharDesc" Then
                        sortedOrderby.Add(sortedOrderby.Count, "DBO.RemoveChar(" & FieldCond & ") Desc")
                    ElseIf OrderBy = "Asc" Then
                        sortedOrderby.Add(sortedOrderby.Count, FieldCond & " Asc")
                    ElseIf OrderBy = "Desc" Then
                        sortedOrderby.Add(sortedOrderby.Count, FieldCond & " Desc")
                    End If
                    If Dt.Rows(p)("GROUPBY") <> "" Then
                        sortedGroupBy.Add(CInt(Val(Dt.Rows(p)("GROUPBY"))), FieldCond)
                    End If


                End If

            Next p


            SelField = ""
            FinalFieldName = ""
            ShellFromjoin = ""
            FinalOrderBy = ""
            FinalGroupBy = ""

            ' The serial column SNO is added only when at least one column exists; it numbers rows
            ' by the sort terms when any were set.
            If FieldAggregate.Count >= 1 Then
                If sortedOrderby.Count >= 1 Then
                    Dim sorted = ""

                    ' Keys run 0 to Count-1 because entries were keyed by insertion count, so
                    ' index z reads them in row order; the leading comma is stripped afterwards.
                    For z = 0 To sortedOrderby.Count - 1
                        sorted = sorted & "," & sortedOrderby(z)
                    Next
                    If sorted <> "" Then
                        sorted = sorted.Substring(1)
                    End If

                    If sorted.Length <> 0 Then
                        If sorted.Substring(0, 1) = "," Then sorted = sorted.Substring(1)
                    End If
                    SelField = " CONVERT(BIGINT,ROW_NUMBER() OVER(ORDER BY " & sorted & ")) AS SNO"
                Else
                    ' Without sort terms, the part of the first column before AS orders
                    ' ROW_NUMBER; if that column is a tagged formula, the first bare value
                    ' expression or (SELECT NULL) is used instead, and any failure here leaves SNO
                    ' out.
                    Try
                        AliasCol = FieldAggregate.Item(0).ToString.Replace(" AS ", "%")
                        FieldName = AliasCol.Split("%")(0)
                        If FieldName.StartsWith("[") Then FieldName = If(GroupByHead.Count > 0, GroupByHead.Item(0).ToString, "(SELECT NULL)")
                        SelField = " CONVERT(BIGINT,ROW_NUMBER() OVER(ORDER BY " & FieldName & ")) AS SNO"
                    Catch ex As Exception

                    End Try
                End If
            End If

            ' Index y matches the p in [NUMBERp] or [TEXTp] only when each earlier settings row
            ' added exactly one entry, which a column type other than TEXT, NUMBER or DATE does
            ' not.
            For y = 0 To FieldAggregate.Count - 1
                Dim convertfield As String = ""
                Dim NoOfGroup As Integer = GroupByHead.Count - 1
                If FieldAggregate.Item(y).ToString.StartsWith("[NUMBER" & y & "]") Then
                    ' The tag starts at position 0, so removing IndexOf("]") + 1 characters
                    ' deletes exactly the tag and leaves expression AS header.
                    convertfield = FieldAggregate.Item(y).ToString.Remove(FieldAggregate.Item(y).ToString.IndexOf("["), FieldAggregate.Item(y).ToString.IndexOf("]") + 1)
                    Dim breaking As Boolean = False
                    ' Placeholder (s) becomes the s-th bare value as MONEY with null as 0: with
                    ' GroupByHead holding D1.Qty and D1.Rate, (0)*(1) AS Amount becomes
                    ' CONVERT(MONEY,ISNULL(D1.Qty,0))* CONVERT(MONEY,ISNULL(D1.Rate,0)); the loop
                    ' bound is fixed on entry, so the entry added below is not scanned.
                    For s = 0 To GroupByHead.Count - 1
                        If breaking = False Then
                            convertfield = convertfield.Replace("(" & s & ")", " CONVERT(MONEY,ISNULL(" & GroupByHead.Item(s) & ",0))")
                            ' After the last existing placeholder is replaced, the expression is
                            ' appended to GroupByHead so a later formula can refer to it by the
                            ' next number, (2) in the example; with GroupByHead empty nothing is
                            ' appended.
                            If NoOfGroup = s Then
                                Dim ReplaceStr As String = convertfield.Replace(" AS ", "~")
                                GroupByHead.Add(ReplaceStr.Split("~")(0))
                                breaking = True
                            End If
                        End If
                    Next
                    convertfield = convertfield.Replace(" AS ", "^")
                    ' The result is rounded to two decimals whatever the decimal-place setting,
                    ' and returned as text under the original header.
                    convertfield = "CONVERT(VARCHAR(250),(CONVERT(DECIMAL(15,2)," & convertfield.Split("^")(0) & "))) AS " & convertfield.Split("^")(1)
                    SelField = SelField & "," & convertfield
                ElseIf FieldAggregate.Item(y).ToString.StartsWith("[TEXT" & y & "]") Then
                    convertfield = FieldAggregate.Item(y).ToString.Remove(FieldAggregate.Item(y).ToString.IndexOf("["), FieldAggregate.Item(y).ToString.IndexOf("]") + 1)
                    For s = 0 To GroupByHead.Count - 1
                        ' Each placeholder is converted to NVARCHAR(MAX), so values are not cut.
                        ' TEXT formulas are not added to GroupByHead, so later formulas
                        ' cannot refer to them.
                        convertfield = convertfield.Replace("(" & s & ")", " CONVERT(NVARCHAR(MAX)," & GroupByHead.Item(s) & ")")
                    Next
                    SelField = SelField & "," & convertfield
                Else
                    ' Non-formula columns are already complete select items.
                    SelField = SelField & "," & FieldAggregate.Item(y)
                End If

            Next

            ' Join clauses follow the base table in row order; rows without joins add only a
            ' space.
            For t = 0 To HavingCond.Count - 1
                ShellFromjoin = ShellFromjoin & " " & HavingCond.Item(t)

            Next

            ' The loop runs to Count inclusive and skips absent keys; sort keys are 0 to Count-1
            ' so all are taken, while group keys from GROUPBY are taken only when they fall
            ' between 0 and Count.
            For t = 0 To sortedOrderby.Count
                If sortedOrderby.Contains(t) = False Then Continue For

                FinalOrderBy = FinalOrderBy & "," & sortedOrderby.Item(t)

            Next

            For u = 0 To sortedGroupBy.Count
                If sortedGroupBy.Contains(u) = False Then Continue For

                FinalGroupBy = FinalGroupBy & "," & sortedGroupBy.Item(u)
            Next

            ' Drops the first character: the leading comma when no SNO column was made, otherwise
            ' only the space before CONVERT.
            If SelField <> "" Then SelField = SelField.Substring(1)
            If FinalFieldName <> "" Then FinalFieldName = FinalFieldName.Substring(1)
            If FinalOrderBy <> "" Then FinalOrderBy = FinalOrderBy.Substring(1)
            If FinalGroupBy <> "" Then FinalGroupBy = FinalGroupBy.Substring(1)
            If FinalOrderBy <> "" Then FinalOrderBy = " ORDER BY " & FinalOrderBy

            GrpBy = ""
            ' GROUP BY must come before ORDER BY in SQL, so they are joined in that order; either
            ' may be absent.
            If FinalGroupBy <> "" And FinalOrderBy <> "" Then
                GrpBy = " GROUP BY " & FinalGroupBy & FinalOrderBy
            ElseIf FinalGroupBy <> "" And FinalOrderBy = "" Then
                GrpBy = " GROUP BY " & FinalGroupBy
            ElseIf FinalGroupBy = "" And FinalOrderBy <> "" Then
                GrpBy = FinalOrderBy
            End If

            ' Only lines whose _PBaseField on the base table equals the voucher number in TVNo are
            ' returned, with quotes in that text doubled; every other part comes from the settings
            ' rows as stored.
            SQL = " SELECT " & SelField & " FROM " & FinalMasterTable & " " & FinalMasterTableAlias & ShellFromjoin & " WHERE " & FinalMasterTableAlias & "." & _PBaseField & "='" & Replace(TVNo.Text, "'", "''") & "'"
            Query = ""
            SubQuery = ""

            ' SubQuery is empty, so the statement is the SELECT followed by any GROUP BY and ORDER
            ' BY.
            FullQuery = SubQuery & " " & GrpBy
            Query = SQL & " " & FullQuery
            Query = Query

            ' Runs the statement; an error from the database or from any step above returns
            ' Nothing instead of a table.
            Return General_Class.Get_Datatable(Query)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class
