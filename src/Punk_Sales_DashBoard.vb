' Shows a sales dashboard grid with one row for each of up to five of the latest days, on or
' before a chosen date, that have pump readings with a nonzero opening. Dash_Sales builds one of
' two SQL queries depending on the stored SALES_REPORT_DASHBOARD setting, runs it through
' General_Class.Get_Datatable and copies each result row into SDGV. The shared DateValue field
' holds the cutoff date as yyyy-MM-dd text; form load sets it to today and the date picker
' replaces it, and each change reloads the grid. Clicking the label switches and saves the report
' mode, and clicking a row's view cell opens a daily ledger for that row's date.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class Punk_Sales_DashBoard

    ''' <summary>
    ''' Cutoff date for the query, kept as yyyy-MM-dd text so it can be placed straight into the SQL
    ''' string; it is empty until form load sets it, and the date picker reads it back to preset the
    ''' calendar.
    ''' </summary>
    Dim DateValue As String = ""
    ''' <summary>
    ''' Rebuilds the grid from scratch; any error while building or running the query is swallowed
    ''' and leaves the grid empty.
    ''' </summary>
    Public Sub Dash_Sales()
        Try

            ' The grid is cleared first so that grid row index i in the loop below matches result
            ' row i.
            SDGV.Rows.Clear()
            Dim Dt As New DataTable
            Dim query As String = ""
            Dim Value_salesreport As String = ""
            Label1.Text = "SALES Dashboard:"
            ' Only the exact text CREDIT SALES ONLY selects the first query; any other value,
            ' including ALL ITEM SALES or an empty setting, falls through to the Else branch.
            Value_salesreport = MAINFORM.GENERAL_OPTIONS_1("SALES_REPORT_DASHBOARD")
            If Value_salesreport = "CREDIT SALES ONLY" Then
                ' Inner table T turns each pump reading into quantity and rate columns per fuel by
                ' matching the pump's Master_Account name (starts with power or petrol, contains
                ' diesel), with 0 for the other fuels. The outer query groups by date, sums
                ' quantities and takes MAX of each rate, so a day with a rate change values all
                ' its quantity at the higher rate. In this mode CashSALES is meter value minus
                ' billed value, NETCash adds cash-account receipts and subtracts payments, and
                ' OtherSales and CreditSales are fixed at 0.
                query = "Select Date,Convert(Nvarchar(20),Convert(Decimal(15,2),Sum(PPower)))+'/ '+Convert(Nvarchar(20),Convert(Decimal(15,2),MAX(PPRate)) ) as Power,Convert(Nvarchar(20),Convert(Decimal(15,2),Sum(Petrol ))" & _
                    ")+'/ '+Convert(Nvarchar(20),Convert(Decimal(15,2),MAX(PRate)) ) as Petrol,Convert(Nvarchar(20),Convert(Decimal(15,2),Sum(Diesel )))+'/ '+Convert(Nvarchar(20),Convert(Decimal(15,2),MAX(DRate)) )" & _
                    " as Diesel,Convert(Decimal(15,2),MAX(PPRate )*Sum(PPower)+MAX(DRate  )*Sum(Diesel )+MAX(PRate  )*Sum(Petrol )) as SalesByMETER,(Select Sum(NetAmount)  from Sales_Header Where Date=T.Date) as SalesByBILL,Convert(Decimal(15,2),MAX(PPRate )*Sum(PPower)+MAX(" & _
                    " DRate )*Sum(Diesel )+MAX(PRate  )*Sum(Petrol )-IsNull((Select Sum(NetAmount)  from Sales_Header Where Date=T.Date),0)) as CashSALES, (Select Sum(Credit)  from Cash_Body Where  vno " & _
                    "in (select VNo  from Cash_Header  where  accounttype=1  And Date=T.Date)) as CashRECEIPT,(Select Sum(Debit)  from Cash_Body Where  vno in (select VNo  from Cash_Header  where  accounttype=1  And Date=T.Date) ) as CashPAYMENT,IsNull(MAX(PPRate )*Sum(" & _
                    "PPower)+MAX(DRate  )*Sum(Diesel )+MAX(PRate  )*Sum( Petrol),0) -IsNull((Select Sum(NetAmount)  from Sales_Header Where  Date=T.Date),0)+ISNull((Select Sum(Credit)  from Cash_Body Where  vno in (select VNo  from Cash_Header " & _
                    " where  accounttype=1  And Date=T.Date)),0) -IsNull((Select Sum(Debit)  from Cash_Body Where  vno in (select VNo  from Cash_Header  where  accounttype=1 And Date=T.Date) ),0) as NETCash,(Select Convert(Decimal(15,2),Sum(ClosingStock))   from " & _
                    "Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='PETROL') And T.Date=Date) as PETROLSTOCK " & _
                     ",ISNULL((Select Convert(Decimal(15,2),Sum(ClosingStock))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='DIESEL') And T.Date=Date),0) as DIESELSTOCK" & _
                          ",IsNull((Select Convert(Decimal(15,2),Sum(ClosingStock))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='POWER') And T.Date=Date),0) as POWERSTOCK " & _
                      ",IsNull((Select Convert(Decimal(15,0),Max(Variation ))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='PETROL') And T.Date=Date),0) as PETROLVAR " & _
                       ",IsNull((Select Convert(Decimal(15,0),Max(Variation ))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='DIESEL') And T.Date=Date),0) as DIESELVAR " & _
                       ",IsNull((Select Convert(Decimal(15,0),Max(Variation ))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='POWER') And T.Date=Date),0) as POWERVAR,0 as OtherSales,0 as CreditSales " & _
                    " from (  Select Date,(Select Case When Name Like 'power%' then Convert(Decimal(15,3),p.Balance) else 0 end   from Master_Account  Where P.Pumpname =ID ) as PPower,(Select Case When Name Like 'petrol%' then Convert(Decimal(15,3),p.Balance) " & _
                    "else 0 end   from Master_Account  Where P.Pumpname =ID ) as Petrol,(Select Case When Name Like '%diesel%' then Convert(Decimal(15,3),p.Balance) else 0 end  from Master_Account  Where P.Pumpname =ID ) as Diesel,(Select Case When " & _
                    "Name Like 'power%' then Convert(Decimal(15,3),p.Salesrate ) else 0 end   from Master_Account  Where P.Pumpname =ID ) as PPRate,(Select Case When Name Like 'petrol%' then Convert(Decimal(15,3),p.Salesrate ) else 0 end   " & _
                    "from Master_Account  Where P.Pumpname =ID ) as PRate,(Select Case When Name Like '%diesel%' then Convert(Decimal(15,3),p.Salesrate ) else 0 end from Master_Account  Where P.Pumpname =ID )  as DRate  from Pumpreading_Body P " & _
                    "Where Date IN(Select Top(5) Date from ( Select Distinct(DATE) as Date from Pumpreading_Body Where Opening <>0 And Date<='" & DateValue & "')K Order By Date Desc) )T Group By Date  Order By Date Desc"
                Label1.Text &= "USER ONLY BILL FOR CREDIT SALES"
                ' The credit-only query returns 0 for CreditSales, so that column is hidden and
                ' the OtherSales column is relabelled.
                CreditSales.Visible = False
                OtherSales.HeaderText = "Cash Sales"
            Else
                ' Same per-fuel breakdown as above, but bills are split: bills on Account 37 form
                ' CashSales, all others form CreditSales, and OtherSales is meter value minus all
                ' bills. For example, 100 petrol at 95.50 and 200 diesel at 88.00 give
                ' SalesByMETER 9550 + 17600 = 27150.00, with Petrol shown as '100.00/ 95.50'; with
                ' 20000 billed, OtherSales is 7150.00. NETCash here starts from the Account 37
                ' bills instead of the meter difference.
                query = "Select Date,Convert(Nvarchar(20),Convert(Decimal(15,2),Sum(PPower)))+'/ '+Convert(Nvarchar(20),Convert(Decimal(15,2),MAX(PPRate)) ) as Power" & _
                            ",Convert(Nvarchar(20),Convert(Decimal(15,2),Sum(Petrol )))+'/ '+Convert(Nvarchar(20),Convert(Decimal(15,2),MAX(PRate)) ) as Petrol" & _
                            ",Convert(Nvarchar(20),Convert(Decimal(15,2),Sum(Diesel )))+'/ '+Convert(Nvarchar(20),Convert(Decimal(15,2),MAX(DRate)) ) as Diesel" & _
                            ",Convert(Decimal(15,2),(MAX(PPRate )*Sum(PPower))+(MAX(DRate )*Sum(Diesel ))+(MAX(PRate)*Sum(Petrol ))) as SalesByMETER" & _
                            ",(Select Sum(NetAmount)  from Sales_Header Where Date=T.Date) as SalesByBILL" & _
                            ",Convert(Decimal(15,2),MAX(PPRate )*Sum(PPower)+MAX( DRate )*Sum(Diesel )+MAX(PRate)*Sum(Petrol)-IsNull((Select Sum(NetAmount)  from Sales_Header Where Date=T.Date),0)) as OtherSales" & _
                            ",IsNull((Select Sum(NetAmount)  from Sales_Header Where Date=T.Date and Account <>37),0) as CreditSales" & _
                            ",IsNull((Select Sum(NetAmount)  from Sales_Header Where Date=T.Date and Account=37),0) as CashSales" & _
                            ",(Select Sum(Credit)  from Cash_Body Where  vno in (select VNo  from Cash_Header  where  accounttype=1  And Date=T.Date)) as CashReceipt" & _
                        ",(Select Sum(Debit)  from Cash_Body Where  vno in (select VNo  from Cash_Header  where  accounttype=1  And Date=T.Date) ) as Cashpayment" & _
                      ",IsNull((Select Sum(NetAmount)  from Sales_Header Where  Date=T.Date And Account=37),0)+ISNull((Select Sum(Credit)  from Cash_Body Where  vno in (select VNo  from Cash_Header  where  accounttype=1  And Date=T.Date)),0) -IsNull((Select Sum(Debit)  from Cash_Body Where  vno in (select VNo  from Cash_Header  where  accounttype=1 And Date=T.Date) ),0) as NETCash "
                ' Tank closing stock is summed and variation maximised per fuel and date, with
                ' missing readings shown as 0; the date list takes the five latest distinct dates
                ' up to DateValue that have a nonzero opening reading.
                query += ",IsNull((Select Convert(Decimal(15,2),Sum(ClosingStock))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='PETROL') And T.Date=Date),0) as PETROLSTOCK " & _
                        ",IsNull((Select Convert(Decimal(15,2),Sum(ClosingStock))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='DIESEL') And T.Date=Date),0) as DIESELSTOCK" & _
                        ",IsNull((Select Convert(Decimal(15,2),Sum(ClosingStock))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='POWER') And T.Date=Date),0) as POWERSTOCK " & _
                        ",IsNull((Select Convert(Decimal(15,2),Max(Variation ))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='PETROL') And T.Date=Date),0) as PETROLVAR " & _
                        ",IsNull((Select Convert(Decimal(15,2),Max(Variation ))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='DIESEL') And T.Date=Date),0) as DIESELVAR " & _
                        ",IsNull((Select Convert(Decimal(15,2),Max(Variation ))   from Tank_Reading Where TankName=(Select Id  from Tank_Master Where OILType='POWER') And T.Date=Date),0) as POWERVAR " & _
                        " from ( Select Date,(Select Case When Name Like 'power%' then Convert(Decimal(15,3),p.Balance) else 0 end   from Master_Account  Where P.Pumpname =ID ) as PPower,(Select Case When Name Like 'petrol%' " & _
                        "then Convert(Decimal(15,3),p.Balance) else 0 end   from Master_Account  Where P.Pumpname =ID ) as Petrol,(Select Case When Name Like '%diesel%' then Convert(Decimal(15,3),p.Balance) else 0 end  from Master_Account  Where P.Pumpname =ID ) as Diesel,(Select Case When Name Like 'power%' then Convert(Decimal(15,3),p.Salesrate ) else 0 end   from Master_Account  Where P.Pumpname =ID ) as PPRate,(Select Case When Name Like 'petrol%' then Convert(Decimal(15,3),p.Salesrate ) else 0 end   from Master_Account  Where P.Pumpname =ID ) as PRate" & _
                        ",(Select Case When Name Like '%diesel%' then Convert(Decimal(15,3),p.Salesrate ) else 0 end from Master_Account  Where P.Pumpname =ID )  as DRate  from Pumpreading_Body P Where Date IN(Select Top(5) Date from ( Select Distinct(DATE) as Date from Pumpreading_Body Where Opening <>0  And Date<='" & DateValue & "')K Order By Date Desc) )T Group By Date Order By Date desc"
                Label1.Text &= "USER BILL FOR ALL TYPE OF SALES "
                ' Restores what the credit-only mode changed, since both modes reuse the same grid
                ' columns.
                CreditSales.Visible = True
                OtherSales.HeaderText = "Other Sales"
            End If
            Dt = General_Class.Get_Datatable(query)
            For i = 0 To Dt.Rows.Count - 1
                ' A failure on one row, such as a missing column, leaves that grid row partly
                ' filled and moves on to the next.
                Try
                    SDGV.Rows.Add()
                    If IsDBNull(Dt.Rows(i)("Date")) = False Then
                        ' The cell shows dd/MM/yyyy while its Tag keeps yyyy-MM-dd, which
                        ' SDGV_Cellclick passes to the ledger.
                        SDGV.Rows(i).Cells(SDate.Name).Value = Format(Dt.Rows(i)("Date"), "dd/MM/yyyy")
                        SDGV.Rows(i).Cells(SDate.Name).Tag = Format(Dt.Rows(i)("Date"), "yyyy-MM-dd")
                    End If
                    ' The fuel cells get the 'quantity/ rate' text built in SQL, not numbers.
                    SDGV.Rows(i).Cells(Diesel.Name).Value = Dt.Rows(i)("Diesel")
                    SDGV.Rows(i).Cells(Petrol.Name).Value = Dt.Rows(i)("Petrol")
                    SDGV.Rows(i).Cells(POWER.Name).Value = Dt.Rows(i)("POWER")
                    SDGV.Rows(i).Cells(SalesBYMETER.Name).Value = Dt.Rows(i)("SalesBYMETER")
                    SDGV.Rows(i).Cells(SalesBYBILL.Name).Value = Dt.Rows(i)("SalesBYBILL")
                    SDGV.Rows(i).Cells(OtherSales.Name).Value = Dt.Rows(i)("OtherSales")
                    SDGV.Rows(i).Cells(CreditSales.Name).Value = Dt.Rows(i)("CreditSales")
                    ' DataTable column lookup by name falls back to a case-insensitive match, so
                    ' the CashSALES column of the credit-only query fills this cell.
                    SDGV.Rows(i).Cells(CashSales.Name).Value = Dt.Rows(i)("CashSales")
                    SDGV.Rows(i).Cells(CashReceipt.Name).Value = Dt.Rows(i)("CashReceipt")
                    SDGV.Rows(i).Cells(CashPayment.Name).Value = Dt.Rows(i)("CashPayment")
                    SDGV.Rows(i).Cells(NETCash.Name).Value = Dt.Rows(i)("NETCash")
                    SDGV.Rows(i).Cells(PetrolStock.Name).Value = Dt.Rows(i)("PetrolStock")
                    SDGV.Rows(i).Cells(DieselStock.Name).Value = Dt.Rows(i)("DieselStock")
                    SDGV.Rows(i).Cells(PowerStock.Name).Value = Dt.Rows(i)("PowerStock")
                    SDGV.Rows(i).Cells(DieselVAR.Name).Value = Dt.Rows(i)("DieselVAR")
                    SDGV.Rows(i).Cells(PetrolVariance.Name).Value = Dt.Rows(i)("PetrolVAR")
                    SDGV.Rows(i).Cells(PowerVAR.Name).Value = Dt.Rows(i)("PowerVAR")
                    ' This text marks the view cell that SDGV_Cellclick reacts to.
                    SDGV.Rows(i).Cells(DView.Name).Value = "Ok"
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the calendar preset to the current cutoff, which relies on implicit conversion of the
    ''' yyyy-MM-dd text to a date. On OK it stores the pick in both formats and reloads the grid;
    ''' cancel changes nothing.
    ''' </summary>
    Private Sub TTodate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TTodate.Click
        Try
            Using frm As New frmMonthCalender
            frm.MCalender.SetDate(DateValue)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                DateValue = Format(frm.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                TTodate.Text = Format(frm.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                Dash_Sales()
            End If
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the cutoff to today before the first load, so DateValue is not empty when Dash_Sales
    ''' runs from here.
    ''' </summary>
    Private Sub Punk_Sales_DashBoard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SDGV.DefaultCellStyle.ForeColor = Color.Black
        DateValue = Format(Now.Date, "yyyy-MM-dd")
        TTodate.Text = Format(Now.Date, "dd/MM/yyyy")
        Dash_Sales()
    End Sub

    ''' <summary>
    ''' Opens the ledger in Daily mode for the clicked row's yyyy-MM-dd Tag, and the dialog result
    ''' is not used. Header clicks give an index of -1, which throws inside the Try and is ignored.
    ''' </summary>
    Private Sub SDGV_Cellclick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SDGV.CellClick

        Try
            If SDGV.Columns(e.ColumnIndex).Name = DView.Name Then
                Using Vd As New Ledger()
                Vd.Types = "Daily"
                Vd.RefName = SDGV.Rows(e.RowIndex).Cells(SDate.Name).Tag
                If Vd.ShowDialog = Windows.Forms.DialogResult.OK Then

                End If
                End Using
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reruns the load handler, so refresh also resets the cutoff to today and discards a date
    ''' chosen with the picker.
    ''' </summary>
    Private Sub BTN_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Refresh.Click
        Punk_Sales_DashBoard_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Lets the user switch the report mode: Yes stores ALL ITEM SALES, No stores CREDIT SALES
    ''' ONLY, and Cancel leaves everything unchanged.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Try
            'SELECT CREDIT SALES ONLY
            Dim st As String = "ALL ITEM SALES"
            Dim msgboxres As DialogResult = MsgBox("Press Yes->ALL ITEM SALES?" + vbCrLf + "Press No->CREDIT SALES ONLY?", MsgBoxStyle.YesNoCancel)
            If msgboxres = Windows.Forms.DialogResult.No Then
                st = "CREDIT SALES ONLY"
            ElseIf msgboxres = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            Dim res As Boolean = False
            ' Inserts the setting row the first time and updates it afterwards, keeping one
            ' SALES_REPORT_DASHBOARD row with the mode in Value1.
            If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='SALES_REPORT_DASHBOARD'", False) = 0 Then
                res = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('" & st & "','','','','SALES_REPORT_DASHBOARD')")
            Else
                res = General_Class.Cmd_Execute("UPDATE General_Settings SET Value1='" & st & "',Value2='',Value3='',Value4='' WHERE DESCRIPTION='SALES_REPORT_DASHBOARD'")
            End If
            ' The in-memory copy is updated too, because Dash_Sales reads the mode from MAINFORM
            ' and not from the table.
            MAINFORM.GENERAL_OPTIONS_1("SALES_REPORT_DASHBOARD") = st
            Dash_Sales()
        Catch ex As Exception

        End Try
    End Sub
End Class
