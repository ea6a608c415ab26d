''' <summary>
''' Builds a monthly GST return workbook from SQL data. The month button sets the fromDate/Todate
''' range, and the export button picks the output Path and starts BW1. On that worker thread
''' GSTR_1_B_ runs six queries over GSTR1B and GSTR2B and stores each result in AL, while NDt holds,
''' at the same index, the columns to write as numbers; ExportToExcel then writes one worksheet per
''' AL entry. Timer1 polls the shared counters U_Entry and L_Entry and the St_String label on the UI
''' thread to show progress until BW1 completes.
''' </summary>
Public Class GST_Return
    Dim OnlineCompanyID As Integer = 0
    ''' <summary>
    ''' L_Entry is the total data-row count across all loaded tables and U_Entry the rows written so
    ''' far; Timer1 turns them into a percentage.
    ''' </summary>
    Dim U_Entry, L_Entry As Decimal ' For ProgressBar
    Dim C_Row As Integer = 0
    ''' <summary>
    ''' Month/day/year strings spliced straight into each query's "between" clause, e.g. a day in
    ''' February of a leap year gives "2/01/yyyy" and "2/29/yyyy".
    ''' </summary>
    Dim fromDate As String = "", Todate As String = ""
    Dim ProcessType As String = ""
    Dim Dt As DataTable
    ''' <summary>
    ''' AL holds one DataTable per section in load order, and NDt holds the matching comma-wrapped
    ''' list of zero-based numeric column indexes, so both must always be added together.
    ''' </summary>
    Dim AL As New ArrayList
    Dim NDt As New ArrayList
    Public TaxString As String = ""
    ''' <summary>
    ''' Stage label shown by Timer1; each section sets it before its query runs.
    ''' </summary>
    Dim St_String As String = ""

    ''' <summary>
    ''' Invoicevalue is inserted as an SQL expression in the B2B and CDNR inner selects, and
    ''' GST_Condition is appended to the WHERE of every GSTR1B query (but not the GSTR2B part).
    ''' </summary>
    Public Invoicevalue As String = ""
    Public GST_Condition As String = ""
    ''' <summary>
    ''' Set by BTNExport_Click before the worker starts, and read by ExportToExcel.
    ''' </summary>
    Dim Path As String = ""


    ''' <summary>
    ''' Defaults the range to the current month, with the last day taken from Date.DaysInMonth, so
    ''' leap years give day 29.
    ''' </summary>
    Private Sub GST_Return_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Month_BTN.Text = Format(Date.Today, "MMMM-yyyy")
        ProcessType = "Summary"
        fromDate = Date.Today.Month & "/01/" & Date.Today.Year
        Todate = Date.Today.Month & "/" & Date.DaysInMonth(Date.Today.Year, Date.Today.Month) & "/" & Date.Today.Year

        Me.Month_BTN.Text = Format(Date.Today, "MMMM-yyyy")

    End Sub


    ''' <summary>
    ''' Clears the counters and both lists, then loads the sections in a fixed order and exports.
    ''' Any exception aborts the remaining sections and the export, since the export call sits
    ''' inside the same Try. The function always returns Nothing.
    ''' </summary>
    Public Function GSTR_1_B_() As DataTable
        U_Entry = 0
        NDt.Clear()
        AL.Clear()

        Try
            ''------------B2B-------------
            St_String = "B2B Loading"
            ' B2B keeps only accounts with a non-empty RegisterNo and excludes Tax 34 rows, which
            ' go to the Excempted section. Grouping by VNo, Account, Date, Tax and V_SNo gives one
            ' row per invoice per tax rate, with Taxable summed.
            Dim Extra_Condition As String = " and (Select RegisterNo from Master_account where ID=sb.Account)<>''"

            Dim StrQry = " Select (Select RegisterNo from Master_account where ID=T.Account)  as [GSTIN/UIN of Recipient],(Select Name from Master_account where ID=T.Account) as  [Receiver Name],VNo as [Invoice No],Convert(NVarchar(20),Date,103) as [Invoice Date],Convert(Decimal(15,2),Max(InvoiceValue)) as Invoicevalue,'33.Tamilnadu' as [Placeof Supply],'N' as ReverseChange,'' as [Applicable %Tax Rate],'Regular' as [Invoice Type] ,'' as [E-Commerce GSTIN],(Select Convert(Decimal(15,2),TaxRate) from Master_Account where ID=T.Tax ) as [Tax Rate],Convert(Decimal(15,2),SUM(Taxable)) as TaxValue ,'' as Cess from (Select VNo,Account,Taxable ,Tax,TaxAmount,Date," & Invoicevalue & " Invoicevalue ,V_SNo from GSTR1B sb Where Tax<>34 and Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='Sales' " & Extra_Condition & GST_Condition & ")T Group By VNo,Account,Date,Tax,V_SNo  Order By Date,V_SNo"
            Dt = General_Class.Get_Datatable(StrQry)
            Dt.TableName = "B2B"

            AL.Add(Dt)
            Dt = Nothing

            ' Column 11 is TaxValue (0 GSTIN … 10 Tax Rate). Invoicevalue, column 4, is therefore
            ' written as text.
            NDt.Add(",11,")
            ''------------B2C-------------
            St_String = "B2C Loading"
            ' B2C takes sales to accounts with an empty RegisterNo and groups only by Tax, so it
            ' yields one row per tax rate.
            Extra_Condition = " and (Select RegisterNo from Master_account where ID=sb.Account)=''"

            StrQry = " Select 'N' as Type,'33.Tamil Nadu' as [Place of Supply],'' as [Applicable %Tax Rate],(Select Convert(Decimal(15,2),TaxRate) from Master_Account where ID=T.Tax ) as [Tax Rate],Convert(Decimal(15,2),SUM(Taxable)) as TaxValue ,'' as Cess,'' as [E-Commerce GSTIN] from (Select VNo,Account,Taxable ,Tax,TaxAmount,Date,'0' Invoicevalue ,V_SNo from GSTR1B sb  Where Tax<>34 and  Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='Sales' " & Extra_Condition & GST_Condition & ")T Group By Tax Order By Tax"
            Dt = General_Class.Get_Datatable(StrQry)
            Dt.TableName = "B2C"

            AL.Add(Dt)
            Dt = Nothing
            NDt.Add(",4,")
            ''-----------HSN Details-------------------
            St_String = "HSN Loading"
            Extra_Condition = " "

            ' HSN has no TransType filter, so every row type counts, and each sum multiplies the
            ' row's value by SN. The numeric list covers Total Quantity (3) through Cess (9).
            StrQry = " Select  HSN,Max(Description) as Description,Max(Unitname) as UQC,Convert(Decimal(15,2),Sum(Quantity*SN)) as [Total Quantity],Convert(Decimal(15,2),Sum((Taxamount+Taxable)*SN )) as [Total Value],Convert(Decimal(15,2),SUM(Taxable*SN)) as [Taxable Value],Convert(Decimal(15,2),sum(IGST*SN)) as [Integrated Tax Amount],Convert(Decimal(15,2),sum(SGST*SN)) as [Central Tax Amount],Convert(Decimal(15,2),sum(SGST*SN)) as [State/UT Tax Amount],0 as Cess from gstr1b sb Where  Date between '" & fromDate & "' and  '" & Todate & "' " & Extra_Condition & GST_Condition & " Group By HSN"
            Dt = General_Class.Get_Datatable(StrQry)
            Dt.TableName = "HSN"

            AL.Add(Dt)
            Dt = Nothing
            NDt.Add(",3,4,5,6,7,8,9,")

            ''-------------CDNR Loading--------------------

            St_String = "CDNR Loading"
            Extra_Condition = ""

            ' CDNR takes every TransType other than 'Sales', filters neither RegisterNo nor Tax,
            ' and adds TowardsVNo and RefDate to the grouping. Column 11 is again TaxValue.
            StrQry = "Select (Select RegisterNo from Master_account where ID=T.Account)  as [GSTIN/UIN of Recipient],(Select Name from Master_account where ID=T.Account) as  [Receiver Name],TowardsVNo as [Invoice/Advance Receipt Number],RefDate as [Invoice/Advance Receipt Date],VNo as  [Note/Refund Voucher Number],Convert(NVarchar(20),Date,103) as [Note/Refund Voucher Date],'C' as [Document Type],'33.Tamil Nadu' as [Place of Supply],Convert(Decimal(15,2),Max(InvoiceValue)) as [Note/Refund Voucher Value],'' as [Applicable %Tax Rate],(Select Convert(Decimal(15,2),TaxRate) from Master_Account where ID=T.Tax ) as [Tax Rate],Convert(Decimal(15,2),SUM(Taxable)) as TaxValue ,'' as Cess,'' as [Pre GST] from (Select VNo,Account,RefDate,TowardsVNo,Taxable ,Tax,TaxAmount,Date," & Invoicevalue & " Invoicevalue ,V_SNo from GSTR1B  sb Where Date between '" & fromDate & "' and  '" & Todate & "'  And TransType<>'Sales' " & Extra_Condition & GST_Condition & "  )T Group By VNo,Account,Date,Tax,V_SNo ,ReFDate,TowardsVNo Order By Date,V_SNo"
            Dt = General_Class.Get_Datatable(StrQry)
            Dt.TableName = "CDNR"
            AL.Add(Dt)
            Dt = Nothing
            NDt.Add(",11,")

            ''------------Excempted Loading-------------

            St_String = "Excempted Loading"
            Extra_Condition = ""

            ' Only Tax 34 sales. The inner CASE labels each account by whether RegisterNo is empty
            ' and whether TaxType is 'STATE TAX' or 'INTER STATE TAX', and that label becomes
            ' Place of Supply. Any other TaxType gives NULL, and those rows group together.
            StrQry = "Select 'N' as Type,GSTIn as [Place of Supply],'' as [Applicable %Tax Rate],(Select Convert(Decimal(15,2),TaxRate) from Master_Account where ID=T.Tax ) as [Tax Rate],Convert(Decimal(15,2),SUM(Taxable)) as TaxValue ,'' as Cess,'' as [E-Commerce GSTIN] from (Select VNo,Account,Taxable ,Tax,TaxAmount,Date,'0' Invoicevalue ,V_SNo,(Select Case When Registerno<>'' and TaxType='STATE TAX' Then 'Intra-State supplies to registered persons' When Registerno<>'' and TaxType='INTER STATE TAX' Then 'Inter-State supplies to registered persons' When Registerno='' and TaxType='STATE TAX' Then 'Intra-State supplies to unregistered persons' When Registerno='' and TaxType='INTER STATE TAX' Then 'Inter-State supplies to unregistered persons' end from Master_Account Where sb.Account=ID) as GSTIn from GSTR1B sb Where Tax=34 and  Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='Sales' " & Extra_Condition & GST_Condition & " )T Group By GSTIn,Tax Order By Tax"
            Dt = General_Class.Get_Datatable(StrQry)
            Dt.TableName = "Excempted"
            AL.Add(Dt)
            Dt = Nothing
            NDt.Add(",4,")

            ' Summary of All GSTR3B details


            St_String = "GSTR 3 B Loading"
            Extra_Condition = ""

            ' Each branch splits Taxable on Tax 34. For example, a row with Tax 34 and Taxable 500
            ' adds 500 to Exempted and 0 to Taxable. The third branch reads GSTR2B purchases and
            ' does not use GST_Condition.
            StrQry = "  Select 'GSTR 3.1 Sales' as GSTR3B, SUM(Exempted) as Exempted,Sum(Taxable) as Taxable,Sum(IGst) as IGst,Sum(StateTax) as StateTax,Sum(CentralTax) as CentralTax From (Select Case When Tax=34 Then Taxable Else 0 End as Exempted,Case When Tax<>34 Then Taxable Else 0 End as Taxable,IGst as IGst,SGST as StateTax ,SGST as CentralTax FROM GSTR1B Where  Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='Sales' " & Extra_Condition & GST_Condition & " )T"

            StrQry += " Union All"
            StrQry += " Select 'GSTR 3.1 CreditNote' as GSTR3B, SUM(Exempted) as Exempted,Sum(Taxable) as Taxable,Sum(IGst) as IGst,Sum(StateTax) as StateTax,Sum(CentralTax) as CentralTax From (Select Case When Tax=34 Then Taxable Else 0 End as Exempted,Case When Tax<>34 Then Taxable Else 0 End as Taxable,IGst as IGst,SGST as StateTax ,SGST as CentralTax FROM GSTR1B Where  Date between '" & fromDate & "' and  '" & Todate & "'  And TransType<>'Sales' " & Extra_Condition & GST_Condition & " )T"

            StrQry += " Union All"
            StrQry += " Select 'GSTR 3.2 Return' as GSTR3B, SUM(Exempted) as Exempted,Sum(Taxable) as Taxable,Sum(IGst) as IGst,Sum(StateTax) as StateTax,Sum(CentralTax) as CentralTax From (Select Case When Tax=34 Then Taxable Else 0 End as Exempted,Case When Tax<>34 Then Taxable Else 0 End as Taxable,IGst as IGst,SGST as StateTax ,SGST as CentralTax FROM GSTR2B Where  Date between '" & fromDate & "' and  '" & Todate & "'  And TransType='Purchase' " & Extra_Condition & " )T"


            ' Union All keeps all three summary rows. A branch with no matching rows gives NULL
            ' sums, which the export writes as empty cells.
            Dt = General_Class.Get_Datatable(StrQry)
            Dt.TableName = "GSTR3B"
            AL.Add(Dt)
            Dt = Nothing
            ' Only columns 1 to 4 are marked numeric, so CentralTax (column 5) is written as text.
            NDt.Add(",1,2,3,4,")

            ' Runs only after all six sections have loaded, so AL and NDt each hold six entries
            ' here.
            GSTR_1_B_UPDATION()
        Catch ex As Exception

        End Try
        Return Nothing
    End Function
    Public Sub GSTR_1_B_UPDATION()


        ExportToExcel()

    End Sub
    ''' <summary>
    ''' Writes every loaded section of AL as one worksheet of an Excel (XML spreadsheet) workbook
    ''' at Path; the columns listed in the matching NDt entry are written as numbers.
    ''' </summary>
    Public Sub ExportToExcel()
        St_String = "Excel Writing"
        L_Entry = 0
        ' Totals the rows before writing so Timer1 has its denominator. Header rows are not
        ' counted.
        For Each T As DataTable In AL
            L_Entry += T.Rows.Count
        Next
        Dim Xml As New System.Text.StringBuilder
        Xml.AppendLine("<?xml version=""1.0""?>")
        Xml.AppendLine("<?mso-application progid=""Excel.Sheet""?>")
        Xml.AppendLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        ' TI pairs each table with its NDt entry by position.
        For TI As Integer = 0 To AL.Count - 1
            Dim T As DataTable = AL(TI)
            Dim NumCols As String = NDt(TI)
            ' Sheet names, headers and text values are XML-escaped so characters such as & or <
            ' keep the document well-formed.
            Xml.AppendLine("<Worksheet ss:Name=""" & Security.SecurityElement.Escape(T.TableName) & """><Table>")
            Xml.Append("<Row>")
            For Each C As DataColumn In T.Columns
                Xml.Append("<Cell><Data ss:Type=""String"">" & Security.SecurityElement.Escape(C.ColumnName) & "</Data></Cell>")
            Next
            Xml.AppendLine("</Row>")
            For Each R As DataRow In T.Rows
                Xml.Append("<Row>")
                For CI As Integer = 0 To T.Columns.Count - 1
                    ' DBNull becomes an empty string. The invariant culture gives a '.' decimal
                    ' separator, as the Number cell type expects.
                    Dim V As String = If(IsDBNull(R(CI)), "", Convert.ToString(R(CI), Globalization.CultureInfo.InvariantCulture))
                    ' Wrapping the index in commas stops column 1 from matching ",11,". Values
                    ' that IsNumeric rejects fall back to a String cell, even in numeric columns.
                    If NumCols.Contains("," & CI & ",") And IsNumeric(V) Then
                        Xml.Append("<Cell><Data ss:Type=""Number"">" & V & "</Data></Cell>")
                    Else
                        Xml.Append("<Cell><Data ss:Type=""String"">" & Security.SecurityElement.Escape(V) & "</Data></Cell>")
                    End If
                Next
                Xml.AppendLine("</Row>")
                U_Entry += 1
            Next
            Xml.AppendLine("</Table></Worksheet>")
        Next
        Xml.AppendLine("</Workbook>")
        ' The whole workbook is built in memory and written once as UTF-8 XML, whatever extension
        ' the user chose.
        IO.File.WriteAllText(Path, Xml.ToString(), System.Text.Encoding.UTF8)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. Before L_Entry is set, dividing by zero Decimal throws, and the empty
    ''' Catch leaves the labels unchanged.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Me.TStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% "
            Me.TProgress.Text = St_String
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Also runs after a failed load, because DoWork swallows exceptions, so "Process Completed"
    ''' does not mean a file was written.
    ''' </summary>
    Private Sub BW1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        Try
            Timer1.Enabled = False
            Me.TStatus.Text = Math.Ceiling((U_Entry / L_Entry) * 100) & "% "
            Me.TProgress.Text = "Process Completed"
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Any day picked in the calendar dialog selects that whole month. Cancelling keeps the
    ''' previous range.
    ''' </summary>
    Private Sub Month_BTN_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Month_BTN.Click

        Dim MCal As New frmMonthCalender

        If MCal.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim tmp_Date As Date = MCal.MCalender.SelectionStart.Date
            fromDate = tmp_Date.Month & "/" & "01" & "/" & tmp_Date.Year
            Todate = tmp_Date.Month & "/" & Date.DaysInMonth(tmp_Date.Year, tmp_Date.Month) & "/" & tmp_Date.Year

            Me.Month_BTN.Text = Format(tmp_Date, "MMMM-yyyy")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. GSTR_1_B_ only touches fields, and the controls are updated by
    ''' Timer1.
    ''' </summary>
    Private Sub BW1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        Try
            GSTR_1_B_()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A path must be chosen first; cancelling the dialog returns before the timer or worker
    ''' starts. The default name comes from the month label, e.g. "GSTR_" followed by the button
    ''' text.
    ''' </summary>
    Private Sub BTNExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNExport.Click
        Try
            Dim P_Dialog As New SaveFileDialog
            P_Dialog.Filter = "Excel|*.xls;*.xlsx"
            P_Dialog.FileName = "GSTR_" & Me.Month_BTN.Text
            If P_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Path = P_Dialog.FileName
            Else
                Exit Sub
            End If

            Timer1.Enabled = True
            BW1.WorkerSupportsCancellation = True
            BW1.WorkerReportsProgress = True
            BW1.CancelAsync()
            ' If BW1 is still busy, RunWorkerAsync throws and the Catch ignores it, so a second
            ' click during an export starts nothing new.
            BW1.RunWorkerAsync(Text)
        Catch ex As Exception

        End Try
    End Sub
End Class
