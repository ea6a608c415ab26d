''' <summary>
''' Builds a monthly purchase GST report in the grid DGV, with per-invoice, per-HSN, general-tax and
''' summary layouts, each filtered by B2B or B2C and by purchase or purchase return. A click runs
''' GSTR_1_B_, which queries GSTR2B into Dt, rebuilds the columns and adds one blank row per result
''' plus one more for totals. BW1 then runs GSTR_1_B_UPDATION, which copies Dt into those rows, sums
''' tagged columns and writes the sums into the last row. U_Entry and L_Entry carry progress to the
''' status text, and fromDate, Todate, ProcessType and LType set what the query selects.
''' </summary>
Public Class Purchase_GSTR2

    ''' <summary>
    ''' fromDate and Todate start at the current month in Load and change when a month is picked
    ''' in Month_BTN_Click.
    ''' </summary>
    Dim OnlineCompanyID As Integer = 0
    ''' <summary>
    ''' Count of result rows copied into the grid so far; the numerator of the progress percentage.
    ''' </summary>
    Dim U_Entry As Decimal = 0
    ''' <summary>
    ''' Row count of the last query; the denominator of the progress percentage.
    ''' </summary>
    Dim L_Entry As Decimal = 0
    Dim C_Row As Integer = 0
    Dim fromDate As String = ""
    Dim Todate As String = ""
    ''' <summary>
    ''' TransType value used in the queries, derived from LType's text in LType_Click.
    ''' </summary>
    Dim ProcessType As String = ""
    ''' <summary>
    ''' Result of the last query, shared by GSTR_1_B_ (which creates matching grid rows) and
    ''' GSTR_1_B_UPDATION (which copies it by row and column index).
    ''' </summary>
    Dim Dt As New DataTable
    Dim TaxString As String = ""
    Public SubTitle As String = ""
    Public Invoicevalue As String = ""
    ''' <summary>
    ''' Appended verbatim after the other WHERE filters in every query, so any text it holds must
    ''' continue that WHERE clause.
    ''' </summary>
    Public GST_Condition As String = ""
    Private Sub Purchase_GSTR2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Month_BTN.Text = Format(Date.Today, "MMMM-yyyy")
        ' Month-first strings: the first of the month, and the last day from Date.DaysInMonth, so
        ' a 30-day month ends on day 30 and a leap-year February on day 29.
        fromDate = Date.Today.Month & "/01/" & Date.Today.Year
        Todate = Date.Today.Month & "/" & Date.DaysInMonth(Date.Today.Year, Date.Today.Month) & "/" & Date.Today.Year
        LType.Text = "Purchase (VNO)"
        ProcessType = "Purchase"
    End Sub

    Public Function GSTR_1_B_() As DataTable
        Try
            Dim Sql_OB_PUR As String = ""
            ' B2B keeps accounts with a non-empty RegisterNo and B2C those with an empty one; any
            ' other button text adds no such filter.
            If Button1.Text = "B2B" Then
                Sql_OB_PUR = " and (Select RegisterNo from Master_account where ID=sb.Account)<>''"
            ElseIf Button1.Text = "B2C" Then
                Sql_OB_PUR = " and (Select RegisterNo from Master_account where ID=sb.Account)=''"
            End If

            U_Entry = 0
            Dim cmd As String = ""
            ' "(Excempted HSN)" contains neither "(HSN)" nor "(Excempted)", so it falls to Tax=34
            ' here and to the HSN query below; "Purchase (Excempted)" also gets Tax=34 but uses
            ' the per-invoice query.
            If LType.Text.Contains("VNO") Or LType.Text.Contains("(HSN)") Or LType.Text.Contains("(GeneralTax)") Then
                TaxString = " Tax<>34 "
            Else
                TaxString = " Tax=34 "
            End If
            If LType.Text.Contains("VNO") Or LType.Text.Contains("(Excempted)") Then
                ' Groups by VNo, Account, Date, Tax and V_SNo, so an invoice carrying two tax
                ' codes yields two rows, each with the largest Invoicevalue in its group.
                cmd = " Select 0 as SNo,(Select RegisterNo from Master_account where ID=T.Account)  as [GSTIN/UIN of Recipient],(Select Name from Master_account where ID=T.Account) as  [Receiver Name],VNo as [Invoice No],Convert(NVarchar(20),Date,103) as [Invoice Date],Convert(Decimal(15,2),Max(InvoiceValue)) as Invoicevalue,'' as [Placeof Supply],'N' as ReverseChange,'' as [Applicable %Tax Rate],'Regular' as [Invoice Type] ,'33.Tamilnadu' as [E-Commerce GSTIN],(Select Convert(Decimal(15,2),TaxRate) from Master_Account where ID=T.Tax ) as [Tax Rate],Convert(Decimal(15,2),SUM(Taxable)) as TaxValue ,'' as Cess from (Select VNo,Account,Taxable ,Tax,TaxAmount,Date," & Invoicevalue & " Invoicevalue ,V_SNo from GSTR2B sb Where " & TaxString & " and Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='" & ProcessType & "' " & Sql_OB_PUR & GST_Condition & ")T Group By VNo,Account,Date,Tax,V_SNo  Order By Date,V_SNo"
                DGV.Name = "Landscape"
            ElseIf LType.Text.Contains("HSN") Then
                cmd = " Select 0 AS snO, HSN,Max(Description) as Description,Max(Unitname) as UQC,Convert(Decimal(15,2),Sum(Quantity)) as [Total Quantity],Convert(Decimal(15,2),Sum(Taxamount+Taxable )) as [Total Value],Convert(Decimal(15,2),SUM(Taxable)) as [Taxable Value],Convert(Decimal(15,2),sum(IGST)) as [Integrated Tax Amount],Convert(Decimal(15,2),sum(SGST)) as [Central Tax Amount],Convert(Decimal(15,2),sum(SGST)) as [State/UT Tax Amount],0 as Cess from GSTR2B sb Where  " & TaxString & " and  Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='" & ProcessType & "' " & Sql_OB_PUR & GST_Condition & " Group By HSN"
                DGV.Name = "Landscape"
            ElseIf LType.Text = "Summary" Then
                cmd = " Select 0 as SNo,TransType,TaxType ,Convert(Decimal(15,2) , Sum(Taxable)) as Taxable,Convert(Decimal(15,2) , Sum(IGST)) as IGST,Convert(Decimal(15,2), Sum(SGST)) as SGST,Convert(Decimal(15,2) , Sum(SGST)) as CGST from (Select TransType,(Select Case When sB.Tax=34 Then 'EXCEMPTED' Else  Case When RegisterNo<>'' Then 'B2B' ELSE 'B2C' End End From Master_Account Where sB.Account=ID) as TaxType,Taxable ,IGST ,SGST from GSTR2B sB Where Date between '" & fromDate & "' and  '" & Todate & "'" & GST_Condition & " )T Group By TransType,TaxType Order by TransType desc,TaxType "
                DGV.Name = "Portrait"
            ElseIf LType.Text.Contains("GeneralTax") Then
                ' Spreads Taxable and TaxAmount into fixed rate columns by matching Taxrate text
                ' such as '5.000'; rates outside the listed ones reach only the total columns, and
                ' TotalTaxable leaves out Tax 34 rows.
                cmd = "Select 0 as SNo,VNo,Date,Invoicevalue,GstNo,AccountName,Convert(Decimal(15,2),Sum([0.00%])) as [Exempted],Convert(Decimal(15,2),Sum([5.00%])) as [5.00% Taxable],Convert(Decimal(15,2),Sum([5.00])) as [5.00% Taxamount],Convert(Decimal(15,2),Sum([12.00%])) as [12.00% Taxable],Convert(Decimal(15,2),Sum([12.00])) as [12.00% Taxamount],Convert(Decimal(15,2),Sum([18.00%])) as [18.00% Taxable],Convert(Decimal(15,2),Sum([18.00])) as [18.00% Taxamount],Convert(Decimal(15,2),Sum([28.00%])) as [28.00% Taxable],Convert(Decimal(15,2),Sum([28.00])) as [28.00% Taxamount],Convert(Decimal(15,2),SUM(TotalTaxable )) as [Taxable Value],Convert(Decimal(15,2),SUM(TotalTaxamount)) as Taxamount,Convert(Decimal(15,2),SUM(IGST)) as IGST,Convert(Decimal(15,2),Sum(SGST)) as CGST,Convert(Decimal(15,2),SUM(SGST)) as SGST from (select V_SNo ,VNo,Convert(NVarchar(20),Date,103) as Date,Convert(Decimal(15,2),Invoicevalue) as Invoicevalue,(Select RegisterNo from Master_Account Where sb.Account=ID) as GSTNo,(Select Name from Master_Account Where sb.Account=ID) as AccountName,Case When Taxrate='0.000' Then Taxable else 0 End as [0.00%],Case When Taxrate='5.000' Then Taxable else 0 End as [5.00%], Case When Taxrate='12.000' Then Taxable else 0 End as [12.00%],Case When Taxrate='18.000' Then Taxable else 0 End as [18.00%],Case When Taxrate='28.000' Then Taxable else 0 End as [28.00%],Case When Taxrate='5.000' Then TaxAmount else 0 End as [5.00],  Case When Taxrate='12.000' Then TaxAmount else 0 End as [12.00],Case When Taxrate='18.000' Then TaxAmount else 0 End as [18.00],Case When Taxrate='28.000' Then TaxAmount  else 0 End as [28.00],case when Tax<>34 then Taxable else 0 end as TotalTaxable,Taxamount as TotalTaxamount,SGST ,IGST  from GSTR2B sb Where Date between '" & fromDate & "' and  '" & Todate & "' And TransType='" & ProcessType & "'" & Sql_OB_PUR & GST_Condition & " ) T  Group By VNo,Date,Invoicevalue,GstNo,AccountName ,V_SNo Order By Date,V_SNo"
                ' The grid's Name carries the layout choice: Landscape for the per-invoice and HSN
                ' reports, Portrait for Summary and GeneralTax.
                DGV.Name = "Portrait"
            End If

            Dt = General_Class.Get_Datatable(cmd)
            DGV.Rows.Clear()
            DGV.Columns.Clear()
            For k As Integer = 0 To Dt.Columns.Count - 1
                DGV.Columns.Add("Column" & k, Dt.Columns(k).ColumnName)
                ' Sorting would reorder grid rows away from the Dt row indexes that
                ' GSTR_1_B_UPDATION writes into and would move the totals row.
                DGV.Columns(k).SortMode = DataGridViewColumnSortMode.NotSortable
                If LType.Text.Contains("VNO") Or LType.Text.Contains("(Excempted)") Then
                    ' Column indexes follow the per-invoice query: 5 is Invoicevalue, 11 Tax Rate
                    ' and 12 TaxValue.
                    If k = 5 Or k = 11 Or k = 12 Then
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        DGV.Columns(k).Tag = ("number")
                    Else
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        DGV.Columns(k).Tag = ("")
                    End If

                    If k = 11 Or k = 12 Then
                        ' numTOT columns are the ones GSTR_1_B_UPDATION sums into the last row;
                        ' number only right-aligns.
                        DGV.Columns(k).Tag = ("numTOT")

                    End If
                    If k = 0 Or k = 13 Or k = 11 Then : DGV.Columns(k).FillWeight = 50 : End If
                    If k = 1 Or k = 2 Then : DGV.Columns(k).FillWeight = 150 : End If

                ElseIf LType.Text.Contains("HSN") Then
                    ' HSN columns from index 4 (Total Quantity onward) are numeric and summed.
                    If k >= 4 Then
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        DGV.Columns(k).Tag = ("number")
                    Else
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        DGV.Columns(k).Tag = ("")
                    End If

                    If k >= 4 Then
                        DGV.Columns(k).Tag = ("numTOT")
                    End If
                    If k = 0 Or k = 3 Then : DGV.Columns(k).FillWeight = 50 : End If
                    If k = 1 Then : DGV.Columns(k).FillWeight = 120 : End If
                    If k = 2 Then : DGV.Columns(k).FillWeight = 160 : End If


                ElseIf LType.Text.Contains("Summary") Then

                    If k >= 3 Then
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        DGV.Columns(k).Tag = ("number")
                    Else
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        DGV.Columns(k).Tag = ("")
                    End If

                    If k >= 3 Then
                        DGV.Columns(k).Tag = ("numTOT")
                    End If
                    If k = 0 Then : DGV.Columns(k).FillWeight = 50 : End If

                ElseIf LType.Text.Contains("GeneralTax") Then
                    ' Index 3 is Invoicevalue and indexes 7 onward are the rate, total and tax
                    ' columns; these are right-aligned and summed.
                    If k >= 7 Or k = 3 Then
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        DGV.Columns(k).Tag = ("number")
                    Else
                        DGV.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        DGV.Columns(k).Tag = ("")
                    End If

                    If k >= 7 Or k = 3 Then
                        DGV.Columns(k).Tag = ("numTOT")
                    End If
                    If k >= 7 Then : DGV.Columns(k).FillWeight = 80 : End If
                    If k = 0 Then : DGV.Columns(k).FillWeight = 50 : End If
                End If

            Next
            ' Runs to Dt.Rows.Count inclusive, adding one row past the data to hold totals; with 3
            ' results the grid gets rows 0 to 3 and row 3 shows serial 4.
            For j As Integer = 0 To Dt.Rows.Count

                DGV.Rows.Add()
                DGV.Rows(j).Cells(0).Value = j + 1
            Next
            ' Set only after the rows exist, so the timer's percentage uses the full row count.
            L_Entry = Dt.Rows.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The result is left in Dt and DGV; callers always receive Nothing.
        Return Nothing
    End Function

    Public Sub GSTR_1_B_UPDATION()
        Try

            For j As Integer = 0 To Dt.Rows.Count - 1

                ' Starts at 1 so column 0 keeps the serial number written in GSTR_1_B_.
                For k As Integer = 1 To Dt.Columns.Count - 1
                    Try
                        ' Null values become empty text, which Val reads as 0 when totalling.
                        If IsDBNull(Dt.Rows(j)(k)) = True Or Dt.Rows(j)(k) Is Nothing Then
                            DGV.Rows(j).Cells(k).Value = ""
                        Else
                            DGV.Rows(j).Cells(k).Value = Dt.Rows(j)(k)
                        End If

                        If k = 0 Then
                            DGV.Columns(k).Tag = 0
                        End If
                        If DGV.Columns(k).Tag = "numTOT" Then
                            ' The running total is kept as text in the column's ToolTipText;
                            ' columns are recreated by GSTR_1_B_, so each run starts with no text,
                            ' which Val reads as 0.
                            DGV.Columns(k).ToolTipText = Val(DGV.Columns(k).ToolTipText) + Val(DGV.Rows(j).Cells(k).Value)
                        End If
                    Catch ex As Exception

                    End Try
                Next
                U_Entry += 1
            Next


            ' Runs once, for the last grid row, which is the extra row added after the data rows.
            For r As Integer = DGV.Rows.Count - 1 To DGV.Rows.Count - 1
                For c As Integer = 0 To DGV.Columns.Count - 1
                    If DGV.Columns(c).Tag = "numTOT" Then
                        DGV.Rows(r).Cells(c).Value = Val(DGV.Columns(c).ToolTipText)
                    End If
                Next
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One handler serves the button and three menu items; the clicked item's text becomes the B2B,
    ''' B2C or Summary choice.
    ''' </summary>
    Private Sub BTN_GSTR2B_Click(sender As Object, e As EventArgs) Handles BTN_GSTR2B.Click, B2BToolStripMenuItem1.Click, B2CToolStripMenuItem.Click, SummaryToolStripMenuItem.Click
        Try
            If BW1.IsBusy Then Exit Sub
            Button1.Text = sender.Text
            ' Leaving Summary for B2B or B2C opens the type picker; if it is cancelled, LType
            ' stays Summary and the summary query runs.
            If LType.Text = "Summary" And Button1.Text <> "Summary" Then
                LType_Click(sender, e)
            ElseIf Button1.Text = "Summary" Then
                LType.Text = "Summary"
            End If
            ' Builds the columns and blank rows first, since the fill indexes DGV.Rows(j).Cells(k)
            ' that must already exist.
            GSTR_1_B_()
            Timer1.Enabled = True
            BW1.WorkerSupportsCancellation = True
            BW1.WorkerReportsProgress = True
            ' A click while the worker is still busy is ignored above, so the grid is not rebuilt
            ' under a running fill.
            BW1.CancelAsync()
            ' The worker's argument is the form's Text.
            BW1.RunWorkerAsync(Text)
        Catch ex As Exception

        End Try


    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Try
            ' When the query returned no rows L_Entry is 0, the division throws and the empty
            ' Catch leaves the status unchanged.
            LStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% Finished"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BW1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        Try
            ' The fill touches DGV, so it is marshalled to the UI thread with Invoke instead of
            ' running on the worker thread.
            Me.Invoke(New MethodInvoker(AddressOf GSTR_1_B_UPDATION))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BW1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        Try
            Timer1.Enabled = False
            ' Mono draws no text in a row lower than its font, and its stand-in for Arial Rounded MT Bold needs more
            ' than the designed 17 px, so the filled rows are fitted to their text.
            DGV.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
            ' Gives a label such as "<month>-<year>_Purchase (HSN)(B2B)" built from the month,
            ' report type and filter.
            SubTitle = (Month_BTN.Text) & "_" & (LType.Text) & "(" & (Button1.Text) & ")"
            LStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% Finished"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Month_BTN_Click(sender As Object, e As EventArgs) Handles Month_BTN.Click

        Dim previewWin As New frmMonthCalender
        ' A cancelled dialog keeps the previous range; a new month takes effect on the next report
        ' click.
        If previewWin.ShowDialog = DialogResult.OK Then
            Dim [CDate] As Date = previewWin.MCalender.SelectionStart.Date
            fromDate = [CDate].Month & "/01/" & [CDate].Year
            Todate = [CDate].Month & "/" & Date.DaysInMonth([CDate].Year, [CDate].Month) & "/" & [CDate].Year
            Month_BTN.Text = Format([CDate], "MMMM-yyyy")
        End If
    End Sub
    Private Sub LType_Click(sender As Object, e As EventArgs) Handles LType.Click
        Dim ser As New frmSEARCH
        ' Offers ten report types, each a Purchase or Purchasereturn variant; Summary is reached
        ' only through the Summary button or menu item.
        ser.Query = "Select 0 as ID,'Purchase (VNO)' as Type Union All Select 0 as ID,'Purchasereturn (VNO)' as Type  Union All Select 0 as ID,'Purchase (HSN)' as Type Union All Select 0 as ID,'Purchasereturn (HSN)' as Type  Union All Select 0 as ID,'Purchase (Excempted)' as Type Union All Select 0 as ID,'Purchasereturn (Excempted)' as Type   Union All Select 0 as ID,'Purchase (Excempted HSN)' as Type Union All Select 0 as ID,'Purchasereturn (Excempted HSN)' as Type Union All Select 0 as ID,'Purchase (GeneralTax)' as Type Union All Select 0 as ID,'Purchasereturn (GeneralTax)' as Type "
        If ser.ShowDialog = DialogResult.OK Then
            LType.Text = ser.Quota
            ' Strips the bracketed suffix to get the TransType, so "Purchasereturn (Excempted
            ' HSN)" becomes "Purchasereturn" at the fourth Replace.
            ProcessType = Replace(Replace(Replace(Replace(Replace(LType.Text, " (HSN)", ""), " (VNO)", ""), " (Excempted)", ""), " (Excempted HSN)", ""), " (GeneralTax)", "")
            ' Clears the old layout's columns and rows, since a new type needs different columns
            ' that the next click builds.
            DGV.Columns.Clear()
            DGV.Rows.Clear()
        End If
    End Sub
End Class
