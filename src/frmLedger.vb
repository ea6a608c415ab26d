''' <summary>
''' Shows a ledger for the account named in RefName between two dates. Load and Button1 set the date
''' range and call LoadData, which builds one SQL query (an opening-balance row plus each movement),
''' binds the result to GRID and then calls GridAdjust. GridAdjust applies the saved column layout
''' and sets footer sums. It turns each row's net amount into a running balance and stores the
''' closing figure in ConFormat, which Print_Setup uses as the page header. The print orientation is
''' stored as a GridAdjustment row keyed by the form caption plus "_Orientation". LoadSettings and
''' the menu handler write it into a menu caption, which Print_Setup later reads.
''' </summary>
Public Class frmLedger

    Dim ConStr As String = ""
    Public RefName As String = "", Types As String = ""
    Dim Fromdate As String = "", Todate As String = ""
    Dim ConFormat As String = ""


    Private Sub frmLedger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Month and day are not zero-padded here, unlike the yyyy-MM-dd format Button1 uses, so a
        ' single-digit month gives a one-digit segment.
        Fromdate = Now.Year & "-" & Now.Month & "-" & "01"
        Todate = Now.Year & "-" & Now.Month & "-" & Now.Day
        tfromdate.Value = Now.Year & "-" & Now.Month & "-" & "01"
        ttodate.Value = Now.Year & "-" & Now.Month & "-" & Now.Day
        LoadData()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Any error is swallowed, which leaves the previous range in place and skips the
            ' reload.
            Fromdate = Format(tfromdate.Value, "yyyy-MM-dd")
            Todate = Format(ttodate.Value, "yyyy-MM-dd")
            LoadData()
        Catch ex As Exception

        End Try
    End Sub

    Sub LoadSettings()
        Try
            ' Print_Setup decides landscape by searching this caption, so the "Orientation:"
            ' prefix plus the stored value is the only record of the setting on the form.
            OrientationToolStripMenuItem.Text = "Orientation:" & General_Class.SingleString("Select Field From GridAdjustment Where  GridName='" & Me.Text & "_Orientation'")
        Catch ex As Exception
        End Try
    End Sub

    Sub LoadData()
        Try
            LoadSettings()

            Reportname.Text = RefName
            ' The outer select reads the derived table VPA built below and renders Date with
            ' CONVERT style 3 (dd/mm/yy). NULL Debit or Credit values are shown as 0.
            ConStr = " SELECT VNo AS VNo, CONVERT(NVARCHAR(256),Date,3) AS _Date,Description,Convert(Decimal (15,2), IsNull(Debit,0)) " &
                        " AS Debit, Convert(Decimal (15,2), IsNull(Credit,0)) AS Credit, VPA.BALANCE AS Balance from ("

            ' The opening row (BreakID '0') carries the sum of Debit minus Credit for every entry
            ' dated before Fromdate. An entry matches either by AccountID through master_Account
            ' or by its own name column. Example: earlier debits of 500 and credits of 200 give an
            ' opening Balance of 300.
            ConStr += " Select '0' As BreakID,VNo,Date,Particular,Account,'OPENING BALANCE : RS.' as Description, Contra,0 as Debit,0 AS Credit ,Amount As Balance From" &
                      " ( Select '0' as VNo,Null As Date,27 As Particular,Null As Account,Null As Contra,IsNull((Select IsNull(SUM(Debit),0)-IsNull(SUM(Credit),0) From S_B_Accountledger Where Date <'#Fromdate#' And (AccountID=(select id from master_Account where name='#Customer#')  or name='#Customer#')),0) As Amount) T"

            ConStr += " union all"
            ' Each movement row (BreakID '1') shows Debit or Credit only when nonzero, uses Contra
            ' as its description and sets Balance to that row's own net. Rows where both amounts
            ' are zero are excluded. Ordering by BreakID keeps the opening row first.
            ConStr += " Select '1', VNo,Date,'' as Particular,AccountID,Contra as Description,Null as Contra, (case when IsNull(Debit,0)<>0.00 then Convert(Decimal(15,2),IsNull(debit,0)) end)," &
                      "(case when IsNull(Credit,0)<>0.00 then Convert(Decimal(15,2),IsNull(Credit,0)) end),Convert(Decimal(15,2),IsNull(Debit,0)-IsNull(Credit,0) )As Balance from S_B_Accountledger al" &
                      " Where Date Between '#Fromdate#' And '#Todate#' and (Accountid=(select id from master_Account where name='#Customer#') or name='#Customer#')  And (Credit<>0 or Debit<>0) ) VPA" &
                      " ORDER BY BreakID,Date,DBO.RemoveChar(VNo)"

            ' Single quotes in RefName are doubled so that a name containing an apostrophe stays
            ' inside its SQL string literal.
            ConStr = ConStr.Replace("#Fromdate#", Fromdate).Replace("#Todate#", Todate).Replace("#Customer#", Replace(RefName, "'", "''"))

            ' By position in the select list, 3, 4 and 5 are Debit, Credit and Balance. NumTOT
            ' limits footer sums to Debit and Credit.
            Dim Num As String = "3,4,5", NumTOT As String = "3,4", G_Sort As String = "Sort1", G_Filter As String = "Filter1"
            GRID.AccessibleDescription = "Portrait"
            Dim Ledgerdt As New DataTable
            Ledgerdt = General_Class.Get_Datatable(ConStr)
            GRID.DataSource = Ledgerdt

            GridAdjust(Num, NumTOT, G_Sort, G_Filter)

        Catch ex As Exception
            ' On failure the grid is emptied so that stale rows from an earlier range are not left
            ' showing.
            GRID.DataSource = Nothing
            MessageBox.Show("Ledger could not be loaded: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Sub GridAdjust(ByVal Num As String, ByVal NumTOT As String, ByVal G_Sort As String, ByVal G_Filter As String)
        Dim grdadjustdt As New DataTable
        Try
            ' Saved rows are read in Display_At order, and row i is applied to grid column i by
            ' position. A NULL Visiblity counts as 'True'.
            grdadjustdt = General_Class.Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Me.Text & "' Order By Display_At")

            DGV.Appearance.HeaderPanel.Font = Reportname.Font
            DGV.Appearance.Row.Font = New Font(Reportname.Font.FontFamily, 9, FontStyle.Regular)
            DGV.Appearance.FooterPanel.Font = Reportname.Font

            Dim i As Integer = 0

            For i = 0 To grdadjustdt.Rows.Count - 1
                ' Each column is wrapped separately, so a settings row with no matching column or
                ' a bad value is skipped without stopping the rest.
                Try
                    DGV.Columns.Item(i).Width = Val(grdadjustdt.Rows(i).Item(1))
                    DGV.Columns(i).Visible = grdadjustdt.Rows(i).Item(2)
                Catch ex As Exception

                End Try
            Next

            ' When Description is hidden, or looking it up throws, the label goes into the
            ' "Product" cell of the first row, the one the query's ORDER BY puts first.
            If DGV.RowCount <> 0 Then
                Try
                    If DGV.Columns("Description").Visible = False Then
                        DGV.SetRowCellValue(0, "Product", "OPENING BALANCE")
                    End If

                Catch ex As Exception
                    DGV.SetRowCellValue(0, "Product", "OPENING BALANCE")
                End Try
            End If

            ' Num holds comma-separated column indexes. Empty entries are skipped, and an index
            ' with no column is ignored by the catch.
            Dim s() As String
            s = Num.Split(",")
            For I1 As Integer = 0 To s.Length - 1
                Try
                    If s(I1) = "" Then Continue For
                    Dim Amt As Integer
                    Amt = Val(s(I1))
                    DGV.Columns(Amt).ImageAlignment = StringAlignment.Far
                Catch ex As Exception
                End Try
            Next

            Dim sTOT() As String
            sTOT = NumTOT.Split(",")
            For I1 As Integer = 0 To sTOT.Length - 1
                Try
                    If sTOT(I1) = "" Then Continue For
                    Dim TotAmt As Integer
                    TotAmt = Val(sTOT(I1))
                    ' {0:c2} shows each footer total as currency with two decimals in the current
                    ' culture.
                    DGV.Columns(TotAmt).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    DGV.Columns(TotAmt).SummaryItem.DisplayFormat = "{0:c2}"
                Catch ex As Exception
                End Try
            Next

            Dim Debit As Decimal = 0, Credit As Decimal = 0, Col8 As Decimal = 0

            ' Each row's Balance is overwritten with the cumulative sum of the per-row nets in
            ' grid order. Example: opening 300, then a debit of 100 (400), then a credit of 250
            ' (150). Because the opening row has zero Debit and Credit, the footer sums cover only
            ' movements.
            For i = 0 To DGV.RowCount - 1
                Debit = Debit + Val(DGV.GetRowCellValue(i, DGV.Columns("Debit")))
                Credit = Credit + Val(DGV.GetRowCellValue(i, DGV.Columns("Credit")))
                Col8 = Col8 + Val(DGV.GetRowCellValue(i, DGV.Columns("Balance")))

                DGV.SetRowCellValue(i, DGV.Columns("Balance"), Col8)
            Next

            ' With more than one row the closing figure is the final running total. With no rows
            ' ConFormat keeps whatever it held before.
            If DGV.RowCount > 1 Then
                ConFormat = "BALANCE:" & Col8
            End If

            If DGV.RowCount = 1 Then
                ConFormat = "BALANCE:" & Val(DGV.GetRowCellValue(0, DGV.Columns("Balance")))
            End If

            ' Focuses the last row, which holds the closing balance.
            DGV.MoveLast()

        Catch ex As Exception
            ' Clearing ConFormat keeps a balance from an earlier load out of the printed header.
            ConFormat = ""
            MessageBox.Show("Ledger balances could not be computed: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BTN_Print_Click(sender As Object, e As EventArgs) Handles BTN_Print.Click
        Print_Setup()
    End Sub

    Sub Print_Setup()
        ' The header text is the closing balance from the most recent GridAdjust, so printing
        ' before any successful load leaves it empty.
        DGV.OptionsPrint.RtfPageHeader = ConFormat
        DGV.OptionsPrint.RtfPageFooter = ""

        Dim ReportHeader As String = String.Empty, PageNo As String = "[Page # of Pages #]", CNAME As String = String.Empty
        ' A fresh link and printing system are made on each print, with A4 paper and DGV's grid
        ' control as the content.
        Dim PrintableComponentLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        PrintableComponentLink1.Component = DGV.GridControl
        Dim DetailReportcustomPageSize As System.Drawing.SizeF = New System.Drawing.SizeF(827.0!, 1100.0!)
        With CType(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
            .Header.Content.Clear()
            ' The three strings fill the left, centre and right header sections. Only the centre
            ' one, holding the company block and the ledger title with both picker dates, has
            ' text.
            .Header.Content.AddRange(New String() {ReportHeader, MAINFORM.CompanyName.Caption.ToUpper & vbCrLf & vbCrLf & MAINFORM.Address & vbCrLf & vbCrLf & MAINFORM.City & vbCrLf & vbCrLf & Reportname.Text & " Ledger from " & tfromdate.Text & " To " & ttodate.Text, CNAME})
            .Header.Font = Reportname.Font
            ' The centre footer pattern is expanded by the printing system into the current page
            ' and total page count.
            .Footer.Content.AddRange(New String() {ReportHeader, PageNo, CNAME})
            .Footer.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Near
        End With
        Try

            ' The caption comes from LoadSettings or from the orientation menu handler. Any
            ' caption without "Landscape" prints portrait.
            If OrientationToolStripMenuItem.Text.Contains("Landscape") Then
                PrintableComponentLink1.Landscape = True
            Else
                PrintableComponentLink1.Landscape = False
            End If

        Catch ex As Exception

        End Try
        PrintableComponentLink1.ShowPreview()
    End Sub

    Private Sub Rep_GridAdjust_Click(sender As Object, e As EventArgs) Handles Rep_GridAdjust.Click
        Dim frmGridadjust As New Rep_Gridadjust
        ' The form caption is the GridName key that GridAdjust reads. The dialog's load and show
        ' handlers are called directly before ShowDialog, so it opens already filled.
        frmGridadjust.GridName.Text = Text
        frmGridadjust.Rep_Type = "Rep_Grid"
        frmGridadjust.Tag = "grid"
        frmGridadjust.Rep_Gridadjust_Load(sender, e)
        frmGridadjust.BTN_SHOW_Click(sender, e)
        If frmGridadjust.ShowDialog() = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Private Sub Rep_GridUpdate_Click(sender As Object, e As EventArgs) Handles Rep_GridUpdate.Click
        ' Passes the grid view together with the form caption, the same key that GridAdjust reads
        ' with.
        General_Class.Grid_Template_Update_Dev(DGV, Me.Text)
    End Sub

    ''' <summary>
    ''' Both menu items share this handler. The sender's text picks Landscape; anything else saves
    ''' Portrait.
    ''' </summary>
    Private Sub LandscapeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LandscapeToolStripMenuItem.Click, PortraitToolStripMenuItem.Click
        Dim Orientation As String = "Portrait", SaveCHK As Boolean = False, txtsingle As String = ""
        If sender.Text.ToString.Contains("Landscape") = True Then Orientation = "Landscape"
        txtsingle = General_Class.SingleString("Select Field From GridAdjustment Where  GridName='" & Me.Text & "_Orientation'")

        ' An empty lookup means no orientation row exists yet, so one is inserted with Width 0.
        ' Otherwise the existing row is updated.
        If txtsingle = "" Then
            SaveCHK = General_Class.Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width)Values('" & Me.Text & "_Orientation','" & Orientation & "',0)")
        Else
            SaveCHK = General_Class.Cmd_Execute("Update GridAdjustment Set Field='" & Orientation & "' Where  GridName='" & Me.Text & "_Orientation'")
        End If

        ' The caption changes only when the save succeeds, so it never shows a setting that was
        ' not stored.
        If SaveCHK = True Then
            OrientationToolStripMenuItem.Text = "Orientation:" & Orientation
        End If
    End Sub

    Private Sub TQuick_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TQuick.SelectedIndexChanged

        ' Only the first character of the item text is read, so items must start with a digit from
        ' 1 to 7. Any other text gives 0, and the pickers stay as they are.
        Dim SelectedIndex As Integer = Val(TQuick.Text.Substring(0, 1))

        If SelectedIndex = 1 Then 'Today
            tfromdate.Value = Date.Today
            ttodate.Value = Date.Today
        ElseIf SelectedIndex = 2 Then ' This Week
            ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so the range runs from Sunday to
            ' Saturday. Example Wednesday (3): from today-3 to today+3.
            Dim TotalDays As Integer = 6
            Dim CurrentDay As Integer = Date.Today.DayOfWeek
            Dim RemainDays As Integer = TotalDays - CurrentDay
            tfromdate.Value = Date.Today.AddDays(0 - CurrentDay)
            ttodate.Value = Date.Today.AddDays(RemainDays)
        ElseIf SelectedIndex = 3 Then 'This month
            ' Example day 10 of a 30-day month: Begindate 9 and TotDays 21, so the range runs from
            ' today-9 (day 1) to today+20 (day 30).
            Dim LastdayOfMonth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim Begindate As Integer = Date.Today.Day - 1
            Dim TotDays As Integer = LastdayOfMonth - Begindate
            tfromdate.Value = Date.Today.AddDays(0 - Begindate)
            ttodate.Value = Date.Today.AddDays(TotDays - 1)
        ElseIf SelectedIndex = 4 Then 'Last day
            tfromdate.Value = Date.Today.AddDays(-1)
            ttodate.Value = Date.Today.AddDays(-1)
        ElseIf SelectedIndex = 5 Then 'Previous Week
            ' To is today-(DayOfWeek+1), the previous Saturday. From is six days before that, the
            ' Sunday. Example Wednesday (3): from today-10 to today-4.
            Dim TotalDays As Integer = 7
            Dim LastRemainDays As Integer = Date.Today.DayOfWeek + 1
            Dim LastBehindDays As Integer = LastRemainDays + TotalDays
            tfromdate.Value = Date.Today.AddDays(0 - LastBehindDays + 1)
            ttodate.Value = Date.Today.AddDays(0 - LastRemainDays)
        ElseIf SelectedIndex = 6 Then 'Past Month
            Try
                Dim Lastmonth As Integer, LimitDays As Integer, RemainDays As Integer
                Dim TotalDays As Integer
                ' To is today-Day, the last day of the previous month, and From steps back
                ' LimitDays-1 more days to its first day. Example: day 10 with a 31-day previous
                ' month gives from today-40 to today-10. In January, Lastmonth is 12, and December
                ' always has 31 days.
                Lastmonth = If(Now.Month = 1, 12, Now.Month - 1)
                LimitDays = DateTime.DaysInMonth(Now.Year, Lastmonth)
                RemainDays = Date.Today.Day + 1
                TotalDays = RemainDays + LimitDays
                tfromdate.Value = Date.Today.AddDays(0 - TotalDays + 2)
                ttodate.Value = Date.Today.AddDays(0 - RemainDays + 1)
            Catch ex As Exception

            End Try

        ElseIf SelectedIndex = 7 Then 'Financial Year
            Try
                ' Only the first Master_Company row is used, with Startdate in column 0 and
                ' Enddate in column 1. A missing row or a bad value ends in the warning.
                Dim dt As DataTable = General_Class.Get_Datatable("Select Startdate,Enddate From Master_Company")
                Using dt
                    Dim FYEnd As Date = dt.Rows(0).Item(1)
                    tfromdate.Value = dt.Rows(0).Item(0)
                    ttodate.Value = FYEnd
                End Using
            Catch ex As Exception
                MessageBox.Show("Financial year dates could not be loaded: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Finally
            End Try
        End If
    End Sub


End Class
