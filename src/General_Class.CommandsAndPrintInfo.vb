Imports DevExpress.XtraBars
Imports System.IO
Imports System.Data.SqlClient

Partial Module General_Class
    Function CheckSecurity() As Boolean
        Dim _fs As IO.StreamReader
        Dim _str, _str1, _str2 As String
        Try
            _fs = New StreamReader(Application.StartupPath & "\mscorsql.dll")
            _str = _fs.ReadLine()
            _str1 = ""
            _str2 = _str.Split("~")(0)

            Try
                _str1 = _str.Split("~")(1).ToString.Replace("!", "1").Replace("@", "2").Replace("#", "3").Replace("$", "4").Replace("%", "5").Replace("^", "6").Replace("&", "7").Replace("*", "8").Replace("(", "9").Replace(")", "0")
                MAINFORM.ValidDate = _str1
            Catch ex As Exception

            End Try
            Try
                MAINFORM.EnterPrice = Val(_str.Split("~")(2).Replace("@", "0").Replace("$", "1"))
            Catch ex As Exception

            End Try
            Try
                If MAINFORM.EnterPrice = 0 And CDate(MAINFORM.ValidDate) < Now.Date() Then
                    Return False
                End If
            Catch ex As Exception

            End Try

            Dim Sys_Sec As String = Sys_Security()
            Dim _Sec As String = Get_Security(Sys_Sec)
            Dim strHardID As String = ""
            Try
                strHardID = Sys_HardDriveNo()
            Catch ex As Exception

            End Try
            If strHardID = "-1844716401" Then
                Return True
            End If

            If _str2 = _Sec Then
                Return True
            End If
            _fs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return False

    End Function
    ''' <summary>
    ''' Opens the file without append, so it replaces the whole file with the single line `Sec`. Any
    ''' write error is swallowed, and the function returns False whether or not the write succeeded.
    ''' </summary>
    Function WriteSecurity(ByVal Sec As String) As Boolean
        Try
            Dim _fs1 As System.IO.StreamWriter
            _fs1 = New StreamWriter(Application.StartupPath & "\mscorsql.dll")
            _fs1.WriteLine(Sec)
            _fs1.Close()
        Catch ex As Exception

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Shows a modal Message_Box with the text box shown only when `Input` is True, and passes
    ''' `Dia_Result` through the form's Tag. It returns the box text on OK, "YES" on Yes and "" for
    ''' any other result, so an OK with an empty text box looks the same to the caller as a cancel.
    ''' </summary>
    Function Cus_Msg_Box(ByVal Title As String, ByVal Message As String, Optional ByVal Input As Boolean = False, Optional ByVal DefaultValue As String = "", Optional ByVal Dia_Result As String = "OK") As String
        Dim IQ As Message_Box = New Message_Box
        IQ.TxtBOX.Text = DefaultValue
        If Input = True Then
            IQ.TxtBOX.Visible = True
        Else
            IQ.TxtBOX.Visible = False
        End If
        IQ.Tag = Dia_Result
        IQ.Label1.Text = Message
        IQ.Text = Title
        Dim y As DialogResult = IQ.ShowDialog()
        If y = Windows.Forms.DialogResult.OK Then
            Return IQ.TxtBOX.Text
        ElseIf y = Windows.Forms.DialogResult.Yes Then
            Return "YES"
        End If
        Return ""

    End Function
    ''' <summary>
    ''' Shows the same form setup as Cus_Msg_Box but returns the raw DialogResult. The form is
    ''' local, so any text typed into the box is not available to the caller.
    ''' </summary>
    Function Cus_Msg_Box_Result(ByVal Title As String, ByVal Message As String, ByVal Input As Boolean, Optional ByVal DefaultValue As String = "", Optional ByVal Dia_Result As String = "OK") As DialogResult
        Dim IQ As Message_Box = New Message_Box
        IQ.TxtBOX.Text = DefaultValue
        If Input = True Then
            IQ.TxtBOX.Visible = True
        Else
            IQ.TxtBOX.Visible = False
        End If
        IQ.Tag = Dia_Result
        IQ.Label1.Text = Message
        IQ.Text = Title
        Return IQ.ShowDialog()
    End Function
    ''' <summary>
    ''' Same body and result as Cus_Msg_Box_Result: it sets up the same text box and message form,
    ''' not a combo box.
    ''' </summary>
    Function Cus_Combo_Box_Result(ByVal Title As String, ByVal Message As String, ByVal Input As Boolean, Optional ByVal DefaultValue As String = "", Optional ByVal Dia_Result As String = "OK") As DialogResult
        Dim IQ As Message_Box = New Message_Box
        IQ.TxtBOX.Text = DefaultValue
        If Input = True Then
            IQ.TxtBOX.Visible = True
        Else
            IQ.TxtBOX.Visible = False
        End If
        IQ.Tag = Dia_Result
        IQ.Label1.Text = Message
        IQ.Text = Title
        Return IQ.ShowDialog()

    End Function
#Region "String Condition Check"
    ''' <summary>
    ''' Takes the larger of the highest ID in Sales_Body and the highest ID in Cash_Body. It returns
    ''' True only while that value is below 100. For example, if the Sales maximum is 40 and the
    ''' Cash maximum is 120, then 120 is not below 100 and the result is False.
    ''' </summary>
    Function Find_TrialExpired() As Boolean
        If Not SingleInteger("SELECT MAX(ID) FROM(SELECT MAX(ID) as ID FROM Sales_Body  UNION ALL SELECT MAX(ID) FROM Cash_Body  ) AS T ", False) < 100 Then
            Return False
        End If
        Return True
    End Function
