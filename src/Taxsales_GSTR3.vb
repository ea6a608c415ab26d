''' <summary>
''' Builds a monthly GST summary grid from the GSTR1B sales table and the GSTR2B purchase table, for
''' the month picked with the month button. A click on the report button runs the query and lays out
''' empty grid rows on the UI thread. A background worker then copies the query's values into those
''' rows, while a timer shows progress from the U_Entry and L_Entry counters. The DataTable Dt is
''' the state the two phases share, so the query method must finish before the worker starts. When
''' the worker completes, the rows are resized and SubTitle is composed.
''' </summary>
Public Class Taxsales_GSTR3
    Dim OnlineCompanyID As Integer = 0
    ''' <summary>
    ''' Count of result rows copied into the grid so far, reset at the start of each query; the
    ''' timer divides it by L_Entry.
    ''' </summary>
    Dim U_Entry As Decimal = 0
    ''' <summary>
    ''' Number of rows the query returned, used as the denominator of the progress percentage.
    ''' </summary>
    Dim L_Entry As Decimal = 0
    Dim C_Row As Integer = 0
    ''' <summary>
    ''' Month bounds as month-first text, spliced straight into the SQL; they stay empty until a
    ''' month is chosen in the calendar dialog.
    ''' </summary>
    Dim fromDate As String = ""
    Dim Todate As String = ""
    Dim ProcessType As String = ""
    ''' <summary>
    ''' Written by GSTR_1_B_ and read by the worker in GSTR_1_B_UPDATION.
    ''' </summary>
    Dim Dt As New DataTable
    Dim TaxString As String = ""
    Public SubTitle As String = ""
    Public Invoicevalue As String = ""
    ''' <summary>
    ''' Appended as raw SQL to the sales-side WHERE clauses only, so it must be empty or begin with
    ''' a connective such as " and ".
    ''' </summary>
    Public GST_Condition As String = ""

    Private Sub Taxsales_GSTR3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The button shows the current month, but fromDate and Todate stay empty until
        ' Month_BTN_Click sets them.
        Month_BTN.Text = Format(DateTime.Today(), "MMMM-yyyy")
        LType.Text = "Summary"
        ProcessType = "Summary"
    End Sub
    Public Function GSTR_1_B_() As DataTable
        Try
            U_Entry = 0
            Dim q As String = ""
            If LType.Text = "Summary" Then
                ' The outer query sums the inner rows per R, SNo and Details and rounds to two
                ' decimals, which merges the per-rate "Total" rows of each transaction type into
                ' one total line.
                q = " Select SNo,Details,Convert(Decimal(15,2),Sum(Exempted)) as Exempted,Convert(Decimal(15,2),SUM(Taxable))  as Taxable,Convert(Decimal(15,2),SUM(IGST)) as IGST,Convert(Decimal(15,2),SUM(CGST)) as CGST,Convert(Decimal(15,2),SUM(SGST)) as SGST,Convert(Decimal(15,2),SUM(GSTIN)) as GSTIN,Convert(Decimal(15,2),Sum(GSTOUT)) as GSTOUT from ("
                ' SNo 1 rows are headers that carry only the transaction type name, with every
                ' amount null.
                q += " select 1 as SNo,TransType as R,TransType  as Details,Null as Exempted,NULL as Taxable ,Null as IGST ,Null as SGST ,Null as CGST , Null as [GSTIN], NULL as [GSTOUT] from GSTR1B   Where Date between '" & fromDate & "' and  '" & Todate & "'" & GST_Condition & " and Tax<>34 GROUP BY TransType "
                q += " Union All"
                ' SNo 2 gives one line per tax rate: zero-rate amounts go to Exempted and others
                ' to Taxable, and a rate of 5 shows as "5.00% ". Sales fill GST IN, while sales
                ' and damage returns fill GST OUT.
                q += " select 2 as SNo,TransType as R,Convert(Nvarchar(20),Convert(Decimal(15,2),TaxRate))+'% '  as Details,Case When TaxRate='0.000' Then Sum(Taxable) else 0 End as Exempted ,Case When TaxRate<>'0.000' Then Sum(Taxable) else 0 End as Taxable ,Sum(IGST) as IGST ,Sum(SGST) as SGST ,Sum(SGST) as CGST , Case When TransType ='Sales' Then sum(Taxamount) else NULL end as [GST IN], Case When TransType ='Salesreturn' or TransType ='Damagereturn'  Then sum(Taxamount) else  0 end as [GST OUT] from GSTR1B  Where Date between '" & fromDate & "' and  '" & Todate & "'" & GST_Condition & " GROUP BY TransType ,TaxRate "
                q += " Union All"
                q += " select 3 as SNo,TransType as R , 'Total' as Details,Case When TaxRate='0.000' Then Sum(Taxable) else 0 End as Exempted ,Case When TaxRate<>'0.000' Then Sum(Taxable) else 0 End as Taxable ,Sum(IGST) as IGST ,Sum(SGST) as SGST ,Sum(SGST) as CGST , Case When TransType ='Sales' Then sum(Taxamount) else NULL end as [GST IN], Case When TransType ='Salesreturn' OR TransType ='Damagereturn' Then sum(Taxamount) else  0 end as [GST OUT] from GSTR1B  Where Date between '" & fromDate & "' and  '" & Todate & "'" & GST_Condition & "  GROUP BY TransType,TaxRate"
                q += " Union All"
                ' Purchase-side rows prefix R with a space, which sorts before letters, so under
                ' "Order By R Desc" the unprefixed sales-side groups are listed before them.
                q += " select 1 as SNo,' '+TransType as R,TransType  as Details,Null as Exempted,NULL as Taxable ,Null as IGST ,Null as SGST ,Null as CGST , Null as [GSTIN], NULL as [GSTOUT] from GSTR2B  Where Date between '" & fromDate & "' and  '" & Todate & "' and Tax<>34 GROUP BY TransType "
                q += " Union All"
                ' On the purchase side the roles flip: purchase returns count as GST IN and
                ' purchases as GST OUT, and GST_Condition is not applied.
                q += " select 2 as SNo,' '+TransType as R,Convert(Nvarchar(20),Convert(Decimal(15,2),TaxRate))+'% '  as Details,Case When TaxRate='0.000' Then Sum(Taxable) else 0 End as Exempted ,Case When TaxRate<>'0.000' Then Sum(Taxable) else 0 End as Taxable ,Sum(IGST) as IGST ,Sum(SGST) as SGST ,Sum(SGST) as CGST , Case When TransType ='Purchasereturn' Then sum(Taxamount) else NULL end as [GST IN], Case When TransType ='Purchase'  Then sum(Taxamount) else  0 end as [GST OUT] from GSTR2B   Where Date between '" & fromDate & "' and  '" & Todate & "' GROUP BY TransType ,TaxRate "
                q += " Union All"
                q += " select 3 as SNo,' '+TransType as R , 'Total' as Details,Case When TaxRate='0.000' Then Sum(Taxable) else 0 End as Exempted ,Case When TaxRate<>'0.000' Then Sum(Taxable) else 0 End as Taxable ,Sum(IGST) as IGST ,Sum(SGST) as SGST ,Sum(SGST) as CGST , Case When TransType ='Purchasereturn' Then sum(Taxamount) else NULL end as [GST IN], Case When  TransType ='Purchase' Then sum(Taxamount) else  0 end as [GST OUT] from GSTR2B  Where Date between '" & fromDate & "' and  '" & Todate & "'  GROUP BY TransType,TaxRate"
                q += " )T GROUP BY R,SNo,Details Order By R Desc,SNo,Details desc"

                DGV.Name = "Portrait"
            End If
            Dt = General_Class.Get_Datatable(q)
            DGV.Rows.Clear()
            DGV.Columns.Clear()
            ' Grid columns mirror the result columns one to one, so the index-based copy in
            ' GSTR_1_B_UPDATION lines up.
            For i As Integer = 0 To Dt.Columns.Count - 1
                DGV.Columns.Add("Column" & i, Dt.Columns(i).ColumnName)
                DGV.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                If LType.Text.Contains("Summary") Then
                    ' In the summary, columns from index 2 hold amounts and are right-aligned and
                    ' tagged "number"; SNo and Details stay left-aligned.
                    If i >= 2 Then
                        DGV.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        DGV.Columns(i).Tag = "number"
                    Else
                        DGV.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        DGV.Columns(i).Tag = ""
                    End If
                    If i = 0 Then DGV.Columns(i).FillWeight = 50
                    If i = 1 Then DGV.Columns(i).FillWeight = 150
                End If
            Next
            ' The loop runs to Dt.Rows.Count inclusive, so it adds one row more than the result
            ' has, and that last row receives the column totals. Column 0 gets a serial number, so
            ' 12 result rows give grid rows numbered 1 to 13.
            For n As Integer = 0 To Dt.Rows.Count
                DGV.Rows.Add()
                DGV.Rows(n).Cells(0).Value = n + 1
            Next
            L_Entry = Dt.Rows.Count
        Catch ex As Exception

        End Try
        ' Callers get the data through Dt and the grid, not through the return value.
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs on the background worker and fills the rows GSTR_1_B_ prepared, relying on the grid
    ''' having at least Dt.Rows.Count rows and the same columns.
    ''' </summary>
    Public Sub GSTR_1_B_UPDATION()
        Try
            For n As Integer = 0 To Dt.Rows.Count - 1
                ' Starts at column 1, so column 0 keeps the serial number instead of the SQL SNo.
                For j As Integer = 1 To Dt.Columns.Count - 1
                    Try
                        ' Nulls, such as the header rows' amounts, show as blank cells.
                        If IsDBNull(Dt.Rows(n).Item(j)) Or Dt.Rows(n).Item(j) Is Nothing Then
                            DGV.Rows(n).Cells(j).Value = ""
                        Else
                            DGV.Rows(n).Cells(j).Value = Dt.Rows(n).Item(j)
                        End If
                        If j = 0 Then DGV.Columns(j).Tag = 0
                        ' Columns tagged "numTOT" keep a running total in their ToolTipText, added
                        ' up row by row with Val.
                        If DGV.Columns(j).Tag = "numTOT" Then
                            DGV.Columns(j).ToolTipText = Val(DGV.Columns(j).ToolTipText) + Val(DGV.Rows(n).Cells(j).Value)
                        End If
                        If j = 1 Then
                            Try
                                ' Val reads only a leading number and gives 0 for text like
                                ' "Total", so labels pass this test just as "5.00% " does (Val 5),
                                ' and both get right-aligned.
                                If Val(DGV.Rows(n).Cells(j).Value) >= 0 Then
                                    DGV.Rows(n).Cells(j).Style.Alignment = DataGridViewContentAlignment.BottomRight
                                End If
                            Catch ex As Exception
                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                Next
                ' One increment per result row feeds the timer's percentage.
                U_Entry = U_Entry + 1
            Next

            ' Visits only the last grid row, the extra one, and writes each numTOT column's
            ' accumulated total there.
            For n As Integer = DGV.Rows.Count - 1 To DGV.Rows.Count - 1
                For j As Integer = 0 To DGV.Columns.Count - 1
                    If DGV.Columns(j).Tag = "numTOT" Then
                        DGV.Rows(n).Cells(j).Value = Val(DGV.Columns(j).ToolTipText)
                    End If
                Next
            Next

        Catch ex As Exception

        End Try
    End Sub
    Private Sub BTN_GSTR1B_Click(sender As Object, e As EventArgs) Handles BTN_GSTR3B.Click
        Try
            ' sender is late bound, so the clicked control's Text becomes the caption used in
            ' SubTitle.
            Button1.Text = sender.Text
            If Button1.Text = "Summary" Then
                LType.Text = "Summary"
            End If
            ' The query and the row layout run synchronously first, because the worker needs Dt
            ' and the empty rows.
            GSTR_1_B_()
            Timer1.Enabled = True

            BW1.WorkerSupportsCancellation = True
            BW1.WorkerReportsProgress = True
            ' CancelAsync only flags a request; if the worker is still busy, RunWorkerAsync throws
            ' InvalidOperationException, and the empty Catch absorbs it.
            BW1.CancelAsync()
            BW1.RunWorkerAsync(Me.Text)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' For example, 7 of 20 rows copied gives Ceiling(35), shown as "35% Finished". With
            ' L_Entry at 0 the Decimal division throws, and the label keeps its old text.
            LStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% Finished"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BW1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        Try
            GSTR_1_B_UPDATION()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BW1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        Try
            Timer1.Enabled = False
            ' Mono draws no text in a row lower than its font, and its stand-in for Arial Rounded MT Bold needs more
            ' than the designed 17 px, so the filled rows are fitted to their text.
            DGV.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
            ' SubTitle is the month text, an underscore, the list type, then the caption in
            ' parentheses, as in "…_Summary(Summary)".
            SubTitle = Month_BTN.Text & "_" & LType.Text & "(" & Button1.Text & ")"
            ' Shows the final percentage, which is 100 once every result row has been copied.
            LStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% Finished"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Month_BTN_Click(sender As System.Object, e As System.EventArgs) Handles Month_BTN.Click
        Dim frmC As New frmMonthCalender
        If frmC.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim selDate As DateTime = frmC.MCalender.SelectionStart.Date
            ' Both bounds are month-first with no zero padding: a February pick in a leap year
            ' gives "2/01/" to "2/29/" followed by the year, with DaysInMonth supplying the last
            ' day.
            fromDate = selDate.Month & "/" & "01/" & selDate.Year
            Todate = selDate.Month & "/" & DateTime.DaysInMonth(selDate.Year, selDate.Month) & "/" & selDate.Year
            Month_BTN.Text = Format(selDate, "MMMM-yyyy")
        End If


    End Sub

End Class
