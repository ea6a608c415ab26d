Imports System.Data.SqlClient
Imports System.IO

Partial Module General_Class
#Region "Single Value"
    ''' <summary>The first column of the first row of Qry, or Nothing when there is none or the query fails (logged in errorfile.txt).</summary>
    Function SingleObject(ByVal Qry As String) As Object
        Try
            ConOpen()
            Using cmd As SqlCommand = New SqlCommand(Qry, Con)
                Return cmd.ExecuteScalar()
            End Using
        Catch ex As Exception
            ConClosed()
            Error_Update(ex.Message & Qry)
            Return Nothing
        End Try
    End Function
    Function SingleInteger(ByVal Qry As String, Optional ByVal Msg As Boolean = False) As Integer
        Dim v As Object = SingleObject(Qry)
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        If Not IsNumeric(v) Then Return 0
        Return CInt(v)
    End Function
    Function SingleString(ByVal Qry As String) As String
        Dim v As Object = SingleObject(Qry)
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        Return v.ToString()
    End Function
    Function SingleDecimal(ByVal Qry As String) As Decimal
        Dim v As Object = SingleObject(Qry)
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        If Not IsNumeric(v) Then Return 0
        Return CDec(v)
    End Function
    Function SingleDouble(ByVal Qry As String) As Double
        Dim v As Object = SingleObject(Qry)
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        If Not IsNumeric(v) Then Return 0
        Return CDbl(v)
    End Function
    ''' <summary>Get_Datatable's second try after a timeout, with no time limit.</summary>
    Function Get_Datatable_Timeout(ByVal Qry As String) As DataTable
        Try
            ConOpen()
            Using da As SqlDataAdapter = New SqlDataAdapter(Qry, Con)
                da.SelectCommand.CommandTimeout = 0
                Dt = New DataTable()
                da.Fill(Dt)
            End Using
            Return Dt
        Catch ex As Exception
            ConClosed()
            Error_Update(ex.Message & Qry)
            Return Nothing
        End Try
    End Function