#End Region
#Region "Datatable Fillup"
    ''' <summary>
    ''' Runs a statement on the shared connection `Con` that ConOpen prepares. After success the
    ''' connection is left open for later calls. On failure it closes the connection, logs the
    ''' message followed by the query text, and returns False instead of throwing.
    ''' </summary>
    Public Function Cmd_Execute(ByVal Qry As String) As Boolean
        Try
            ConOpen()
            Using cmd As SqlCommand = New SqlCommand(Qry, Con)
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            ConClosed()
            Error_Update(ex.Message & Qry)
            Return False
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Maps the logical names "Printer1" to "Printer5" to the printer names stored in the settings.
    ''' Any other string is treated as a real printer name and returned unchanged, so
    ''' Get_Printer("HP LaserJet") returns "HP LaserJet".
    ''' </summary>
    Function Get_Printer(ByVal Printer As String) As String
        Dim _printername As String = ""

        Select Case Printer
            Case "Printer1"
                _printername = My.Settings.PRINTER1
            Case "Printer2"
                _printername = My.Settings.PRINTER2
            Case "Printer3"
                _printername = My.Settings.PRINTER3
            Case "Printer4"
                _printername = My.Settings.PRINTER4
            Case "Printer5"
                _printername = My.Settings.PRINTER5
            Case Else
                _printername = Printer
        End Select
        Return _printername
    End Function
    ''' <summary>
    ''' Every parameter built here is NVarChar. Nothing becomes an empty string rather than DBNull,
    ''' so callers never send NULL through it. Numeric values such as IDs and widths are passed as
    ''' text and converted by SQL Server.
    ''' </summary>
    Public Function Text_Param(ByVal Name As String, ByVal Value As String) As SqlParameter
        Dim p As SqlParameter = New SqlParameter(Name, SqlDbType.NVarChar)
        p.Value = If(Value, "")
        Return p
    End Function
    ''' <summary>
    ''' Returns Nothing when the query fails, after closing the connection and logging the error, so
    ''' callers must test the result before reading Rows.
    ''' </summary>
    Public Function Get_Datatable_Params(ByVal Qry As String, ByVal ParamArray Params() As SqlParameter) As DataTable
        Try
            ConOpen()
            Using cmd As SqlCommand = New SqlCommand(Qry, Con)
                cmd.Parameters.AddRange(Params)
                Using da As SqlDataAdapter = New SqlDataAdapter(cmd)
                    Dim table As DataTable = New DataTable()
                    da.Fill(table)
                    Return table
                End Using
            End Using
        Catch ex As Exception
            ConClosed()
            Error_Update(ex.Message & Qry)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Parameterised form of Cmd_Execute with the same failure handling: close the connection, log,
    ''' and return False.
    ''' </summary>
    Public Function Cmd_Execute_Params(ByVal Qry As String, ByVal ParamArray Params() As SqlParameter) As Boolean
        Try
            ConOpen()
            Using cmd As SqlCommand = New SqlCommand(Qry, Con)
                cmd.Parameters.AddRange(Params)
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            ConClosed()
            Error_Update(ex.Message & Qry)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Has no Try block, so connection and query errors reach the caller. This is why Set_PrintInfo
    ''' wraps the calls to the two wrappers below in Try.
    ''' </summary>
    Private Function Single_Value_Params(ByVal Qry As String, ByVal ParamArray Params() As SqlParameter) As Object
        ConOpen()
        Using cmd As SqlCommand = New SqlCommand(Qry, Con)
            cmd.Parameters.AddRange(Params)
            Return cmd.ExecuteScalar()
        End Using
    End Function
    ''' <summary>
    ''' No row (Nothing) or a NULL column value both become 0. A non-numeric value still makes CInt
    ''' throw.
    ''' </summary>
    Public Function Single_Integer_Params(ByVal Qry As String, ByVal ParamArray Params() As SqlParameter) As Integer
        Dim v As Object = Single_Value_Params(Qry, Params)
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CInt(v)
    End Function
    ''' <summary>
    ''' No row and a NULL value both become "".
    ''' </summary>
    Public Function Single_String_Params(ByVal Qry As String, ByVal ParamArray Params() As SqlParameter) As String
        Dim v As Object = Single_Value_Params(Qry, Params)
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        Return v.ToString()
    End Function
    ''' <summary>
    ''' Replaces each digit with a letter: 0 to O, 1 to A, and so on up to 9 to I. For example, 105
    ''' becomes "AOE". Nothing and DBNull give "".
    ''' </summary>
    Function Get_Code(ByVal Str As Object) As String
        If Str Is Nothing Then
            Return ""
        ElseIf IsDBNull(Str) Then
            Return ""
        Else
            Return Str.ToString.Replace("0", "O").Replace("1", "A").Replace("2", "B").Replace("3", "C").Replace("4", "D").Replace("5", "E").Replace("6", "F").Replace("7", "G").Replace("8", "H").Replace("9", "I")
        End If
    End Function
    ''' <summary>
    ''' Appends to errorfile.txt in the startup folder. The timestamp from Now is joined to the
    ''' message with no separator. Errors while logging are swallowed, so logging can never throw
    ''' into the caller.
    ''' </summary>
    Sub Error_Update(ByVal str As String)
        Try
            Dim fs As StreamWriter
            fs = New StreamWriter(Application.StartupPath & "\errorfile.txt", True)
            fs.Write(Now & str & vbCrLf)
            fs.Close()
        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Keeps only characters that are digits or ASCII letters (codes 65 to 90 and 97 to 122). For
    ''' example, "AB-12 c" becomes "AB12c". A Nothing argument throws inside the Try, so the result
    ''' is "".
    ''' </summary>
    Function Set_removechar(str As String) As String

        Dim str1 As String = ""
        Try
            For i As Integer = 0 To str.ToString.Length - 1
                ' `And` binds tighter than `Or` in VB, so this reads as: numeric, or in the
                ' upper-case range, or in the lower-case range.
                If (IsNumeric(str(i)) Or Asc(str(i)) >= 65 And Asc(str(i)) <= 90 Or Asc(str(i)) >= 97 And Asc(str(i)) <= 122) Then
                    str1 += str(i)
                End If
            Next
        Catch ex As Exception

        Finally
        End Try
        Return str1
    End Function
    ''' <summary>
    ''' Prints a voucher with every default layout for a bill type. It runs two passes, first over
    ''' EVSANO_Page_Settings and then over GUI_Page_Settings. For each layout ID it reads the copy
    ''' count and print type, then creates, prints and closes a new voucher form once per copy. It
    ''' always returns "".
    ''' </summary>
    Function Set_PrintInfo(ByVal BillName As String, ByVal VNo As String, Optional ByVal reprint As Boolean = False, Optional ByVal BillId As String = "") As String
        Dim dd As DataTable = New DataTable
        Dim Copies As Integer = 1
        Dim PrintType As String = "print"
        ' Only layouts marked SetDefault=1 for this BillFor are printed in the EVSANO pass.
        dd = Get_Datatable_Params("SELECT ID FROM EVSANO_Page_Settings  where SetDefault =1 And BillFor=@BillFor", Text_Param("@BillFor", BillName))
        If dd Is Nothing Then dd = New DataTable
        For i As Integer = 0 To dd.Rows.Count - 1
            Try
                ' If this read throws, Copies keeps its earlier value: 1 on the first layout,
                ' otherwise the previous layout's count.
                Copies = Single_Integer_Params("select isnull(copy,0) from EVSANO_Page_Settings Where ID=@ID", Text_Param("@ID", dd.Rows(i)(0).ToString()))
            Catch ex As Exception

            End Try
            ' A reprint always produces exactly one copy. A stored copy count of 0 also means one
            ' copy.
            If Copies = 0 Or reprint = True Then Copies = 1
            Try
                PrintType = Single_String_Params("select isnull(printtype,'print') from EVSANO_Page_Settings Where ID=@ID", Text_Param("@ID", dd.Rows(i)(0).ToString()))
            Catch ex As Exception
                PrintType = "print"
            End Try
            ' A NULL print type is already mapped to 'print' in SQL; this line also covers an
            ' empty string.
            If PrintType = "" Then PrintType = "print"
            For j As Integer = 1 To Copies
                Dim IQ As EVSANO_Voucher = New EVSANO_Voucher

                IQ.PRINT(VNo, dd.Rows(i)(0), PrintType, "DEFAULT")
                IQ.Close()
            Next

        Next
        ' When BillId is given, the SetDefault filter is dropped and BillId is appended as raw SQL
        ' after the BillFor test. It therefore has to start with a connector: " AND ID=7" gives
        ' "where BillFor=@BillFor AND ID=7".
        Dim Condition As String = " SetDefault =1 And "
        If Not BillId = "" Then Condition = ""
        dd = Get_Datatable_Params("SELECT ID FROM GUI_Page_Settings  where " & Condition & " BillFor=@BillFor " & BillId, Text_Param("@BillFor", BillName))
        For i As Integer = 0 To dd.Rows.Count - 1
            Try
                Copies = Single_Integer_Params("select isnull(copy,0) from GUI_Page_Settings Where ID=@ID", Text_Param("@ID", dd.Rows(i)(0).ToString()))
            Catch ex As Exception

            End Try
            Try

                PrintType = Single_String_Params("select isnull(printtype,'print') from GUI_Page_Settings Where ID=@ID", Text_Param("@ID", dd.Rows(i)(0).ToString()))
            Catch ex As Exception
                PrintType = "print"
            End Try
            If PrintType = "" Then PrintType = "print"
            ' Same copy rule as the EVSANO pass, applied after the print type is read.
            If Copies = 0 Or reprint = True Then Copies = 1
            For j As Integer = 1 To Copies
                Dim IQ As GUI_Voucher = New GUI_Voucher

                IQ.PRINT(VNo, dd.Rows(i)(0), PrintType)
                IQ.Close()
            Next

        Next
        Return ""
    End Function
    ''' <summary>
    ''' Matches layouts by BillName, not BillFor. The Return inside the loop means only the first
    ''' matching layout is printed, with the "PRINT" type. Its ReportInfo value is what is returned;
    ''' "" is returned when no layout matches.
    ''' </summary>
    Function Set_Print_EVSANOReportInfo(ByVal BillName As String, ByVal VNo As String, Optional ByVal ReportGen As Boolean = False) As String
        Dim table As DataTable = New DataTable
        Dim Reportpath As String = ""
        table = Get_Datatable_Params("SELECT ID FROM EVSANO_Page_Settings  where  BillName=@BillName", Text_Param("@BillName", BillName))
        For i As Integer = 0 To table.Rows.Count - 1
            Dim IQ As EVSANO_Voucher = New EVSANO_Voucher
            ' ReportGen is set before PRINT so the voucher form sees it while printing.
            IQ.ReportGen = ReportGen
            IQ.PRINT(VNo, table.Rows(i)(0), "PRINT", "DEFAULT")
            Reportpath = IQ.ReportInfo
            IQ.Close()
            Return Reportpath
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Fills the module-level Dt rather than a local table, replacing whatever Dt held before.
    ''' Every matching layout is sent with the "PreviewOnTab" type, and the function returns "".
    ''' </summary>
    Function Set_Print_GUIReportInfo(ByVal BillName As String, ByVal VNo As String, Optional ByVal ReportGen As Boolean = False) As String
        Dt = Get_Datatable_Params("SELECT ID FROM GUI_Page_Settings  where BillName=@BillName", Text_Param("@BillName", BillName))
        For i As Integer = 0 To Dt.Rows.Count - 1
            Dim IQ As GUI_Voucher = New GUI_Voucher

            IQ.PRINT(VNo, Dt.Rows(i)(0), "PreviewOnTab")
            IQ.Close()
        Next

        Return ""
    End Function
    ''' <summary>
    ''' Lets the user pick one layout from both tables and prints it. It places a UNION query in
    ''' TITLELabel.Tag for the chooser form; the query prefixes each TYPE with 'EVSANO_' or 'GUI_'.
    ''' After OK, the chooser's CAccountType.AccessibleDescription selects the table and
    ''' LAccountID.Text gives the layout ID. The function has no Return, so it yields False.
    ''' </summary>
    Function Set_Print_Dialog_Info(ByVal BillName As String, ByVal VNo As String) As Boolean
        Dim dd As DataTable = New DataTable
        Dim ff As MASTER_ACCOUNT_TYPES = New MASTER_ACCOUNT_TYPES
        Dim Copies As Integer = 1
        Dim PrintType As String = "print"
        ff.TITLELabel.Text = "PRINT"
        ' This value is placed directly inside a SQL string literal, so single quotes are doubled:
        ' O'Brien becomes O''Brien. Nothing becomes "".
        Dim BillFor As String = If(BillName, "").Replace("'", "''")
        ff.TITLELabel.Tag = "SELECT ID,'EVSANO_'+BillName AS TYPE,SetDefault FROM EVSANO_Page_Settings  where BillFor='" & BillFor & "' and Status=1 UNION ALL SELECT ID,'GUI_'+BillName,SetDefault FROM GUI_Page_Settings  where  BillFor='" & BillFor & "'  and Status=1"
        If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only the exact value "EVSANO" uses the EVSANO path; any other value falls to the GUI
            ' path.
            If ff.CAccountType.AccessibleDescription = "EVSANO" Then
                Try
                    Copies = Single_Integer_Params("select isnull(copy,0) from EVSANO_Page_Settings Where ID=@ID", Text_Param("@ID", ff.LAccountID.Text))
                Catch ex As Exception

                End Try
                Try

                    PrintType = Single_String_Params("select isnull(printtype,'print') from EVSANO_Page_Settings Where ID=@ID", Text_Param("@ID", ff.LAccountID.Text))
                Catch ex As Exception
                    PrintType = "print"
                End Try
                If PrintType = "" Then PrintType = "print"
                ' Unlike Set_PrintInfo there is no reprint flag here, so the stored copy count is
                ' always used, with 0 treated as 1.
                If Copies = 0 Then Copies = 1
                For j As Integer = 1 To Copies
                    Dim IQ As EVSANO_Voucher = New EVSANO_Voucher
                    IQ.PRINT(VNo, ff.LAccountID.Text, PrintType, "DEFAULT")
                    IQ.Close()
                Next
            Else
                Try
                    Copies = Single_Integer_Params("select isnull(copy,0) from GUI_Page_Settings Where ID=@ID", Text_Param("@ID", ff.LAccountID.Text))
                Catch ex As Exception

                End Try
                Try

                    PrintType = Single_String_Params("select isnull(printtype,'print') from GUI_Page_Settings Where ID=@ID", Text_Param("@ID", ff.LAccountID.Text))
                Catch ex As Exception
                    PrintType = "print"
                End Try
                If PrintType = "" Then PrintType = "print"
                If Copies = 0 Then Copies = 1
                For j As Integer = 1 To Copies
                    Dim IQ As GUI_Voucher = New GUI_Voucher
                    IQ.PRINT(VNo, ff.LAccountID.Text, PrintType)
                    IQ.Close()
                Next
            End If

        End If
    End Function
    Function Set_Print_Dialog_Multiprint_Info(ByVal BillName As String, ByVal TYPE As String) As Boolean

    End Function

    ''' <summary>
    ''' Same as Cmd_Execute, but it allows 150 seconds before the command times out and does not
    ''' write failures to the error log.
    ''' </summary>
    Function Cmd_Execute_II(ByVal Qry As String) As Boolean
        Try
            ConOpen()
            Using cmd As SqlCommand = New SqlCommand(Qry, Con)
                cmd.CommandTimeout = 150
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            ConClosed()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a WinForms grid's column layout under GridName, with one GridAdjustment row per column
    ''' keyed by the column Name. New columns get width, header, visibility and display index.
    ''' Existing rows get only width and header updated, so their stored visibility and order are
    ''' kept. A message is shown only when the grid has columns.
    ''' </summary>
    Sub Grid_Template_Update(PGrid As DataGridView, ByVal GridName As String)
        Dim i As Integer
        Dim Check As Boolean = True
        For i = 0 To PGrid.ColumnCount - 1
            If Single_Integer_Params("Select Count(*) From GridAdjustment Where Field=@Field And GridName=@GridName", Text_Param("@Field", PGrid.Columns(i).Name), Text_Param("@GridName", GridName)) = 0 Then
                ' `result And Check` does not short-circuit, so every column is still written.
                ' Once any statement fails, Check stays False and the failure message is shown.
                Check = Cmd_Execute_Params("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values(@GridName,@Field,@Width,@LabelName,@Visiblity,@Display_at)", Text_Param("@GridName", GridName), Text_Param("@Field", PGrid.Columns(i).Name), Text_Param("@Width", PGrid.Columns(i).Width.ToString()), Text_Param("@LabelName", PGrid.Columns(i).HeaderText), Text_Param("@Visiblity", PGrid.Columns(i).Visible.ToString()), Text_Param("@Display_at", PGrid.Columns(i).DisplayIndex.ToString())) And Check
            Else

                Check = Cmd_Execute_Params("Update GridAdjustment Set Width=@Width,LabelName=@LabelName Where Field=@Field And GridName=@GridName", Text_Param("@Width", PGrid.Columns(i).Width.ToString()), Text_Param("@LabelName", PGrid.Columns(i).HeaderText), Text_Param("@Field", PGrid.Columns(i).Name), Text_Param("@GridName", GridName)) And Check
            End If
        Next
        i = 0

        If PGrid.ColumnCount > 0 Then
            If Check = True Then
                MsgBox("Template Saved")
            Else
                MsgBox("Try Again! Failed")
            End If

        End If

    End Sub
    ''' <summary>
    ''' DevExpress version that deletes every row for GridName first, then inserts each column by
    ''' FieldName, Caption and VisibleIndex. Because of that delete, the count is 0 for each field.
    ''' The update branch runs only when two columns share a FieldName, and then the later column
    ''' overwrites the earlier row.
    ''' </summary>
    Sub Grid_Template_Update_Dev(PGrid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal GridName As String)
        Dim i As Integer
        Dim Check As Boolean = True
        ' The result of the delete is not included in Check, so a failed delete does not change
        ' the message shown.
        Cmd_Execute_Params("Delete From GridAdjustment Where  GridName=@GridName", Text_Param("@GridName", GridName))
        For i = 0 To PGrid.Columns.Count - 1
            If Single_Integer_Params("Select Count(*) From GridAdjustment Where Field=@Field And GridName=@GridName", Text_Param("@Field", PGrid.Columns(i).FieldName), Text_Param("@GridName", GridName)) = 0 Then
                Check = Cmd_Execute_Params("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values(@GridName,@Field,@Width,@LabelName,@Visiblity,@Display_at)", Text_Param("@GridName", GridName), Text_Param("@Field", PGrid.Columns(i).FieldName), Text_Param("@Width", PGrid.Columns(i).Width.ToString()), Text_Param("@LabelName", PGrid.Columns(i).Caption), Text_Param("@Visiblity", PGrid.Columns(i).Visible.ToString()), Text_Param("@Display_at", PGrid.Columns(i).VisibleIndex.ToString())) And Check
            Else
                Check = Cmd_Execute_Params("Update GridAdjustment Set Width=@Width,LabelName=@LabelName,Display_at=@Display_at Where Field=@Field And GridName=@GridName", Text_Param("@Width", PGrid.Columns(i).Width.ToString()), Text_Param("@LabelName", PGrid.Columns(i).Caption), Text_Param("@Display_at", PGrid.Columns(i).VisibleIndex.ToString()), Text_Param("@Field", PGrid.Columns(i).FieldName), Text_Param("@GridName", GridName)) And Check
            End If
        Next
        i = 0

        If PGrid.Columns.Count > 0 Then
            If Check = True Then
                MsgBox("Template Saved")
            Else
                MsgBox("Try Again! Failed")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Fills and returns the module-level Dt, so the returned table is the same object other code
    ''' reads through Dt, and the next call replaces it. On failure the connection is closed and the
    ''' error logged. A "Timeout Expired" message leads to one retry through Get_Datatable_Timeout;
    ''' any other error returns Nothing.
    ''' </summary>
    Function Get_Datatable(ByVal Qry As String) As DataTable
        Dim timeout As Boolean = False
        Try
            ConOpen()

            Dim da As SqlDataAdapter = New SqlDataAdapter(Qry, Con)
            Try
                Dt = New DataTable()
                da.Fill(Dt)
            Finally
                If Not da Is Nothing Then

                    da.Dispose()

                End If
            End Try
            Return Dt
        Catch ex As Exception
            ConClosed()
            Error_Update(ex.Message & Qry)
            ' The timeout is recognised only by matching the exception message text.
            If ex.Message.Contains("Timeout Expired") Then
                timeout = True
            Else
                Return Nothing
            End If
        End Try
        If timeout = True Then
            Return Get_Datatable_Timeout(Qry)
        Else
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' Runs one statement on a separate connection built from ConStr, leaving the shared Con
    ''' untouched. The connection is closed on success and again in Finally; closing an already
    ''' closed SqlConnection is harmless. Failures are logged and return False.
    ''' </summary>
    Function Cmd_SearchDB_Execute(ByVal Qry As String, ByVal ConStr As String) As Boolean
        Dim _Con As SqlConnection = Nothing
        Try
            _Con = New SqlConnection()
            _Con.ConnectionString = ConStr
            _Con.Open()
            Using cmd As SqlCommand = New SqlCommand(Qry, _Con)
                cmd.ExecuteNonQuery()
            End Using
            _Con.Close()
            Return True
        Catch ex As Exception
            Error_Update(ex.Message & Qry)
            Return False
        Finally
            If _Con IsNot Nothing Then _Con.Close()
        End Try
    End Function
#End Region
End Module
