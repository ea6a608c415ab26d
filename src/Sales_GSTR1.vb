Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class Sales_GSTR1

    ''' <summary>
    ''' OnlineCompanyID is not read anywhere in this class.
    ''' </summary>
    Dim OnlineCompanyID As Integer = 0
    ''' <summary>
    ''' U_Entry counts the result rows already copied into the grid. GSTR_1_B_ resets it and the
    ''' worker loop raises it, and the timer divides it by L_Entry to show progress.
    ''' </summary>
    Dim U_Entry As Decimal = 0
    Dim L_Entry As Decimal = 0
    Dim C_Row As Integer = 0
    ''' <summary>
    ''' fromDate and Todate are month-first text such as MM/01/yyyy. They are pasted straight into
    ''' the quoted BETWEEN bounds of every report query.
    ''' </summary>
    Dim fromDate As String = ""
    Dim Todate As String = ""
    ''' <summary>
    ''' ProcessType is the TransType filter value, for example Sales or Salesreturn. LType_Click
    ''' derives it by stripping the suffix from the picked report type.
    ''' </summary>
    Dim ProcessType As String = ""
    ''' <summary>
    ''' Dt is filled on the UI thread by GSTR_1_B_ and then read on BW1's worker thread by
    ''' GSTR_1_B_UPDATION. It must not be replaced while the worker runs, which the IsBusy check in
    ''' the click handler ensures.
    ''' </summary>
    Dim Dt As New DataTable
    ''' <summary>
    ''' TaxString is a WHERE fragment on the Tax account column. Tax=34 keeps the exempted lines,
    ''' Tax&lt;&gt;34 drops them, and 0=0 keeps every line.
    ''' </summary>
    Dim TaxString As String = ""

    Public SubTitle As String = ""
    ''' <summary>
    ''' Invoicevalue is spliced into the inner select as a column expression ahead of the alias
    ''' Invoicevalue, so it must be valid SQL followed by a space or an expression end.
    ''' </summary>
    Public Invoicevalue As String = ""
    ''' <summary>
    ''' GST_Condition is appended to the WHERE clause of every query except TaxMonth_Summary, so it
    ''' must be empty or start with a connective such as " and ".
    ''' </summary>
    Public GST_Condition As String = ""

    Private Sub Sales_GSTR1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV.DefaultCellStyle.ForeColor = Color.Black
        ' Month_BTN shows the month being reported. fromDate and Todate below are set to that
        ' month's first and last day.
        Month_BTN.Text = Format(Date.Today, "MMMM-yyyy")
        fromDate = Format(Date.Today, "MM/01/yyyy")
        ' The last day comes from DaysInMonth and is written in as literal digits. For a 30-day
        ' month the pattern becomes MM/30/yyyy.
        Todate = Format(Date.Today, "MM/" & Date.DaysInMonth(Date.Today.Year, Date.Today.Month) & "/yyyy")
        ' These defaults match the first entry in the LType picker list, so a click before any
        ' choice produces a Sales VNO report.
        LType.Text = "Sales (VNO)"
        ProcessType = "Sales"

    End Sub

    ''' <summary>
    ''' Builds the SQL for the current LType and Button1 choice, loads the result into Dt, and lays
    ''' out empty grid columns and rows. GSTR_1_B_UPDATION then fills in the values.
    ''' </summary>
    Function GSTR_1_B_() As DataTable
        Try
            Dim Condition As String = ""

            ' B2B keeps accounts with a non-empty RegisterNo, and B2C keeps those whose RegisterNo
            ' is empty or null. Any other button text adds no account filter.
            If Button1.Text = "B2B" Then
                Condition = " and IsNull((Select RegisterNo from Master_account where ID=sb.Account),'')<>''"
            ElseIf Button1.Text = "B2C" Then
                Condition = " and IsNull((Select RegisterNo from Master_account where ID=sb.Account),'')=''"
            End If
            ' Resetting the filled-row counter here makes the progress display start from zero for
            ' the new run.
            U_Entry = 0
            Dim ReportQuery As String = ""

            ' The VNO, Excempted and HSN queries use TaxString. The Summary query labels Tax=34
            ' rows as EXCEMPTED, and this filter keeps or drops those rows.
            If LType.Text.Contains("VNO") = True Or LType.Text.Contains("(HSN)") = True Or LType.Text.Contains("(GeneralTax)") = True Then
                TaxString = " Tax<>34 "
            Else
                TaxString = " Tax=34 "
            End If

            ' The GSTR button with Sales (VNO) lists every sales line whatever its tax account.
            ' This overrides the Tax<>34 chosen just above.
            If Button1.Text = "GSTR" And LType.Text = "Sales (VNO)" Then
                TaxString = " 0=0 "
            End If

            ' The Excempted button forces the exempted-only filter for whichever report type is
            ' selected.
            If Button1.Text = "Excempted" Then
                TaxString = " Tax=34 "
            End If


            ' Invoice-wise layout: one row per voucher, account, date, tax account and V_SNo.
            ' Taxable and cess are summed, and the largest invoice value in each group is shown.
            If LType.Text.Contains("VNO") = True Or LType.Text.Contains("(Excempted)") = True Then
                ReportQuery = " Select 0 as SNo,(Select RegisterNo from Master_account where ID=T.Account)  as [GSTIN/UIN of Recipient],(Select Name from Master_account where ID=T.Account) as  [Receiver Name],VNo as [Invoice No],Convert(NVarchar(20),Date,103) as [Invoice Date],Convert(Decimal(15,2),Max(InvoiceValue)) as Invoicevalue,'' as [Placeof Supply],'N' as ReverseChange,'' as [Applicable %Tax Rate],'Regular' as [Invoice Type] ,(Select Case when State='' Then '33.Tamilnadu' Else State End from Master_account where ID=T.Account) as [E-Commerce GSTIN],(Select Convert(Decimal(15,2),TaxRate) from Master_Account where ID=T.Tax ) as [Tax Rate],Convert(Decimal(15,2),SUM(Taxable)) as TaxValue, Convert(Decimal(15,2),Sum(Cess)) as Cess from (Select VNo,Account,Taxable ,Tax,TaxAmount,Date," & Invoicevalue & " Invoicevalue ,V_SNo,Cess from GSTR1B sb Where " & TaxString & " and Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='" & ProcessType & "' " & Condition & GST_Condition & ")T Group By VNo,Account,Date,Tax,V_SNo  Order By Date,V_SNo"
                ' The grid's Name carries the page orientation label for this report shape.
                Me.DGV.Name = "Landscape"
            Else

                If LType.Text.Contains("HSN") Then
                    ' One row per HSN code. Total Value is taxable plus tax amount.
                    ReportQuery = " Select 0 AS snO, HSN,Max(Description) as Description,Max(Unitname) as UQC,Convert(Decimal(15,2),Sum(Quantity)) as [Total Quantity],Convert(Decimal(15,2),Sum(Taxamount+Taxable )) as [Total Value],Convert(Decimal(15,2),SUM(Taxable)) as [Taxable Value],Convert(Decimal(15,2),sum(IGST)) as [Integrated Tax Amount],Convert(Decimal(15,2),sum(SGST)) as [Central Tax Amount],Convert(Decimal(15,2),sum(SGST)) as [State/UT Tax Amount],0 as Cess from gstr1b sb Where " & TaxString & " and Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='" & ProcessType & "' " & Condition & GST_Condition & " Group By HSN"
                    Me.DGV.Name = "Landscape"
                Else
                    If LType.Text = "Summary" Then

                        ' Summary ignores TaxString, ProcessType and the B2B/B2C condition. It
                        ' groups every transaction type in the month by TaxType: Tax=34 rows are
                        ' EXCEMPTED, and the rest are B2B or B2C by the account's RegisterNo.
                        ReportQuery = " Select 0 as SNo,TransType,TaxType ,Convert(Decimal(15,2) , Sum(Taxable)) as Taxable,Convert(Decimal(15,2) , Sum(IGST)) as IGST,Convert(Decimal(15,2), Sum(SGST)) as SGST,Convert(Decimal(15,2) , Sum(SGST)) as CGST from (Select TransType,(Select Case When sB.Tax=34 Then 'EXCEMPTED' Else  Case When RegisterNo<>'' Then 'B2B' ELSE 'B2C' End End From Master_Account Where sB.Account=ID) as TaxType,Taxable ,IGST ,SGST from GSTR1B sB Where Date between '" & fromDate & "' and  '" & Todate & "'" & GST_Condition & " )T Group By TransType,TaxType Order by TransType desc,TaxType "
                        Me.DGV.Name = "Portrait"

                    Else
                        If LType.Text = "TaxMonth_Summary" Then

                            ' TaxMonth_Summary reads sales_body and Sales_header directly, and
                            ' only for vouchers whose number contains si. It gives one row per
                            ' invoice date, with the voucher range formed from the smallest and
                            ' largest number after dbo.removechar. Taxable and tax are split into
                            ' exempt, 5, 12, 18 and 28 percent columns by matching the tax
                            ' account's rate text.
                            ReportQuery = "Select 0 as SNo,'SI-'+Convert(NVarchar(20),Min(Vno))+' To SI-'+Convert(NVarchar(20),Max(Vno))  as VNo,Convert(NVarchar(20),Date,103) as [Inv Date],Convert(Decimal(15,2),sum(Exempted)) as Exempted,Convert(Decimal(15,2),sum([5%]))  as [5%],Convert(Decimal(15,2),sum([5V]))  as [5% Value],Convert(Decimal(15,2),sum([12%])) as [12%],Convert(Decimal(15,2),sum([12V]))  as [12% Value],Convert(Decimal(15,2),sum([18%]))  as [18%],Convert(Decimal(15,2),sum([18V])) as [18% Value],Convert(Decimal(15,2),sum([28%])) as [28%],Convert(Decimal(15,2),sum([28V])) as [28% Value],Convert(Decimal(15,2),sum(Cessamount)) as Cess,Convert(Decimal(15,2),sum(Taxamount)) as Taxamount,Convert(Decimal(15,2),sum(Taxable)) as Taxable,Convert(Decimal(15,2),sum(Taxable)+sum(Taxamount)) as Netamount from (Select Vno,Date,Case when Tax='0.00' Then TAXABLE else 0 end as Exempted,Case when Tax='5.00' Then TaxAmount  else 0 end as [5%],Case when Tax='5.00' Then TAXABLE else 0 end as [5V],Case when Tax='12.00' Then TaxAMOUNT else 0 end as [12%],Case when Tax='12.00' Then TAXABLE else 0 end as [12V],Case when Tax='18.00' Then Taxamount else 0 end as [18%],Case when Tax='18.00' Then TAXABLE else 0 end as [18V],Case when Tax='28.00' Then Taxamount else 0 end as [28%],Case when Tax='28.00' Then TAXABLE else 0 end as [28V],Cessamount,Taxamount,Taxable from (select dbo.removechar(VNo) as Vno,(Select Date from Sales_header where vno=s.vno) as Date,(Select Convert(Decimal(15,2),Taxrate) from Master_Account Where s.Tax=id) as Tax,Cessamount,TaxAmount ,TAXABLE  from sales_body s Where lower(Vno) like '%si%')T Where Date between '" & fromDate & "' and  '" & Todate & "' )K Group By Date Order By Date"
                            Me.DGV.Name = "Landscape"
                        Else

                            If LType.Text.Contains("GeneralTax") Then
                                ' GeneralTax gives one row per invoice. Taxable and tax amounts
                                ' are spread into per-rate columns by matching Taxrate text
                                ' exactly, so a rate outside those five adds only to the totals.
                                ' Taxable Value counts only non-exempt lines.
                                ReportQuery = "Select 0 as SNo,VNo,Date,Invoicevalue,GstNo,AccountName,Convert(Decimal(15,2),Sum([0.00%])) as [Exempted],Convert(Decimal(15,2),Sum([5.00%])) as [5.00% Taxable],Convert(Decimal(15,2),Sum([5.00])) as [5.00% Taxamount],Convert(Decimal(15,2),Sum([12.00%])) as [12.00% Taxable],Convert(Decimal(15,2),Sum([12.00])) as [12.00% Taxamount],Convert(Decimal(15,2),Sum([18.00%])) as [18.00% Taxable],Convert(Decimal(15,2),Sum([18.00])) as [18.00% Taxamount],Convert(Decimal(15,2),Sum([28.00%])) as [28.00% Taxable],Convert(Decimal(15,2),Sum([28.00])) as [28.00% Taxamount],Convert(Decimal(15,2),SUM(TotalTaxable )) as [Taxable Value],Convert(Decimal(15,2),SUM(TotalTaxamount)) as Taxamount,Convert(Decimal(15,2),SUM(IGST)) as IGST,Convert(Decimal(15,2),Sum(SGST)) as CGST,Convert(Decimal(15,2),SUM(SGST)) as SGST from (select V_SNo ,VNo,Convert(NVarchar(20),Date,103) as Date,Convert(Decimal(15,2),Invoicevalue) as Invoicevalue,(Select RegisterNo from Master_Account Where sb.Account=ID) as GSTNo,(Select Name from Master_Account Where sb.Account=ID) as AccountName,Case When Taxrate='0.000' Then Taxable else 0 End as [0.00%],Case When Taxrate='5.000' Then Taxable else 0 End as [5.00%], Case When Taxrate='12.000' Then Taxable else 0 End as [12.00%],Case When Taxrate='18.000' Then Taxable else 0 End as [18.00%],Case When Taxrate='28.000' Then Taxable else 0 End as [28.00%],Case When Taxrate='5.000' Then TaxAmount else 0 End as [5.00],  Case When Taxrate='12.000' Then TaxAmount else 0 End as [12.00],Case When Taxrate='18.000' Then TaxAmount else 0 End as [18.00],Case When Taxrate='28.000' Then TaxAmount  else 0 End as [28.00],case when Tax<>34 then Taxable else 0 end as TotalTaxable,Taxamount as TotalTaxamount,SGST ,IGST  from gstr1b sb Where Date between '" & fromDate & "' and  '" & Todate & "' And TransType='" & ProcessType & "'" & Condition & GST_Condition & " ) T  Group By VNo,Date,Invoicevalue,GstNo,AccountName ,V_SNo Order By Date,V_SNo"
                                Me.DGV.Name = "Portrait"

                            End If
                        End If

                    End If

                End If
            End If

            ' Column headers below come from the query's aliases, so renaming an alias changes the
            ' grid header.
            Dt = General_Class.Get_Datatable(ReportQuery)
            DGV.Rows.Clear()
            DGV.Columns.Clear()

            For JJ As Integer = 0 To Dt.Columns.Count - 1
                ' Columns are numbered Column0, Column1 and so on. The per-type blocks below pick
                ' columns by position, so they must follow the select order of the matching query.
                DGV.Columns.Add("Column" & JJ, Dt.Columns(JJ).ColumnName)
                ' Sorting is off because GSTR_1_B_UPDATION writes grid row RI from Dt row RI and
                ' expects the totals row to stay last.
                DGV.Columns(JJ).SortMode = DataGridViewColumnSortMode.NotSortable

                If LType.Text.Contains("VNO") = True Or LType.Text.Contains("(Excempted)") = True Then
                    ' In the invoice layout, column 5 (invoice value) is right-aligned but not
                    ' totalled. Columns 11 to 13 (tax rate, taxable value, cess) are totalled.
                    ' Only the numTOT tag is read when filling, so the earlier number tag is
                    ' overwritten.
                    If JJ = 5 Or JJ = 11 Or JJ = 12 Or JJ = 13 Then
                        DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        DGV.Columns(JJ).Tag = "number"
                    Else
                        DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        DGV.Columns(JJ).Tag = ""
                    End If
                    If JJ = 11 Or JJ = 12 Or JJ = 13 Then
                        DGV.Columns(JJ).Tag = "numTOT"
                    End If

                    If JJ = 0 Or JJ = 13 Or JJ = 11 Then
                        DGV.Columns(JJ).FillWeight = 50
                    End If
                    If JJ = 1 Or JJ = 2 Then
                        DGV.Columns(JJ).FillWeight = 150
                    End If
                Else
                    If LType.Text.Contains("HSN") Then

                        ' HSN columns from Total Quantity (index 4) onward are numeric and
                        ' totalled.
                        If JJ >= 4 Then
                            DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                            DGV.Columns(JJ).Tag = "number"
                        Else
                            DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                            DGV.Columns(JJ).Tag = ""
                        End If
                        If JJ >= 4 Then
                            DGV.Columns(JJ).Tag = "numTOT"
                        End If

                        If JJ = 0 Or JJ = 3 Then
                            DGV.Columns(JJ).FillWeight = 50
                        End If
                        If JJ = 1 Then
                            DGV.Columns(JJ).FillWeight = 120
                        End If
                        If JJ = 2 Then
                            DGV.Columns(JJ).FillWeight = 160
                        End If
                    Else
                        ' This test must come before the Summary test below, because
                        ' TaxMonth_Summary also contains Summary.
                        If LType.Text.Contains("TaxMonth_Summary") Then

                            If JJ >= 3 Then
                                DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                                DGV.Columns(JJ).Tag = "numTOT"
                            Else
                                DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                            End If

                        Else
                            If LType.Text.Contains("Summary") Then
                                ' Summary columns from Taxable (index 3) onward are totalled. SNo,
                                ' TransType and TaxType stay text.
                                If JJ >= 3 Then
                                    DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                                    DGV.Columns(JJ).Tag = "number"
                                Else
                                    DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                                    DGV.Columns(JJ).Tag = ""
                                End If
                                If JJ >= 3 Then
                                    DGV.Columns(JJ).Tag = "numTOT"
                                End If

                                If JJ = 0 Then
                                    DGV.Columns(JJ).FillWeight = 50
                                End If
                            Else
                                If LType.Text.Contains("GeneralTax") Then

                                    ' For GeneralTax, Invoicevalue (index 3) and the per-rate
                                    ' columns from index 7 onward are totalled.
                                    If JJ >= 7 Or JJ = 3 Then
                                        DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                                        DGV.Columns(JJ).Tag = "number"
                                    Else
                                        DGV.Columns(JJ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                                        DGV.Columns(JJ).Tag = ""
                                    End If
                                    If JJ >= 7 Or JJ = 3 Then
                                        DGV.Columns(JJ).Tag = "numTOT"
                                    End If
                                    If JJ = 1 Then
                                        DGV.Columns(JJ).FillWeight = 140
                                    Else
                                        If JJ >= 7 Then
                                            DGV.Columns(JJ).FillWeight = 80
                                        End If
                                    End If
                                    If JJ = 0 Then
                                        DGV.Columns(JJ).FillWeight = 50
                                    End If
                                End If

                            End If
                        End If


                    End If
                End If
            Next
            ' The loop runs to Rows.Count inclusive, so the grid gets one more row than Dt. The
            ' worker writes column totals into that last row. For 10 result rows the grid has 11
            ' rows, numbered 1 to 11.
            For SI As Integer = 0 To Dt.Rows.Count
                DGV.Rows.Add()
                DGV.Rows(SI).Cells(0).Value = SI + 1
            Next

            ' L_Entry is the denominator of the progress percentage.
            L_Entry = Dt.Rows.Count
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs on BW1's worker thread and fills, through the UI thread, the rows that GSTR_1_B_ already created, so GSTR_1_B_
    ''' must finish before the worker starts. Column 0 is skipped because it holds the serial
    ''' number. A null value shows as an empty cell.
    ''' </summary>
    Sub GSTR_1_B_UPDATION()
        Try
            ' Each row is marshalled to the UI thread on its own. Invoke waits for it, so U_Entry
            ' rises only after that row is on screen and the timer can show partial progress.
            For RI As Integer = 0 To Dt.Rows.Count - 1
                DGV.Invoke(New MethodInvoker(Sub()
                For CI As Integer = 1 To Dt.Columns.Count - 1
                    Try
                        If IsDBNull(Dt.Rows(RI).Item(CI)) = True Or Dt.Rows(RI).Item(CI) Is Nothing Then
                            DGV.Rows(RI).Cells(CI).Value = ""
                        Else
                            DGV.Rows(RI).Cells(CI).Value = Dt.Rows(RI).Item(CI)
                        End If

                        If CI = 0 Then
                            DGV.Columns(CI).Tag = 0
                        End If

                        ' Each numTOT column keeps its running total as text in ToolTipText.
                        ' Columns are rebuilt on every run, so the total starts from an empty
                        ' string, which Val reads as 0.
                        If DGV.Columns(CI).Tag = "numTOT" Then
                            ' Example: cells 100.50 and 20.25 leave 120.75 in that column's
                            ' ToolTipText.
                            DGV.Columns(CI).ToolTipText = Val(DGV.Columns(CI).ToolTipText) + Val(DGV.Rows(RI).Cells(CI).Value)
                        End If

                    Catch ex As Exception

                    End Try

                Next
                                             End Sub))
                ' U_Entry is updated on the worker thread while Timer1_Tick reads it on the UI
                ' thread.
                U_Entry = U_Entry + 1
            Next

            DGV.Invoke(New MethodInvoker(Sub()
            ' This loop visits only the last grid row, the extra row added by GSTR_1_B_, and
            ' writes each numTOT column's accumulated total into it.
            For I As Integer = DGV.Rows.Count - 1 To DGV.Rows.Count - 1
                For II As Integer = 0 To DGV.Columns.Count - 1
                    If DGV.Columns(II).Tag = "numTOT" Then
                        DGV.Rows(I).Cells(II).Value = Val(DGV.Columns(II).ToolTipText)
                    End If

                Next
            Next
                                         End Sub))

        Catch ex As Exception

        End Try
    End Sub


    Private Sub BTN_GSTR1B_Click(sender As Object, e As EventArgs) Handles BTN_GSTR1B.Click, B2CToolStripMenuItem.Click, B2BToolStripMenuItem1.Click, TaxMonth_Summary.Click, SummaryToolStripMenuItem.Click, ExcemptedToolStripMenuItem.Click
        Try
            ' A click while the worker is still filling the grid is ignored, which keeps Dt and
            ' the grid unchanged underneath it.
            If BW1.IsBusy Then Exit Sub
            ' The clicked button or menu item's text becomes the category (B2B, B2C, Summary,
            ' TaxMonth_Summary, Excempted, and so on) that GSTR_1_B_ reads from Button1.
            Button1.Text = sender.Text
            ' Leaving Summary with a per-invoice category reopens the type picker, so LType and
            ' ProcessType are set to a transaction type again before the query is built.
            If LType.Text = "Summary" And Button1.Text <> "Summary" Then
                LType_Click(sender, e)
            Else
                If Button1.Text = "Summary" Then
                    LType.Text = "Summary"
                Else
                    If Button1.Text = "TaxMonth_Summary" Then
                        LType.Text = "TaxMonth_Summary"
                    End If
                End If
            End If
            ' The grid must be laid out before the worker starts, because GSTR_1_B_UPDATION only
            ' sets values in rows created here.
            GSTR_1_B_()
            ' The timer is started before the worker so the percentage label updates while rows
            ' are filled.
            Timer1.Enabled = True
            BW1.WorkerSupportsCancellation = True
            BW1.WorkerReportsProgress = True
            BW1.CancelAsync()
            ' RunWorkerAsync throws while the worker is still busy. CancelAsync only sets
            ' CancellationPending, which DoWork does not read, so a second click during a run returns
            ' at the IsBusy check.
            BW1.RunWorkerAsync(Me.Text)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' When L_Entry is 0 the Decimal division throws, and the empty Catch leaves the label
            ' as it was.
            LStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% Finished"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BW1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        Try
            ' This runs on the worker thread; all grid access inside goes through DGV.Invoke.
            GSTR_1_B_UPDATION()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BW1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        Try

            ' Stopping the timer here leaves the final percentage to be written once below.
            Timer1.Enabled = False
            ' Mono draws no text in a row lower than its font, and its stand-in for Arial Rounded MT Bold needs more
            ' than the designed 17 px, so the filled rows are fitted to their text.
            DGV.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)

            ' Example: with LType Sales (HSN) and Button1 B2C, SubTitle is the month text followed
            ' by _Sales (HSN)(B2C).
            SubTitle = Month_BTN.Text & "_" & LType.Text & "(" & Button1.Text & ")"

            ' After a full run U_Entry equals L_Entry, so this shows 100% Finished.
            LStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% Finished"

        Catch ex As Exception

        End Try
    End Sub



    Private Sub Month_BTN_Click(sender As Object, e As EventArgs) Handles Month_BTN.Click
        Dim VDate As Date
        Dim obj As New frmMonthCalender
        If obj.ShowDialog = Windows.Forms.DialogResult.OK Then
            VDate = obj.MCalender.SelectionStart.Date
            ' These strings are built without zero padding. Month 3 gives 3/01 followed by the
            ' year, and Todate 3/31 followed by the year, still month first like the Load
            ' defaults. Nothing reloads here, so the new month applies from the next report click.
            fromDate = VDate.Month & "/" & "01" & "/" & VDate.Year
            Todate = VDate.Month & "/" & Date.DaysInMonth(VDate.Year, VDate.Month) & "/" & VDate.Year
            Month_BTN.Text = Format(VDate, "MMMM-yyyy")

        End If
    End Sub
    Private Sub LType_Click(sender As Object, e As EventArgs) Handles LType.Click
        Dim SEARCH_Form As New frmSEARCH
        ' The picker offers fifteen report types: three transaction kinds, each with VNO, HSN,
        ' Excempted, Excempted HSN and GeneralTax forms. Every row has ID 0, since only the Type
        ' text is used.
        SEARCH_Form.Query = "Select 0 as ID,'Sales (VNO)' as Type Union All Select 0 as ID,'Salesreturn (VNO)' as Type Union All Select 0 as ID,'Damagereturn (VNO)' as Type Union All Select 0 as ID,'Sales (HSN)' as Type Union All Select 0 as ID,'Salesreturn (HSN)' as Type Union All Select 0 as ID,'Damagereturn (HSN)' as Type  Union All Select 0 as ID,'Sales (Excempted)' as Type Union All Select 0 as ID,'Salesreturn (Excempted)' as Type Union All Select 0 as ID,'Damagereturn (Excempted)' as Type  Union All Select 0 as ID,'Sales (Excempted HSN)' as Type Union All Select 0 as ID,'Salesreturn (Excempted HSN)' as Type Union All Select 0 as ID,'Damagereturn (Excempted HSN)' as Type  Union All Select 0 as ID,'Sales (GeneralTax)' as Type Union All Select 0 as ID,'Salesreturn (GeneralTax)' as Type Union All Select 0 as ID,'Damagereturn (GeneralTax)' as Type"

        If SEARCH_Form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LType.Text = SEARCH_Form.Quota

            ' Stripping each bracketed suffix leaves the bare TransType. For example, Salesreturn
            ' (Excempted HSN) becomes Salesreturn. The (HSN) and (Excempted) patterns do not match
            ' inside (Excempted HSN), so the last pattern still removes it whole.
            ProcessType = Replace(Replace(Replace(Replace(Replace(LType.Text, " (HSN)", ""), " (VNO)", ""), " (Excempted)", ""), " (Excempted HSN)", ""), " (GeneralTax)", "")

            ' The grid is cleared because the old columns belong to a different report shape. The
            ' next report click rebuilds them.
            DGV.Columns.Clear()
            DGV.Rows.Clear()
        End If

    End Sub


End Class