#End Region
#Region "Bill Designer"
    ''' <summary>
    ''' Copies the rows of TableName chosen by Condition (" Where ...") into new rows of the same table.
    ''' ExceptFields names the columns left to the server (the IDENTITY ID); each entry of SetFields is
    ''' "Column^SQL value" and gives that column its value in the copies. FindText/ReplaceText: when FindText
    ''' names a column of the table, that column takes ReplaceText (the page copy passes "BillFor" and the new
    ''' bill-for); otherwise every text column has FindText replaced by ReplaceText (the line and field copies
    ''' pass what the user typed, or "" for no replacing).
    ''' </summary>
    Function Get_Duplicate_Table_Row(ByVal TableName As String, ByVal ExceptFields As ArrayList, ByVal SetFields As ArrayList, ByVal Condition As String, ByVal FindText As String, ByVal ReplaceText As String) As Boolean
        Dim Structure_Table As DataTable = Get_Datatable("Select * From " & TableName & " Where 1=0")
        If Structure_Table Is Nothing Then Return False
        Dim SetValues As New Hashtable(StringComparer.OrdinalIgnoreCase)
        For Each Item As Object In SetFields
            Dim Pos As Integer = CStr(Item).IndexOf("^")
            If Pos > 0 Then SetValues(CStr(Item).Substring(0, Pos).Trim) = CStr(Item).Substring(Pos + 1)
        Next
        If FindText Is Nothing Then FindText = ""
        If ReplaceText Is Nothing Then ReplaceText = ""
        Dim FindIsColumn As Boolean = FindText <> "" AndAlso Structure_Table.Columns.Contains(FindText)
        If FindIsColumn AndAlso Not SetValues.ContainsKey(FindText) Then SetValues(FindText) = "N'" & ReplaceText.Replace("'", "''") & "'"
        Dim Columns As String = "", Values As String = ""
        For Each Col As DataColumn In Structure_Table.Columns
            Dim Excepted As Boolean = False
            For Each Item As Object In ExceptFields
                If String.Compare(CStr(Item), Col.ColumnName, True) = 0 Then Excepted = True
            Next
            If Excepted Then Continue For
            Columns = Columns & ",[" & Col.ColumnName & "]"
            If SetValues.ContainsKey(Col.ColumnName) Then
                Values = Values & "," & SetValues(Col.ColumnName)
            ElseIf FindText <> "" And Not FindIsColumn And Col.DataType Is GetType(String) Then
                Values = Values & ",Replace([" & Col.ColumnName & "],N'" & FindText.Replace("'", "''") & "',N'" & ReplaceText.Replace("'", "''") & "')"
            Else
                Values = Values & ",[" & Col.ColumnName & "]"
            End If
        Next
        If Columns = "" Then Return False
        Return Cmd_Execute("Insert Into " & TableName & " (" & Columns.Substring(1) & ") Select " & Values.Substring(1) & " From " & TableName & " " & Condition)
    End Function
    ''' <summary>
    ''' The next free name made of Prefix and a number in ColumnName of TableName, among the rows that
    ''' Condition (" And ...") selects: with Line1 and Line3 saved it gives Line4, with none Line1.
    ''' </summary>
    Function Get_NextVNumber(ByVal TableName As String, ByVal ColumnName As String, ByVal Prefix As String, ByVal Condition As String) As String
        Dim SqlPrefix As String = Prefix.Replace("'", "''")
        Dim Number As String = "Replace(" & ColumnName & ",'" & SqlPrefix & "','')"
        Dim Last As Integer = SingleInteger("Select IsNull(Max(Case When IsNumeric(" & Number & ")=1 Then Convert(Integer," & Number & ") Else 0 End),0) From " & TableName & " Where " & ColumnName & " Like '" & SqlPrefix & "%' " & Condition, False)
        Return Prefix & (Last + 1)
    End Function
    ''' <summary>The column names of a table or view, in their order, for the bill designer's drop-downs.</summary>
    Function A_List_Column(ByVal TableName As String) As ArrayList
        Dim Lst As New ArrayList
        Dim Table As DataTable = Get_Datatable("Select Column_Name From INFORMATION_SCHEMA.COLUMNS Where Table_Name='" & If(TableName, "").Replace("'", "''") & "' Order By Ordinal_Position")
        If Table Is Nothing Then Return Lst
        For i As Integer = 0 To Table.Rows.Count - 1
            Lst.Add(Table.Rows(i)(0).ToString)
        Next
        Return Lst
    End Function
    ''' <summary>
    ''' The column names of a table as " Col1 , Col2 , Col3 ": every name has a space before it and,
    ''' but for the last, " ," after it, so a caller can take a column out by replacing " Name ,".
    ''' </summary>
    Function Get_SpaceColumns(ByVal TableName As String) As String
        Dim Lst As ArrayList = A_List_Column(TableName)
        Dim Str As String = ""
        For i As Integer = 0 To Lst.Count - 1
            If i > 0 Then Str = Str & " ,"
            Str = Str & " " & Lst(i)
        Next
        Return Str & " "
    End Function
    ''' <summary>
    ''' Writes FieldValue into a text print line at column MLeft + ColPos, in a slot FieldWidth characters
    ''' wide: cut to the slot, and set left, centre or right in it by Align ("0.Left", "1.Center",
    ''' "2.Right"). The line is padded with spaces when it is shorter than the slot's end.
    ''' </summary>
    Function AssignLine(ByVal LineText As String, ByVal MLeft As Integer, ByVal FieldValue As String, ByVal ColPos As Integer, ByVal FieldWidth As Integer, ByVal Align As String) As String
        If LineText Is Nothing Then LineText = ""
        If FieldWidth <= 0 Then Return LineText
        Dim Value As String = If(FieldValue, "").Replace(vbCr, "").Replace(vbLf, " ")
        If Value.Length > FieldWidth Then Value = Value.Substring(0, FieldWidth)
        Dim AlignText As String = If(Align, "").ToUpper
        If AlignText.Contains("RIGHT") Or AlignText.StartsWith("2") Then
            Value = Value.PadLeft(FieldWidth)
        ElseIf AlignText.Contains("CENTER") Or AlignText.StartsWith("1") Then
            Value = Value.PadLeft((FieldWidth + Value.Length) \ 2).PadRight(FieldWidth)
        Else
            Value = Value.PadRight(FieldWidth)
        End If
        Dim Pos As Integer = MLeft + ColPos
        If Pos < 0 Then Pos = 0
        If LineText.Length < Pos + FieldWidth Then LineText = LineText.PadRight(Pos + FieldWidth)
        Return LineText.Substring(0, Pos) & Value & LineText.Substring(Pos + FieldWidth)
    End Function
    ''' <summary>Exports the GUI bill BillName (page, lines, fields) as a script that "Import From" reads back.</summary>
    Sub exportguibill(ByVal BillName As String)
        Export_Bill("GUI", BillName)
    End Sub
    ''' <summary>Exports the EVSANO (text) bill BillName as a script that "Import From" reads back.</summary>
    Sub exportcuibill(ByVal BillName As String)
        Export_Bill("EVSANO", BillName)
    End Sub
    ''' <summary>
    ''' One Insert a line: the page with BillName and BillFor left as #NBName# and #Billfor# for the import
    ''' to fill in, then each line followed by its fields, tied to the new page and line through Max(ID).
    ''' Image columns are not written.
    ''' </summary>
    Private Sub Export_Bill(ByVal Prefix As String, ByVal BillName As String)
        Dim Page As DataTable = Get_Datatable("Select * From " & Prefix & "_Page_Settings Where BillName=N'" & If(BillName, "").Replace("'", "''") & "'")
        If Page Is Nothing OrElse Page.Rows.Count = 0 Then MsgBox("exported failed") : Exit Sub
        Dim PageID As String = Page.Rows(0)("ID").ToString
        Dim Script As New System.Text.StringBuilder
        Dim Fixed As New Hashtable(StringComparer.OrdinalIgnoreCase)
        Fixed("BillName") = "'#NBName#'" : Fixed("BillFor") = "'#Billfor#'"
        Script.Append(Export_Insert(Prefix & "_Page_Settings", Page.Rows(0), Fixed) & vbCrLf)
        Dim Lines As DataTable = Get_Datatable("Select * From " & Prefix & "_Line_Settings Where Bill_ID='" & PageID & "' Order By ID")
        If Lines IsNot Nothing Then
            For i As Integer = 0 To Lines.Rows.Count - 1
                Fixed.Clear()
                Fixed("Bill_ID") = "(Select Max(ID) From " & Prefix & "_Page_Settings)"
                Script.Append(Export_Insert(Prefix & "_Line_Settings", Lines.Rows(i), Fixed) & vbCrLf)
                Dim Fields As DataTable = Get_Datatable("Select * From " & Prefix & "_Field_Settings Where Line_ID='" & Lines.Rows(i)("ID").ToString & "' Order By ID")
                If Fields Is Nothing Then Continue For
                Fixed("Line_ID") = "(Select Max(ID) From " & Prefix & "_Line_Settings)"
                For j As Integer = 0 To Fields.Rows.Count - 1
                    Script.Append(Export_Insert(Prefix & "_Field_Settings", Fields.Rows(j), Fixed) & vbCrLf)
                Next
            Next
        End If
        Using Dialog As New SaveFileDialog
            Dialog.FileName = BillName & ".txt"
            If Dialog.ShowDialog() = DialogResult.OK Then
                Dim Writer As New StreamWriter(Dialog.FileName)
                Writer.Write(Script.ToString)
                Writer.Close()
                MsgBox("exported successfully")
            Else
                MsgBox("exported failed")
            End If
        End Using
    End Sub
    Private Function Export_Insert(ByVal TableName As String, ByVal Row As DataRow, ByVal Fixed As Hashtable) As String
        Dim Columns As String = "", Values As String = ""
        For Each Col As DataColumn In Row.Table.Columns
            If String.Compare(Col.ColumnName, "ID", True) = 0 Or Col.DataType Is GetType(Byte()) Then Continue For
            Columns = Columns & ",[" & Col.ColumnName & "]"
            Dim Value As Object = Row(Col)
            If Fixed.ContainsKey(Col.ColumnName) Then
                Values = Values & "," & Fixed(Col.ColumnName)
            ElseIf IsDBNull(Value) Then
                Values = Values & ",NULL"
            ElseIf TypeOf Value Is Boolean Then
                Values = Values & "," & If(CBool(Value), "1", "0")
            ElseIf TypeOf Value Is Date Then
                Values = Values & ",'" & CDate(Value).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'"
            ElseIf Not TypeOf Value Is String AndAlso IsNumeric(Value) Then
                Values = Values & "," & Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
            Else
                ' A line break inside a value would split the statement, so CR and LF are written as Char(13)/Char(10).
                Values = Values & ",N'" & Value.ToString.Replace("'", "''").Replace(vbCr, "'+Char(13)+N'").Replace(vbLf, "'+Char(10)+N'") & "'"
            End If
        Next
        Return "Insert Into " & TableName & " (" & Columns.Substring(1) & ") Values (" & Values.Substring(1) & ")"
    End Function
#End Region
#Region "Masters"
    ''' <summary>The ID of the row of TableName whose ColumnName equals Value (0 when there is none).</summary>
    Function Get_TableID(ByVal TableName As String, ByVal ColumnName As String, ByVal Value As Object) As Integer
        Return SingleInteger("Select ID From " & TableName & " Where " & ColumnName & "=N'" & CStr(Value & "").Replace("'", "''") & "'", False)
    End Function
    ''' <summary>
    ''' Opens the grid adjustment of GridName (widths, captions, visibility, order kept in GridAdjustment),
    ''' as the report forms' Grid_Adjust items do.
    ''' </summary>
    Sub GridAdjust(ByVal GridName As String, ByVal sender As Object, ByVal e As EventArgs, ByVal RepType As String)
        Using FRM As New Rep_Gridadjust
            FRM.GridName.Text = GridName
            FRM.Rep_Type = RepType
            FRM.Tag = "grid"
            FRM.Rep_Gridadjust_Load(sender, e)
            FRM.BTN_SHOW_Click(sender, e)
            FRM.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' The weight typed in a Weightscale cell, which may be a sum of several weighings such as
    ''' "12.450+3.105"; a plain number gives itself and anything that is no expression gives its Val.
    ''' </summary>
    Function Get_Expression(ByVal Value As Object) As Decimal
        Dim Str As String = CStr(Value & "").Replace(" ", "")
        If Str = "" Then Return 0
        Try
            Return CDec(New DataTable().Compute(Str, ""))
        Catch ex As Exception
            Return CDec(Val(Str))
        End Try
    End Function
    ''' <summary>
    ''' Opens the product editor: a new product named TXT when ID is 0, else product ID. Returns the saved
    ''' product's name, or "" when nothing was saved.
    ''' </summary>
    Function EDIT_PRODUCT(ByVal ID As Integer, ByVal TXT As String) As String
        Using PN As New frmProduct
            If ID = 0 Then
                PN.NameData = TXT
            Else
                PN.IDTxt.Text = ID
            End If
            If PN.ShowDialog = DialogResult.OK Then Return PN.NameTxt.Text.ToUpper
        End Using
        Return ""
    End Function
    ''' <summary>
    ''' False, with a message, when the NEGATIVESTOCK setting is "NOT ALLOW" and the batch ID has no
    ''' pieces left in the stock the program keeps (Torlarel_Stock, as the stock reports sum it); True otherwise.
    ''' </summary>
    Function NEGATIVESTOCK(ByVal TableName As String, ByVal ID As Object) As Boolean
        If CStr(MAINFORM.GENERAL_OPTIONS_1("NEGATIVESTOCK") & "") <> "NOT ALLOW" Then Return True
        If SingleDecimal("Select IsNull(Sum(RQty)-Sum(IQty),0) From Torlarel_Stock Where BatchNo='" & Val(ID & "") & "'") <= 0 Then
            MsgBox("Negative Stock Not Allowed")
            Return False
        End If
        Return True
    End Function
#End Region
End Module
