' Runs a configurable report form. Reportbutton's Tag supplies a SQL template and its
' AccessibleDescription a "~"-separated layout spec. On load, Report_Click asks for parameters
' through Rep_Dialog, fills the template with OptionValue and hands it to GSTR_1_B_, which loads
' the data into the grid. GridAdjust then applies stored column widths and visibility, alignment
' and sum footers, and for some report names writes running totals or groups rows, leaving a
' balance line in ConFormat. Print_Setup uses that line as the page header and the spec's
' orientation part for the page, while the Option button reruns Report_Click with the previous
' values prefilled.
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
#Region "Practice"
#End Region

Public Class MASTER_REPORT
    Dim OnlineCompanyID As Integer = 0
    Dim U_Entry As Decimal = 0 'For the Case of Updating a Record'
    Dim L_Entry As Decimal = 0 'For the Case of Updating a Record'
    Dim C_Row As Integer = 0

    ''' <summary>
    ''' Start and end dates in yyyy-MM-dd form, filled by OptionDialog and put into the SQL template
    ''' unquoted by OptionValue.
    ''' </summary>
    Dim fromDate As String = ""
    Dim Todate As String = ""
    Dim ProcessType As String = ""
    ''' <summary>
    ''' Table most recently bound to the grid by GSTR_1_B_; GridAdjust declares its own local Dt for
    ''' layout rows, which hides this one inside that method.
    ''' </summary>
    Dim Dt As New DataTable
    Dim TaxString As String = ""
    Public SubTitle As String = ""
    ''' <summary>
    ''' Text printed as the grid's page header; GridAdjust sets it to "Balance:" or "Stock:" plus
    ''' the final running total, and for other reports it keeps whatever value it had before.
    ''' </summary>
    Dim ConFormat As String = ""

    Dim ValueColumns As String = ""
    ''' <summary>
    ''' Nine free-text parameters from Rep_Dialog; each replaces its #textnameN# placeholder, with
    ''' quotes doubled in the SQL and as typed in the subtitle.
    ''' </summary>
    Dim textname1 As String = ""
    Dim textname2 As String = ""
    Dim textname3 As String = ""
    Dim textname4 As String = ""
    Dim textname5 As String = ""
    Dim textname6 As String = ""
    Dim textname7 As String = ""
    Dim textname8 As String = ""
    Dim textname9 As String = ""
    ''' <summary>
    ''' The same dates as fromDate and Todate but in dd/MM/yyyy form, used only for the subtitle
    ''' shown as the report caption.
    ''' </summary>
    Dim fromdateV As String = ""
    Dim todateV As String = ""
    Dim Report_Name As String = ""

    Public Invoicevalue As String = ""


    Public GST_Condition As String = ""
#Region "PrintSetup"
    ''' <summary>
    ''' Builds an A4 print preview of the grid. The page header's three slots are left, center and
    ''' right, and only the center has text: the company name, address, city and current report
    ''' caption, separated by blank lines. The footer center shows page numbers. ConFormat becomes
    ''' the grid's RTF page header, so the total left by GridAdjust appears on printed pages.
    ''' </summary>
    Sub Print_Setup()
        Me.GridView1.OptionsPrint.RtfPageHeader = ConFormat
        Me.GridView1.OptionsPrint.RtfPageFooter = ""
        Dim company_caption As String = System.String.Empty
        ' DevExpress replaces the two # marks with the current page number and the page count.
        Dim textRight As String = "[Page # of Pages #]"
        Dim time_info As String = System.String.Empty
        Dim report As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())
        report.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(report, DevExpress.XtraPrintingLinks.PrintableComponentLinkBase).Component = Me.GridView1.GridControl

        Dim statusbarLocation As New SizeF(827, 1100)
        Dim header As PageHeaderFooter = CType(report.PageHeaderFooter, PageHeaderFooter)
        header.Header.Content.Clear()
        header.Header.Content.AddRange(New String() {company_caption, MAINFORM.CompanyName.Caption.ToUpper + vbCrLf + vbCrLf + MAINFORM.Address + vbCrLf + vbCrLf + MAINFORM.City + vbCrLf + vbCrLf + Reportbutton.Caption, time_info})
        header.Header.Font = Reportname.ItemAppearance.Normal.Font

        header.Footer.Content.AddRange(New String() {company_caption, textRight, time_info})
        header.Footer.LineAlignment = BrickAlignment.Near
        ' Any value other than exactly "Landscape" gives portrait; an exception here is ignored
        ' and the preview still opens.
        Try
            If DGV.AccessibleDescription = "Landscape" Then
                report.Landscape = True
            Else
                report.Landscape = False
            End If
        Catch ex As Exception

        End Try
        report.ShowPreview()
    End Sub
    ''' <summary>
    ''' Applies the same orientation rule as Print_Setup to the printing system the grid passes in
    ''' when printing starts.
    ''' </summary>
    Private Sub GridView1_PrintInitialize(sender As Object, e As DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs)
        Dim print As PrintingSystemBase = e.PrintingSystem
        If DGV.AccessibleDescription = "Landscape" Then
            print.PageSettings.Landscape = True
        Else
            print.PageSettings.Landscape = False
        End If
    End Sub
    Private Sub BTN_Print_Click(sender As Object, e As EventArgs) Handles BTN_Print.ItemClick
        Print_Setup()
    End Sub
