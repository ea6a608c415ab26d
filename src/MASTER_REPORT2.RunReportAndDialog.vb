' Runs a configured report. The report button carries the SQL text, grid settings and a spec for
' the option dialog. Addtable fills List, a map from names to label, editor and panel controls.
' LoadDialog uses that map to show only the panels the spec asks for. OptionDialog copies the
' chosen values into fields, OptionValue puts them into the #...# placeholders of the query, and
' GSTR_1_B_ runs it and binds the grid. Query, Num, NumTot, G_Sort, G_Filter, SubTitle and RefDTT
' stay in fields so Refresh can rerun the last load; export, row numbering and grid layout tools
' work on the same grid.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class MASTER_REPORT2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the non-digit characters that come before the first digit, but only when a digit
    ''' exists. For example "AB123" gives "AB", while "ABC" and "123" both give "".
    ''' </summary>
    Public Function GetString(ByVal str As Object) As String
        Dim temp As String = ""
        Dim i, Max As Integer
        Max = str.ToString.Length

        For i = 0 To Max - 1

            If Not IsNumeric(str(i)) Then
                temp &= str(i)
            Else
                Return temp
            End If

        Next
        ' Reached only when no character is numeric, so a text with no digit gives no prefix at
        ' all.
        Return ""

    End Function
    ''' <summary>
    ''' Turns a range typed as "AB10 to AB20" into a SQL condition. The prefix "AB" is removed
    ''' everywhere, leaving "10 to 20", which becomes "10 ~ 20". That yields " ( VNo Like 'AB%' And
    ''' Dbo.removechar(VNo) Between 10 And 20 ) ". Input without "to" has no second part, so the
    ''' index fails and the Catch returns "".
    ''' </summary>
    Public Function BilltoBill(ByVal Str As Object) As String
        Try
            Dim BNo As String = GetString(Str)
            Dim tmp() As String
            ' With no letter prefix the whole text is kept. The lower-casing is what lets "TO" and
            ' "To" also work as the separator.
            Str = If(BNo = "", Str.ToString, Str.Replace(BNo, "").ToString).ToLower.Replace("to", "~")
            tmp = Str.ToString.ToLower.Split("~")
            ' Only the prefix is quote-doubled. The two bounds pass through Val, so each becomes a
            ' plain number, and text with no leading number becomes 0.
            BilltoBill = " ( VNo Like '" & BNo.Replace("'", "''") & "%' And  Dbo.removechar(VNo) Between " & Val(tmp(0)) & " And " & Val(tmp(1)) & " ) "
        Catch ex As Exception
            BilltoBill = ""
        End Try
    End Function
    ''' <summary>
    ''' Must run after OptionDialog has filled the fields. Dates go in as yyyy-MM-dd text, and the
    ''' nine text fields have their single quotes doubled.
    ''' </summary>
    Public Function OptionValue(ByVal Str As String) As String
         Str =  Str.Replace("#fromdate#", fromDate) _
                .Replace("#todate#", Todate) _
                .Replace("#textname1#", SqlText(textname1)) _
                .Replace("#textname2#", SqlText(textname2)) _
                .Replace("#textname3#", SqlText(textname3)) _
                .Replace("#textname4#", SqlText(textname4)) _
                .Replace("#textname5#", SqlText(textname5)) _
                .Replace("#textname6#", SqlText(textname6)) _
                .Replace("#textname7#", SqlText(textname7)) _
                .Replace("#textname8#", SqlText(textname8)) _
                .Replace("#textname9#", SqlText(textname9))
        If Str.Contains("#BillToBill#") Then
            ' The raw field is passed here because BilltoBill escapes its own prefix.
            Dim temp As String = BilltoBill(textname2)
            ' An empty or unparsable range becomes the always-true condition ''='', so the query
            ' returns rows as if no range were given.
            If temp = "" Then temp = "''=''"
            Str = Str.Replace("#BillToBill#", temp)
        End If
        OptionValue = Str
    End Function
    Private Function SqlText(ByVal Value As String) As String
        ' Lets fields that were never set drop out of the query as empty text.
        If Value Is Nothing Then Return ""
        Return Value.Replace("'", "''")
    End Function
    Public Function GSTR_1_B_(Str As String, ByVal Num As String, ByVal NumTOT As String, ByVal STitle As String, ByVal dtt As DataTable, ByVal G_Sort As String, ByVal G_Filter As String) As DataTable
        Try
            ValueColumns = ""
            LStatus.Tag = ""
            ' Only for this report, and only when the query holds one of these literal conditions,
            ' every "(15,3)" in the query text becomes "(15,2)".
            If Reportbutton.Name = "AC_ACCOUNTSUMMARY" Then
                If Str.Contains("'GOLD'=''") Or Str.Contains("'GOLD'='CASH'") Then Str = Str.Replace("(15,3)", "(15,2)")
            End If
            Dim ListAdd As String
            ListAdd = ""
            ' Report_Click stores the grid name in the third field of the button's description,
            ' and that name is applied here before binding.
            DGV.Name = DGV.AccessibleDescription
            If dtt Is Nothing Then
                Dt = Get_Datatable(Str)
                ' A failed query gives Nothing (the reason goes to the error file) and empties the grid.
                If Dt Is Nothing Then MessageBox.Show("The report could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' A table supplied by the caller skips the query entirely.
                Dt = dtt
            End If
            DGV.DataSource = Dt
            GridView1.RefreshData()
            ' Runs after binding, so the layout, sort and filter act on the new columns.
            GridAdjust(Num, NumTOT, G_Sort, G_Filter)

        Catch ex As Exception
            MessageBox.Show("The report could not be loaded: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' The result is always Nothing. Callers only get the grid binding as a side effect.
        Return Nothing
    End Function
    Public Sub OptionDialog(ByVal str As String, ByVal Obj As String)
        ' Report_Load reads the spec again from the report button and overwrites this value;
        ' Report_Click passes that same value anyway.
        Dia_String = str
        Report_Load(Nothing, Nothing)
        ''Option Value
        fromDate = Format(Tfromdate.Value, "yyyy-MM-dd")
        Todate = Format(Ttodate.Value, "yyyy-MM-dd")
        fromdateV = Format(Tfromdate.Value, "dd/MM/yyyy")
        todateV = Format(Ttodate.Value, "dd/MM/yyyy")
        textname1 = Ttextname1.Text
        textname2 = Ttextname2.Text
        textname3 = Ttextname3.Text
        textname4 = Ttextname4.Text
        textname5 = Ttextname5.Text
        textname6 = Ttextname6.Text
        textname7 = Ttextname7.Text
        textname8 = Ttextname8.Text
        textname9 = Ttextname9.Text
      
    End Sub
    Private Sub Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal Obj As String = "", Optional ByVal dtt As DataTable = Nothing)
        Try
            U_Entry = Nothing
            GridView1.IndicatorWidth = 50

            ' The button's Tag holds the query template with its placeholders still in it.
            Query = (Reportbutton.Tag)

            ' AccessibleDescription needs at least five "~"-separated fields: Num, NumTot, grid
            ' name, "Sort..." and "Filter...". For example "2~3~G1~SortVNo~Filter" gives G_Sort
            ' "VNo" and an empty G_Filter.
            Num = Reportbutton.AccessibleDescription.Split("~")(0)
            NumTot = Reportbutton.AccessibleDescription.Split("~")(1)
            DGV.AccessibleDescription = Reportbutton.AccessibleDescription.Split("~")(2)
            G_Sort = Reportbutton.AccessibleDescription.Split("~")(3).Replace("Sort", "")
            G_Filter = Reportbutton.AccessibleDescription.Split("~")(4).Replace("Filter", "")
            SubTitle = Reportbutton.Description
            Dim Opt = Reportbutton.AccessibleName
            Report_Name = Reportbutton.Name
            DGV.AccessibleName = Reportbutton.Name

            ' Has to come before OptionValue so the placeholders receive the current control
            ' values.
            OptionDialog(Opt, Obj)
            BTN_Option.Tag = sender


            ' Query is overwritten with the substituted text, so Refresh later reruns these same
            ' values.
            Query = OptionValue(Query)
            ' The title uses the display date format and the unescaped text, because it is shown
            ' to the user and never sent to SQL.
            SubTitle = SubTitle.Replace("#fromdate#", fromdateV) _
                        .Replace("#todate#", todateV) _
                        .Replace("#textname1#", textname1) _
                        .Replace("#textname2#", textname2) _
                        .Replace("#textname3#", textname3) _
                        .Replace("#textname4#", textname4) _
                        .Replace("#textname5#", textname5) _
                        .Replace("#textname6#", textname6) _
                        .Replace("#textname7#", textname7) _
                        .Replace("#textname8#", textname8) _
                        .Replace("#textname9#", textname9)
            Reportbutton.Caption = SubTitle
            If Reportbutton.Name = "PR_STOCK_SUMMARY" Then
                If textname6 <> "" Then
                    ' The location name is looked up for its Id. An unknown name gives 0, and "
                    ' and 1=0" then makes the report return no rows.
                    Dim Location As Integer = SingleInteger("Select Id from Master_Location where Name='" & textname6.Replace("'", "''") & "'", False)
                    If Location <> 0 Then
                        Query = Query.Replace("#Location#", " and BatchNo in (Select id from Master_batchlist where Location=" & Location & ")")
                    Else
                        Query = Query.Replace("#Location#", " and 1=0")
                    End If
                Else
                    Query = Query.Replace("#Location#", "")
                End If
                If textname5 <> "" Then
                    ' The narration is compared in upper case, which makes the match ignore letter
                    ' case.
                    Query = Query.Replace("#Narration#", " and BatchNo in (Select id from Master_batchlist where UPPER(BDescription) ='" & textname5.ToUpper.Replace("'", "''") & "')")
                Else
                    Query = Query.Replace("#Narration#", "")
                End If
            End If
            GSTR_1_B_(Query, Num, NumTot, SubTitle, dtt, G_Sort, G_Filter)
            ' Kept so Refresh can rebind the same supplied table; when it is Nothing, the query
            ' runs again.
            RefDTT = (dtt)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Rep_GridAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rep_GridAdjust.Click
        ' The layout editor is loaded and filled by direct calls before ShowDialog, for the grid
        ' named after the report. Its result is not used.
        Dim AdjustForm As New Rep_Gridadjust()
        AdjustForm.GridName.Text = DGV.AccessibleName
        AdjustForm.Rep_Type = "Rep_Grid"
        AdjustForm.Tag = "grid"
        AdjustForm.Rep_Gridadjust_Load(sender, e)
        AdjustForm.BTN_SHOW_Click(sender, e)
        If AdjustForm.ShowDialog = Windows.Forms.DialogResult.OK Then
        End If
    End Sub

    Private Sub Rep_GridUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rep_GridUpdate.Click
        ' Passes the view and the report name to Grid_Template_Update_Dev.
        Grid_Template_Update_Dev(GridView1, Reportbutton.Name)
    End Sub
    Private Sub BTN_Option_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Option.ItemClick
        Try
            Report_Dialog.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.ItemClick
        Try
            Dim TMP() As String = RefQuery.Split("$")

            ' Reuses the already substituted Query, so option values changed since the last
            ' Report_Click are not applied.
            GSTR_1_B_(Query, Num, NumTot, SubTitle, RefDTT, G_Sort, G_Filter)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoTo_EDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salesreturn.Click, Purchasereturn.Click, Billclear.Click, Openingstock.Click, EditProduct.Click, Sales.Click, EditAccount.Click, Purchase.Click, EditHistory.Click
        ' The clicked menu item's Name picks the target screen, and the focused cell's value is
        ' passed as the record id.
        Dim GoMenu As String = sender.Name
        Dim MasterID As String = GridView1.GetFocusedValue
        Goto_Info(GoMenu, MasterID, 0, 0)

    End Sub
    Private Sub MASTER_REPORT2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both date pickers are limited to MAINFORM.ValidDate. Any failure, such as a date
            ' that does not convert, leaves the limits unchanged.
            Tfromdate.MaxDate = Format(CDate(MAINFORM.ValidDate), "yyyy-MM-dd")
            Ttodate.MaxDate = Format(CDate(MAINFORM.ValidDate), "yyyy-MM-dd")
        Catch ex As Exception
        End Try
        BTN_Option.Tag = Nothing
        Report_Load(Nothing, Nothing)
    End Sub

    Private Sub BTNExport_Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BTN_ExpPDF.ItemClick, Btn_ExpExcelX.ItemClick, BTN_ExpExcel.ItemClick, BTN_ExpToText.ItemClick
        Dim FDG As New SaveFileDialog
        Dim EXP_PAth As String
        EXP_PAth = e.Item.Name
        ' The filter and default extension shown in the save dialog depend on which export item
        ' was clicked.
        If EXP_PAth = BTN_ExpPDF.Name Then
            FDG.Filter = "PDF Document | *.pdf"
            FDG.DefaultExt = "pdf"
        ElseIf EXP_PAth = BTN_ExpExcel.Name Then
            FDG.Filter = "Excel Work Book | *.xls"
            FDG.DefaultExt = "xls"
        ElseIf EXP_PAth = Btn_ExpExcelX.Name Then
            FDG.Filter = "Excel Work Book | *.xlsx"
            FDG.DefaultExt = "xlsx"
        ElseIf EXP_PAth = BTN_ExpToText.Name Then
            FDG.Filter = "Text File| *.txt"
            FDG.DefaultExt = "txt"
        End If
        If FDG.ShowDialog = Windows.Forms.DialogResult.OK Then
            If EXP_PAth = BTN_ExpPDF.Name Then
                ' The extension is appended unless the chosen name already ends with it, so
                ' "sales" is saved as "sales.pdf".
                DGV.ExportToPdf(If(FDG.FileName.ToLower.EndsWith(".pdf"), FDG.FileName, FDG.FileName & ".pdf"))
            ElseIf EXP_PAth = BTN_ExpExcel.Name Then
                DGV.ExportToXls(If(FDG.FileName.ToLower.EndsWith(".xls"), FDG.FileName, FDG.FileName & ".xls"))
            ElseIf EXP_PAth = Btn_ExpExcelX.Name Then
                DGV.ExportToXlsx(If(FDG.FileName.ToLower.EndsWith(".xlsx"), FDG.FileName, FDG.FileName & ".xlsx"))
            ElseIf EXP_PAth = BTN_ExpToText.Name Then
                DGV.ExportToText(If(FDG.FileName.ToLower.EndsWith(".txt"), FDG.FileName, FDG.FileName & ".txt"))
            End If
        End If
    End Sub
    Private Sub GridView1_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Dim view As GridView = TryCast(sender, GridView)
        ' Group and other non-data rows keep their default indicator. Data rows show their 1-based
        ' visible position, so visible index 0 shows "1".
        If view.IsDataRow(e.RowHandle) Then
            e.Info.DisplayText = (view.GetVisibleIndex(e.RowHandle) + 1).ToString
            ' Clears the indicator glyph so only the number is drawn.
            e.Info.ImageIndex = -1
        End If
    End Sub
    Private Sub GridView1_CustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        If e.Column.FieldName = "SNo" And e.IsGetData Then
            ' SNo gets the row handle, which starts at 0 and can differ from the number drawn in
            ' the indicator.
            e.Value = GridView1.GetRowHandle(e.ListSourceRowIndex)
        End If
    End Sub
    Public Sub Addtable()
        ' Cleared first because Report_Load calls this on every run, and each call adds the same
        ' keys again.
        List.Clear()
        ' Keys are a prefix plus a field name: L for the label, T for the editor and P for the
        ' panel. LoadDialog builds these keys from the spec lines.
        List.Add("Lquick", LQuick)
        List.Add("Lfromdate", Lfromdate)
        List.Add("Ltodate", Ltodate)
        List.Add("Ltextname1", Ltextname1)
        List.Add("Ltextname2", Ltextname2)
        List.Add("Ltextname3", Ltextname3)
        List.Add("Ltextname4", Ltextname4)
        List.Add("Ltextname5", Ltextname5)
        List.Add("Ltextname6", Ltextname6)
        List.Add("Ltextname7", Ltextname7)
        List.Add("Ltextname8", Ltextname8)
        List.Add("Ltextname9", Ltextname9)
        List.Add("Tquick", TQuick)
        List.Add("Tfromdate", Tfromdate)
        List.Add("Ttodate", Ttodate)
        List.Add("Ttextname1", Ttextname1)
        List.Add("Ttextname2", Ttextname2)
        List.Add("Ttextname3", Ttextname3)
        List.Add("Ttextname4", Ttextname4)
        List.Add("Ttextname5", Ttextname5)
        List.Add("Ttextname6", Ttextname6)
        List.Add("Ttextname7", Ttextname7)
        List.Add("Ttextname8", Ttextname8)
        List.Add("Ttextname9", Ttextname9)
        List.Add("Pquick", PQuick)
        List.Add("Pfromdate", Pfromdate)
        List.Add("Ptodate", Ptodate)
        List.Add("Ptextname1", Ptextname1)
        List.Add("Ptextname2", Ptextname2)
        List.Add("Ptextname3", Ptextname3)
        List.Add("Ptextname4", Ptextname4)
        List.Add("Ptextname5", Ptextname5)
        List.Add("Ptextname6", Ptextname6)
        List.Add("Ptextname7", Ptextname7)
        List.Add("Ptextname8", Ptextname8)
        List.Add("Ptextname9", Ptextname9)
    End Sub
    Private Sub MASTER_REPORT2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Drops the stored control references when the form closes.
        List.Clear()
    End Sub

    Private Sub MASTER_REPORT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'O For Ok
        If My.Computer.Keyboard.CtrlKeyDown Then
            ' Ctrl+O sets DialogResult to OK, which ends the form when it was opened with
            ' ShowDialog.
            If e.KeyCode = Keys.O Then DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
    Private Sub Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The option spec always comes from the current report button.
        Dia_String = Reportbutton.AccessibleName
        Try
            companyname.Text = MAINFORM.CompanyName.Caption
            Username.Text = MAINFORM.Username.Caption
        Catch ex As Exception

        End Try
        ' The map must be filled before LoadDialog, which finds controls only through it.
        Addtable()
        LoadDialog()
    End Sub
    Public Sub LoadDialog()
        Try
            Dim temp() As String
            Dim i As Integer
            Dim TStr As String
            Dim Load_Value() As String
            Dim BreakNo As String
            Dim PanelShown As Boolean
            ' Every panel is hidden first, so only the ones named in the spec are shown.
            PQuick.Visible = False
            Pfromdate.Visible = False
            Ptodate.Visible = False
            For i = 1 To 9
                List("Ptextname" & i).visible = False
            Next

            ' The spec is one entry per carriage-return line. A spec with no line break counts as
            ' nothing to ask, so the dialog closes with OK straight away.
            temp = Dia_String.Split(Chr(13))
            If temp.Length - 1 = 0 Then
                DialogResult = Windows.Forms.DialogResult.OK : Close() : Exit Sub
            End If
            PanelShown = False
            For i = 0 To temp.Length - 1
                TStr = temp(i).ToString
                ' Each line is "$"-separated: field 0 is the control key, 1 the editor's
                ' AccessibleDescription, 2 the label text and 3 a flag where 0 means hidden. A
                ' line with fewer than four fields throws, and the empty Catch then skips that
                ' line and every line after it.
                Load_Value = TStr.Split("$")
                ' After Set_removechar the key must match a suffix used in Addtable, such as
                ' "fromdate" or "textname3". Keys that match nothing are ignored.
                BreakNo = Set_removechar(Load_Value(0))

                If Val(Load_Value(3)) = 0 Then
                    If List.Contains("P" & BreakNo) Then List("P" & BreakNo).visible = False
                Else
                    If List.Contains("P" & BreakNo) Then
                        List("P" & BreakNo).visible = True
                        List("L" & BreakNo).text = Load_Value(2)
                        ' The character "আ" in the stored text is turned back into a single quote.
                        List("T" & BreakNo).AccessibleDescription = Load_Value(1).ToString.Replace("আ", "'")
                        PanelShown = True
                    End If
                End If
            Next
            ' If the spec shows no panel, OK is set so callers can go on without asking the user
            ' anything.
            If PanelShown = False Then DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception

        Finally

        End Try

    End Sub

    
End Class