#End Region
    ''' <summary>
    ''' Applies the layout after the grid is bound. Rows from GridAdjustment for the current report
    ''' name, ordered by Display_At, are matched to grid columns by position, so the first row sets
    ''' column 0, the second column 1, and so on, whatever its Field says. Num and NumTOT are comma
    ''' lists of column indexes. Any failure outside the inner Try blocks ends the method silently,
    ''' so the later steps are skipped.
    ''' </summary>
    Sub GridAdjust(ByVal Num As String, NumTOT As String, G_Sort As String, G_Filter As String)
        Dim N As Integer
        Dim C As Integer
        Dim Dt As New DataTable
        Try
            Dt = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Reportbutton.Name & "' Order By Display_At")
            GridView1.Appearance.HeaderPanel.Font = Reportname.ItemAppearance.Normal.Font
            GridView1.Appearance.Row.Font = New System.Drawing.Font(Reportname.Font, FontStyle.Regular)
            GridView1.Appearance.FooterPanel.Font = Reportname.ItemAppearance.Normal.Font
            For C = 0 To Dt.Rows.Count - 1
                Try
                    GridView1.Columns(C).Width = Val(Dt.Rows(C).Item(1))
                    ' Visiblity falls back to True in the query when null; if the stored text
                    ' cannot convert to Boolean, that column keeps only its new width.
                    GridView1.Columns(C).Visible = Dt.Rows(C).Item(2)
                Catch ex As Exception
                End Try

            Next

            ' Columns listed in Num get far image alignment; empty entries are skipped, and Val
            ' turns a non-number into 0, so such an entry affects column 0.
            Dim Num1() As String = Num.Split(",")
            For C = 0 To Num1.Length - 1
                Try
                    If Num1(C) = "" Then Continue For
                    N = Val(Num1(C))
                    GridView1.Columns(N).ImageAlignment = StringAlignment.Far

                Catch ex As Exception
                End Try
            Next

            ' Columns listed in NumTOT show a footer sum formatted as currency with two decimals;
            ' a bad index skips only that entry.
            Dim Num2() As String = NumTOT.Split(",")
            For C = 0 To Num2.Length - 1
                Try
                    If Num2(C) = "" Then Continue For
                    N = Val(Num2(C))
                    GridView1.Columns(N).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    GridView1.Columns(N).SummaryItem.DisplayFormat = "{0:c2}"

                Catch ex As Exception
                End Try
            Next
            Dim EC As Boolean = False
            ' In the account ledger, columns 4 and 5 are summed over every row except the last,
            ' and column 6 becomes a running total. The last row is then overwritten with the
            ' three totals, so its own values are never counted. Example: column 6 holds 100, -30,
            ' 50 and then the last row; the rows become 100, 70, 120, the last row gets 120, and
            ' the header reads Balance:120.
            If Reportbutton.Name = "AC_ACCOUNTLEDGER" Then
                Dim TOT1 As Decimal = 0
                Dim TOT2 As Decimal = 0
                Dim TOT3 As Decimal = 0

                For C = 0 To GridView1.RowCount - 2
                    TOT1 = TOT1 + Val(GridView1.GetRowCellValue(C, GridView1.Columns(4)))
                    TOT2 = TOT2 + Val(GridView1.GetRowCellValue(C, GridView1.Columns(5)))
                    TOT3 = TOT3 + Val(GridView1.GetRowCellValue(C, GridView1.Columns(6)))

                    GridView1.SetRowCellValue(C, GridView1.Columns(6), TOT3)
                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(4), TOT1)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), TOT2)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(6), TOT3)
                ConFormat = "Balance:" & TOT3

            End If
            ' Bank and cash books use the same running-total scheme one column to the left:
            ' columns 3 and 4 are summed, column 5 runs, and the last row gets the totals.
            If Reportbutton.Name = "AC_BANK_BOOK" Or Reportbutton.Name = "AC_CASH_BOOK" Then
                Dim TOT1 As Decimal = 0
                Dim TOT2 As Decimal = 0
                Dim TOT3 As Decimal = 0

                For C = 0 To GridView1.RowCount - 2
                    TOT1 = TOT1 + Val(GridView1.GetRowCellValue(C, GridView1.Columns(3)))
                    TOT2 = TOT2 + Val(GridView1.GetRowCellValue(C, GridView1.Columns(4)))
                    TOT3 = TOT3 + Val(GridView1.GetRowCellValue(C, GridView1.Columns(5)))

                    GridView1.SetRowCellValue(C, GridView1.Columns(5), TOT3)
                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(3), TOT1)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(4), TOT2)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), TOT3)
                ConFormat = "Balance:" & TOT3

            End If
            ' Grouped reports set EC so that the final MoveLast is skipped; the trial balance
            ' groups by column 1 without setting EC, so it still moves to the last row.
            If Reportbutton.Name = "AC_GROUP_LEDGER" Then
                Me.GridView1.Columns(2).Group()
                GridView1.OptionsView.ShowGroupPanel = False
                EC = True
            End If
            If Reportbutton.Name = "AC_TRIAL_BALANCE" Then
                Me.GridView1.Columns(1).Group()
                GridView1.OptionsView.ShowGroupPanel = False
            End If
            ' The stock ledger includes the last row in the running total of column 8 and then
            ' writes that same total to it again. Example: 10, 5, -3 become 10, 15, 12, and the
            ' header reads Stock:12.
            If Reportbutton.Name = "PR_STOCK_LEDGER" Then
                Dim TOT1 As Decimal = 0
                Dim TOT2 As Decimal = 0
                Dim TOT3 As Decimal = 0
                For C = 0 To (GridView1.RowCount - 1)
                    TOT3 = TOT3 + Val(GridView1.GetRowCellValue(C, GridView1.Columns(8)))
                    GridView1.SetRowCellValue(C, GridView1.Columns(8), TOT3)
                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(8), TOT3)
                ConFormat = "Stock:" & TOT3
            End If
            If Reportbutton.Name = "SI_TANK_SALES_STOCK_REPORT" Then
                Me.GridView1.Columns(1).Group()
                GridView1.OptionsView.ShowGroupPanel = False
                EC = True
            End If
            ' Moves focus to the last row, which is where the ledger and book reports put their
            ' totals.
            If EC = False Then
                GridView1.MoveLast()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns the part of the value before its first character that IsNumeric accepts; for
    ''' "INV12to20" that is "INV". A value with no digit, or an empty one, returns "" because the
    ''' loop then falls through to the final Return.
    ''' </summary>
    Function GetString(ByVal str As Object) As String
        GetString = ""
        For i As Integer = 0 To str.ToString.Length - 1
            If IsNumeric(str(i)) = False Then
                GetString = GetString & str(i)
            Else
                Exit Function
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Turns a range typed as prefix, start, "to", end into a SQL condition on VNo. For "INV12to20"
    ''' the prefix is "INV", the rest "12to20" becomes "12~20", and the result is ( VNo Like 'INV%'
    ''' And Dbo.removechar(VNo) Between 12 And 20 ). The match on "to" ignores case because the text
    ''' is lowered first. Without a "to" part the split has only one element, the index fails, and
    ''' "" is returned.
    ''' </summary>
    Function BilltoBill(ByVal Str As Object) As String
        Dim STRBilltoBill() As String
        Dim Vno As String
        Try
            Vno = GetString(Str)
            ' Removes every occurrence of the prefix, not just the leading one, before the range
            ' is split.
            If Vno <> "" Then Str = Str.Replace(Vno, "")
            Str = Str.ToString.ToLower.Replace("to", "~")
            STRBilltoBill = Str.ToString.ToLower.Split("~")
            ' Single quotes in the prefix are doubled, and Val keeps only each bound's leading
            ' number, so text such as "abc" gives 0.
            BilltoBill = " ( VNo Like '" & Vno.Replace("'", "''") & "%' And  Dbo.removechar(VNo) Between " & Val(STRBilltoBill(0)) & " And " & Val(STRBilltoBill(1)) & " ) "
        Catch ex As Exception
            BilltoBill = ""
        End Try


    End Function
    ''' <summary>
    ''' Fills the SQL template's placeholders. Dates are inserted as stored (yyyy-MM-dd), while text
    ''' values have single quotes doubled so they can sit inside quotes in the template.
    ''' #BillToBill# is built by BilltoBill from the unescaped textname2, and BilltoBill escapes its
    ''' own prefix. When BilltoBill gives nothing, ''='' is inserted, a condition that matches every
    ''' row.
    ''' </summary>
    Function OptionValue(ByVal Str As String) As String
        Str = Str.Replace("#fromdate#", fromDate).Replace("#todate#", Todate)
        Str = Str.Replace("#textname1#", SqlLiteralText(textname1))
        Str = Str.Replace("#textname2#", SqlLiteralText(textname2))
        Str = Str.Replace("#textname3#", SqlLiteralText(textname3))
        Str = Str.Replace("#textname4#", SqlLiteralText(textname4))
        Str = Str.Replace("#textname5#", SqlLiteralText(textname5))
        Str = Str.Replace("#textname6#", SqlLiteralText(textname6))
        Str = Str.Replace("#textname7#", SqlLiteralText(textname7))
        Str = Str.Replace("#textname8#", SqlLiteralText(textname8))
        Str = Str.Replace("#textname9#", SqlLiteralText(textname9))

        If Str.Contains("#BillToBill#") = True Then
            Dim BT As String = BilltoBill(textname2)
            If BT = "" Then BT = "''=''"
            Str = Str.Replace("#BillToBill#", BT)
        End If
        Return Str
    End Function
    ''' <summary>
    ''' Nothing becomes an empty string, so an unset parameter fills its placeholder with empty
    ''' text.
    ''' </summary>
    Private Function SqlLiteralText(ByVal Value As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Loads the report data and lays out the grid. A supplied table is bound as is; otherwise Str
    ''' is run through Get_Datatable. The grid is bound either way and GridAdjust then runs, so
    ''' layout, totals and header text follow each load. It always returns Nothing, and the results
    ''' are kept in Dt and the grid.
    ''' </summary>
    Function GSTR_1_B_(ByVal Str As String, ByVal Num As String, NumTOT As String, STitle As String, dtt As DataTable, G_Sort As String, G_Filter As String) As DataTable
        Try
            ValueColumns = ""
            LStatus.Tag = ""
            Dim BCol As String = ""
            ' Copies into DGV.Name the orientation part that Report_Click stored in
            ' AccessibleDescription.
            DGV.Name = DGV.AccessibleDescription
            If dtt Is Nothing Then
                Dt = Get_Datatable(Str)
                ' A failed query gives Nothing (the reason goes to the error file) and empties the grid.
                If Dt Is Nothing Then MessageBox.Show("The report could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dt = dtt
            End If
            DGV.DataSource = Dt
            GridAdjust(Num:=Num, NumTOT:=NumTOT, G_Sort:=G_Sort, G_Filter:=G_Filter)
        Catch ex As Exception
            MessageBox.Show("The report could not be loaded: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Collects report parameters. "Refresh" skips the dialog and keeps the stored values; "Option"
    ''' prefills the dialog with them, and any other value shows the dialog with its own defaults.
    ''' Only OK copies the values back, storing each date twice, as yyyy-MM-dd for SQL and
    ''' dd/MM/yyyy for the subtitle. Cancel leaves every field as it was, so the report still reruns
    ''' with the previous parameters, which are empty strings on first load.
    ''' </summary>
    Sub OptionDialog(ByVal str As String, Obj As String)
        Try
            If Obj = "Refresh" Then Exit Sub
            Using Dlg As New Rep_Dialog
            Dlg.Dia_String = str
            If Obj = "Option" Then
                Dlg.Tfromdate.Value = fromDate
                Dlg.Ttodate.Value = Todate
                Dlg.Ttextname1.Text = textname1
                Dlg.Ttextname2.Text = textname2
                Dlg.Ttextname3.Text = textname3
                Dlg.Ttextname4.Text = textname4
                Dlg.Ttextname5.Text = textname5
                Dlg.Ttextname6.Text = textname6
                Dlg.Ttextname7.Text = textname7
                Dlg.Ttextname8.Text = textname8
                Dlg.Ttextname9.Text = textname9
            End If
            If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                fromDate = Format(Dlg.Tfromdate.Value, "yyyy-MM-dd")
                Todate = Format(Dlg.Ttodate.Value, "yyyy-MM-dd")
                fromdateV = Format(Dlg.Tfromdate.Value, "dd/MM/yyyy")
                todateV = Format(Dlg.Ttodate.Value, "dd/MM/yyyy")
                textname1 = Dlg.Ttextname1.Text
                textname2 = Dlg.Ttextname2.Text
                textname3 = Dlg.Ttextname3.Text
                textname4 = Dlg.Ttextname4.Text
                textname5 = Dlg.Ttextname5.Text
                textname6 = Dlg.Ttextname6.Text
                textname7 = Dlg.Ttextname7.Text
                textname8 = Dlg.Ttextname8.Text
                textname9 = Dlg.Ttextname9.Text
                ' Leaving from inside Using still disposes the dialog.
                Exit Sub
            End If
            End Using
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs the report described by Reportbutton. Its AccessibleDescription must hold at least five
    ''' "~"-separated parts: alignment columns, total columns, orientation, a sort part after "Sort"
    ''' and a filter part after "Filter". For example, 4,5~4,5~Landscape~Sort~Filter gives "4,5" for
    ''' both lists, landscape, and an empty sort and filter. With fewer parts the indexing throws
    ''' and the handler exits quietly without loading. The sender is kept so the Option button can
    ''' rerun the report.
    ''' </summary>
    Private Sub Report_Click(ByVal sender As Object, ByVal e As System.EventArgs, Optional ByVal Obj As String = "", Optional dtt As DataTable = Nothing)
        Try


            U_Entry = 0
            Dim SQL As String = Reportbutton.Tag
            Dim Num As String = Reportbutton.AccessibleDescription.Split("~")(0)
            Dim NumTOT As String = Reportbutton.AccessibleDescription.Split("~")(1)
            DGV.AccessibleDescription = Reportbutton.AccessibleDescription.Split("~")(2)
            Dim G_Sort As String = Reportbutton.AccessibleDescription.Split("~")(3).Replace("Sort", "")
            Dim G_Filter As String = Reportbutton.AccessibleDescription.Split("~")(4).Replace("Filter", "")
            SubTitle = Reportbutton.Description
            Dim Report_Caption As String = Reportbutton.AccessibleName
            Report_Name = Reportbutton.Name
            DGV.AccessibleName = Reportbutton.Name
            OptionDialog(Report_Caption, Obj)
            BTN_Option.Tag = sender
            SQL = OptionValue(SQL)

            ' Subtitle placeholders take the dd/MM/yyyy dates and the text values unescaped; the
            ' result becomes Reportbutton.Caption, which Print_Setup prints in the header.
            SubTitle = SubTitle.Replace("#fromdate#", fromdateV).Replace("#todate#", todateV)
            SubTitle = SubTitle.Replace("#textname1#", textname1)
            SubTitle = SubTitle.Replace("#textname2#", textname2)
            SubTitle = SubTitle.Replace("#textname3#", textname3)
            SubTitle = SubTitle.Replace("#textname4#", textname4)
            SubTitle = SubTitle.Replace("#textname5#", textname5)
            SubTitle = SubTitle.Replace("#textname6#", textname6)
            SubTitle = SubTitle.Replace("#textname7#", textname7)
            SubTitle = SubTitle.Replace("#textname8#", textname8)
            SubTitle = SubTitle.Replace("#textname9#", textname9)
            Reportbutton.Caption = SubTitle
            GSTR_1_B_(Str:=SQL, Num:=Num, NumTOT:=NumTOT, STitle:=SubTitle, dtt:=dtt, G_Sort:=G_Sort, G_Filter:=G_Filter)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the layout editor for the current report's grid name, running its load and show steps
    ''' first so it opens already filled; the dialog result is not used.
    ''' </summary>
    Private Sub Rep_GridAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rep_GridAdjust.Click
        Dim Dlg As New Rep_Gridadjust
        Dlg.GridName.Text = DGV.AccessibleName
        Dlg.Rep_Type = "Rep_Grid"
        Dlg.Tag = "grid"
        Dlg.Rep_Gridadjust_Load(sender, e)
        Dlg.BTN_SHOW_Click(sender, e)
        If Dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
        End If
    End Sub
    ''' <summary>
    ''' Passes the view and the report name, the same name GridAdjust uses to read GridAdjustment.
    ''' </summary>
    Private Sub Rep_GridUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rep_GridUpdate.Click
        Grid_Template_Update_Dev(GridView1, Reportbutton.Name)
    End Sub

    ''' <summary>
    ''' A Nothing Tag means no report has run yet; otherwise the report reruns with the dialog
    ''' prefilled and no preloaded table, so the SQL is queried again.
    ''' </summary>
    Private Sub BTN_Option_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Option.ItemClick
        Try
            If BTN_Option.Tag Is Nothing Then Exit Sub
            Report_Click(BTN_Option.Tag, e, Obj:="Option")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.ItemClick
    End Sub
    Private Sub GoTo_EDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditProduct.Click, Sales.Click, Salesreturn.Click, Purchase.Click, Purchasereturn.Click, Billclear.Click, Openingstock.Click, EditAccount.Click
    End Sub
    ''' <summary>
    ''' Clears the Option target, then runs the report once with no mode, so the parameter dialog
    ''' opens with its own defaults.
    ''' </summary>
    Private Sub MASTER_REPORT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BTN_Option.Tag = Nothing
        Report_Click(sender, e)
    End Sub
    Private Sub BTNExport_Click(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BTN_ExpExcel.ItemClick, BTN_ExpPDF.ItemClick, BTN_ExpToText.ItemClick, Btn_ExpExcelX.ItemClick
        ' The clicked item is identified by its Name, and the dialog adds the matching extension
        ' to the chosen file name.
        Dim SL As New SaveFileDialog, ID As String = e.Item.Name
        If ID = BTN_ExpPDF.Name Then
            SL.Filter = "PDF Document | *.pdf"
            SL.DefaultExt = "pdf"
        ElseIf ID = BTN_ExpExcel.Name Then
            SL.Filter = "Excel Work Book | *.xls"
            SL.DefaultExt = "xls"
        ElseIf ID = Btn_ExpExcelX.Name Then
            SL.Filter = "Excel Work Book | *.xlsx"
            SL.DefaultExt = "xlsx"
        ElseIf ID = BTN_ExpToText.Name Then
            SL.Filter = "Text File| *.txt"
            SL.DefaultExt = "txt"
        End If
        ' Cancelling the dialog exports nothing; otherwise the chosen format is written from the
        ' grid to the selected path.
        If SL.ShowDialog = Windows.Forms.DialogResult.OK Then
            If ID = BTN_ExpPDF.Name Then

                DGV.ExportToPdf(SL.FileName)
            ElseIf ID = BTN_ExpExcel.Name Then
                DGV.ExportToXls(SL.FileName)

            ElseIf ID = Btn_ExpExcelX.Name Then
                DGV.ExportToXlsx(SL.FileName)
            ElseIf ID = BTN_ExpToText.Name Then
                DGV.ExportToText(SL.FileName)
            End If

        End If


    End Sub

    ''' <summary>
    ''' SNo gets the row handle the view gives each data source row, so the numbering follows the
    ''' view's current order rather than the source index.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData

        If e.Column.FieldName = "SNo" And e.IsGetData Then
            e.Value = GridView1.GetRowHandle(e.ListSourceRowIndex)
        End If

    End Sub
End Class
