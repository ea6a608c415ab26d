Imports DevExpress.XtraBars

Public Class ReportTests

    ''' <summary>The 97 ribbon items that MAINFORM.Report_ItemClick opens in MASTER_REPORT2.</summary>
    Public Shared ReadOnly Items As String() = {"SI_SALES_BILL_SUMMARY", "SI_SALES_BILL_DETAILED", "SI_ESTIMATE_SUMMARY", "SI_ESTIMATE_DETAILED", "SI_ESTIMATE_PRODUCT_SALES", "PI_PURCHASE_BILL_SUMMARY", "PI_PURCHASE_BILL_DETAILED", "PI_PRODUCT_PURCHASE", "PR_STOCK_TAG_INFO", "PR_STOCK_DETAILED", "PR_STOCK_SUMMARY", "AC_DAYBOOK_SUMMARY", "AC_CASH_BOOK", "AC_BANK_BOOK", "AC_GROUP_LEDGER", "AC_ENTRY_SUMMARY", "AC_ENTRY_DETAILED", "PR_CLOSING_STOCKVALUE", "AC_ACCOUNTSUMMARY", "AC_SILVERSUMMARY", "AC_METTALACSUMMARY", "PR_OPENING_BOOKVALUE", "AC_TRIAL_BALANCE", "AC_PROFIT_LOSS", "AC_BALANCE_SHEET", "SI_PRODUCT_TYPE_SALES", "SI_PRODUCT_CATEGORY_SALES", "SI_PRODUCT_SALES_SUMMARY", "AC_CUSTOMER_DETAILS", "AC_SUPPLIER_DETAILS", "AC_GENERAL_ACCOUNTS", "AC_JOURNAL_BOOK", "PR_PHYSICALSTOCK_INFO", "AC_SHORTACSUMMARY", "AC_CASHSUMMARY", "AC_MELTGOLDSUMMARY", "AC_MELTSILVERSUMMARY", "AC_OTHERINCEXPSUMMARY", "PR_STOCK_INFO", "CH_CHITLEDGER", "CH_CHITSUMMARY", "CH_CHITRECEIPTS", "CH_CHITPAYMENTS", "CH_CHITDETAILS", "CH_CHITPAYABLE", "CH_CHITSCHEMES", "CH_CHITMEMBERS", "PR_STOCK_LEDGER", "PB_LOANSUMMARY", "PR_BOOKSTOCKSUMMARY", "PR_LOTPENDING", "PR_LOTDETAILED", "PR_LOTSUMMARY", "PR_TAGDETAILED", "PR_TAGSUMMARY", "PR_BOOKSTOCKLEDGER", "PR_CLOSING_BOOKVALUE", "PL_SALARYSTATEMENT", "PL_DAILYATTENDANCE", "PL_EMPLOYEELEDGER", "SI_PRODUCT_SALES_DETAILED", "SI_Sales_Tally_Report", "PR_Stock_DayBook", "AC_CONSOLIDATE_SUMMARY", "CH_CHITNETRECEIPT", "PB_LOANNETRECEIPT", "PB_LOANDETAILS", "PB_PAWNLEDGER", "PB_Loanpayment", "PB_LOANRECEIPT", "PB_LOANFINALSUMMARY", "SI_SALES_PROFITDETAILED", "AC_OLD_MATERIAL_LEDGER", "AC_PRODUCTPROCESS", "CH_CHITGROUPRECEIPTS", "CH_CHITGIFTDETAILS", "AC_TRANSACTION_SUMMARY", "CH_CHITRECEIVABLE", "CH_CHITFULLPAID", "PR_LOCATIONTRANSFER", "SI_SALES_PROFIT_INFO", "AC_ACCOUNTLEDGER_CASH", "AC_ACCOUNTLEDGER_GOLD", "AC_ACCOUNTLEDGER_SILVER", "AC_TRIAL_BALANCE_DETAILED", "AC_DAYBOOK_DAYBOOK", "AC_DAYBOOKLEDGER", "AC_DAYBOOK_ENTRY_SUMMARY", "PR_BOOK_STOCK", "PR_TRANS_DETAILED", "PR_TRANS_PRODUCT_SUMMARY", "SI_PRODUCT_SALESS", "SI_CUSTOMER_ORDER_INFO", "PB_DAYBOOK", "SI_APPROVAL_SUMMARY", "SI_APPROVAL_PENDING", "AC_SHORTS_SPLIT_SUMMARY"}

    Private Shared company As String
    Private Shared signedIn As Boolean

    Private Shared Function ErrorFile() As String
        Return IO.Path.Combine(Application.StartupPath, "errorfile.txt")
    End Function

    Private Shared Function ErrorText() As String
        Return If(IO.File.Exists(ErrorFile()), IO.File.ReadAllText(ErrorFile()), "")
    End Function

    ''' <summary>One company per class with a few sales, purchases and receipts, signed in as ADMIN.</summary>
    Private Shared Function Start() As SelnoNix.MAINFORM
        If company Is Nothing Then
            company = SqlStandIn.NewCompany("REPORTS9")
            Seed(company)
        End If
        Dim m = App.Main()
        ' Signs in to this class's company once (other classes may have left another company open).
        If Not signedIn OrElse m.Menu_Logout.Visibility <> BarItemVisibility.Always Then
            m = Session.Login(company, "ADMIN", "admin")
            signedIn = True
        End If
        Return m
    End Function

    Private Shared Sub Exec(sql As String)
        Using con As New SqlClient.SqlConnection(SqlStandIn.ConnectionString(company))
            con.Open()
            Using cmd As New SqlClient.SqlCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Sub Seed(db As String)
        Dim d = Date.Today.ToString("yyyy-MM-dd")
        Exec("Insert Into Master_Account(Name,Parent,IsGroup,AccountType,Phone1,City,Company,Debit_OLD,Credit_OLD) Values('RAMU','CUSTOMER',0,3,'9000000001','MADURAI',1,0,0)")
        Exec("Insert Into Master_Account(Name,Parent,IsGroup,AccountType,Phone1,City,Company,Debit_OLD,Credit_OLD) Values('GOLDSMITH','SUPPLIER',0,4,'9000000002','CHENNAI',1,0,0)")
        Exec("Insert Into Master_Product(Name,Parent,ISGroup,Type,Company) Values('RING','GOLD',0,'GOLD',1)")
        Dim cust = "(Select ID From Master_Account Where Name='RAMU')", supp = "(Select ID From Master_Account Where Name='GOLDSMITH')"
        Dim cash = "(Select ID From Master_Account Where Name='CASH')", ring = "(Select ID From Master_Product Where Name='RING')"
        ' A credit purchase of 2 rings, 10 g, 10000.
        Exec("Insert Into Purchase_Header(VNo,Date,Account,Type,Term,TotalItems,BillWeight,Taxable,InvoiceValue,NetAmount,Company) Values('P1','" & d & "'," & supp & ",'PURCHASE','CREDIT',1,10,10000,10000,10000,1)")
        Exec("Insert Into Purchase_Body(VNo,SNo,Product,Quantity,Weight,NetWeight,PurchaseRate,Taxable,TAXAmount,NetAmount,Company) Values('P1',1," & ring & ",2,10,10,1000,10000,0,10000,1)")
        ' A sale of 1 ring, 4 g: 6000 + 180 tax, 2000 cash, 4180 credit.
        Exec("Insert Into Sales_Header(VNo,Date,Account,Type,TotalItems,BillWeight,Taxable,NetAmount,CashReceipt,CashRefund,Card,UPI,Cheque,Credit,CashAccount,Company) Values('S1','" & d & "'," & cust & ",'SALES',1,4,6000,6180,2000,0,0,0,0,4180," & cash & ",1)")
        Exec("Insert Into Sales_Body(VNo,SNo,Product,Quantity,Weight,NetWeight,SalesRate,PurchaseRate,Taxable,TAXAmount,NetAmount,Company) Values('S1',1," & ring & ",1,4,4,1500,1000,6000,180,6180,1)")
        ' A receipt of 1000 from the customer into cash, as the receipt entry writes it.
        Exec("Insert Into Cash_Header(Date,Type,VNo,Account,Contra,AccountType,Debit,Credit,Company) Values('" & d & "','RECEIPT','R1'," & cash & "," & cust & ",1,1000,0,1)")
        Exec("Insert Into Cash_Body(VNo,Date,Contra,Type,Account,AccountType,Debit,Credit,Comment1,Company) Values('R1','" & d & "'," & cash & ",'RECEIPT'," & cust & ",3,0,1000,'ON ACCOUNT',1)")
    End Sub

    ''' <summary>Clicks a report item, takes the default options with OK and returns the report window.</summary>
    Private Shared Function Run(main As SelnoNix.MAINFORM, name As String) As SelnoNix.MASTER_REPORT2
        Dim item = DirectCast(GetType(SelnoNix.MAINFORM).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(main), BarItem)
        App.Click(item)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        rep.OK_BUTTON.PerformClick()
        App.Pump()
        Return rep
    End Function

    <Fact>
    Public Sub Every_report_item_runs_its_query_without_error()
        Dim main = Start()
        Dim failed As New List(Of String)
        For Each name In Items
            Dim before = ErrorText()
            Dim rep = Run(main, name)
            Dim after = ErrorText()
            If after.Length > before.Length Then failed.Add(name & ": " & after.Substring(before.Length))
            If TypeOf rep.DGV.DataSource IsNot DataTable Then failed.Add(name & ": no rows bound")
            rep.Close()
            App.Pump()
        Next
        Assert.True(failed.Count = 0, String.Join(vbLf & vbLf, failed))
    End Sub

    Private Shared Function Rows(rep As SelnoNix.MASTER_REPORT2) As DataTable
        Return DirectCast(rep.DGV.DataSource, DataTable)
    End Function

    Private Shared Function Row(rep As SelnoNix.MASTER_REPORT2, col As String, value As String) As DataRow
        Return Rows(rep).Rows.Cast(Of DataRow)().Single(Function(r) r(col).ToString() = value)
    End Function

    <Fact>
    Public Sub Sales_bill_summary_lists_the_bill_with_its_payments()
        Dim rep = Run(Start(), "SI_SALES_BILL_SUMMARY")
        Try
            Dim r = Row(rep, "VNo", "S1")
            Assert.Equal("RAMU", r("Customer").ToString())
            Assert.Equal(6180D, CDec(r("NetAmount")))
            Assert.Equal(2000D, CDec(r("Cash")))
            Assert.Equal(4180D, CDec(r("Credit")))
            Assert.Equal(180D, CDec(r("Tax")))
        Finally
            rep.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Stock_summary_nets_purchase_against_sales()
        Dim rep = Run(Start(), "PR_STOCK_SUMMARY")
        Try
            Dim r = Row(rep, "Product", "RING")
            Assert.Equal(1D, CDec(r("Pcs")))
            Assert.Equal(6D, CDec(r("Weight")))
        Finally
            rep.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Trial_balance_shows_customer_and_supplier_balances()
        Dim rep = Run(Start(), "AC_TRIAL_BALANCE")
        Try
            Assert.Equal(3180D, CDec(Row(rep, "Account", "RAMU")("Debit")))
            Assert.Equal(10000D, CDec(Row(rep, "Account", "GOLDSMITH")("Credit")))
            Assert.Equal(1000D, CDec(Row(rep, "Account", "CASH")("Debit")))
        Finally
            rep.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Cash_book_takes_sales_cash_and_receipts()
        Dim rep = Run(Start(), "AC_CASH_BOOK")
        Try
            Dim moves = Rows(rep).Rows.Cast(Of DataRow)().Where(Function(r) r("VNo").ToString() <> "").ToList()
            Assert.Equal(3000D, moves.Sum(Function(r) CDec(r("Receipt"))))
            Assert.Contains(moves, Function(r) r("VNo").ToString() = "R1" AndAlso CDec(r("Receipt")) = 1000D)
            Assert.Equal("3000.Dr", Row(rep, "Particulars", "TOTAL")("Balance").ToString())
        Finally
            rep.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Customer_filter_and_print_preview()
        Dim main = Start()
        App.Click(main.AC_ACCOUNTLEDGER_CASH)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        Try
            ' The account is picked from the list the button beside the box opens.
            Dim listed As New List(Of String)
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
                Sub(s)
                    s.SEARCHTXT.Text = "RA"
                    App.Pump()
                    For Each r As DataGridViewRow In s.DGV.Rows
                        listed.Add(CStr(r.Cells(1).Value))
                    Next
                    Dim ramu = s.DGV.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(1).Value) = "RAMU")
                    If ramu IsNot Nothing Then
                        s.DGV.CurrentCell = ramu.Cells(1)
                        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(s.DGV, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                    End If
                    ClickControl(s.BTN_OK)
                End Sub)
            ClickControl(rep.BTN_textname1)
            Assert.Contains("RAMU", listed)
            Assert.Equal("RAMU", rep.Ttextname1.Text)
            rep.OK_BUTTON.PerformClick()
            App.Pump()
            Dim moves = Rows(rep).Rows.Cast(Of DataRow)().Where(Function(r) r("VNo").ToString() <> "").ToList()
            Assert.Equal(4180D, CDec(moves.Single(Function(r) r("VNo").ToString() = "S1")("Debit")))
            Assert.Equal(1000D, CDec(moves.Single(Function(r) r("VNo").ToString() = "R1")("Credit")))
            ' GridAdjust turns the balance column into the running balance and fills the TOTAL row.
            Dim total = Row(rep, "Particulars", "TOTAL")
            Assert.Equal(4180D, CDec(total("Debit")))
            Assert.Equal(1000D, CDec(total("Credit")))
            Assert.Equal("3180.Dr", total("Balance").ToString())
            Assert.Contains("RAMU", rep.Reportbutton.Caption)
            ' Preview is clicked on the report's bar.
            rep.barDockControlTop.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Preview").PerformClick()
            App.Pump()
            Dim preview = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Text = "Print Preview")
            Assert.NotNull(preview)
            Assert.True(CInt(CallByName(preview, "PageCount", CallType.Get)) >= 1)
            ' The preview prints the grid's rows: the sale, the receipt and the total line.
            Dim printed = DirectCast(CallByName(preview, "Lines", CallType.Get), String())
            Assert.Contains(printed, Function(l) l.Contains("S1") AndAlso l.Contains("4180"))
            Assert.Contains(printed, Function(l) l.Contains("R1") AndAlso l.Contains("1000"))
            Assert.Contains(printed, Function(l) l.Contains("TOTAL") AndAlso l.Contains("3180.Dr"))
            preview.Close()
        Finally
            rep.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Day_book_posts_sales_credit_and_purchase()
        Dim rep = Run(Start(), "AC_DAYBOOK_SUMMARY")
        Try
            Assert.Equal(6180D, CDec(Row(rep, "Particulars", "SALES")("Credit")))
            Assert.Equal(4180D, CDec(Row(rep, "Particulars", "TORLAREL CREDIT")("Debit")))
            Assert.Equal(10000D, CDec(Row(rep, "Particulars", "GOLDSMITH PURCHASE CREDIT")("Credit")))
        Finally
            rep.Close()
        End Try
    End Sub

    ''' <summary>Raises a control's Click as the mouse does (labels used as buttons).</summary>
    Private Shared Sub ClickControl(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Preview() As Form
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Text = "Print Preview")
    End Function

    <Fact>
    Public Sub Drill_down_opens_the_customers_account_details_and_prints_them()
        Dim rep = Run(Start(), "SI_SALES_BILL_SUMMARY")
        Dim details As New List(Of String)
        Dim printed As String() = {}
        Dim fault = ""
        Try
            ' The customer cell of bill S1 focused, then Goto > Edit History in the grid's menu.
            rep.GridView1.FocusedRowHandle = Rows(rep).Rows.IndexOf(Row(rep, "VNo", "S1"))
            rep.GridView1.FocusedColumn = rep.GridView1.Columns("Customer")
            Dialogs.OnDialog(Of SelnoNix.frmAccountDetails)(
                Sub(d)
                    Try
                        For Each r As DataRow In DirectCast(d.GRID.DataSource, DataTable).Rows
                            details.Add(r(0) & "|" & Val(r(6) & "") & "|" & Val(r(13) & ""))
                        Next
                        ClickControl(d.BTN_Print)
                        Dim p = Preview()
                        If p IsNot Nothing Then printed = DirectCast(CallByName(p, "Lines", CallType.Get), String()) : p.Close()
                    Catch ex As Exception
                        fault = ex.ToString()
                    Finally
                        d.Close()
                    End Try
                End Sub)
            rep.EditHistory.PerformClick()
            Assert.Equal("", fault)
            ' The credit line: the customer's sales and the ledger balance (6180 sale - 2000 cash - 1000 receipt).
            Assert.Equal({"Credit|6180|3180"}, details.ToArray())
            Assert.Contains(printed, Function(l) l.StartsWith("Credit") AndAlso l.Contains("3180"))
        Finally
            rep.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("PI_PURCHASE_BILL_SUMMARY", "VNo", "P1", "NetAmount", "10000")>
    <InlineData("SI_PRODUCT_SALES_SUMMARY", "Product", "RING", "Tax", "180")>
    <InlineData("SI_SALES_PROFIT_INFO", "VNo", "S1", "Profit", "2000")>
    <InlineData("AC_PROFIT_LOSS", "Particulars", "PURCHASE", "Expense", "10000")>
    <InlineData("AC_BALANCE_SHEET", "Group", "CUSTOMER", "Assets", "3180")>
    <InlineData("AC_BALANCE_SHEET", "Group", "SUPPLIER", "Liabilities", "10000")>
    <InlineData("AC_GROUP_LEDGER", "Account", "GOLDSMITH", "Balance", "-10000")>
    <InlineData("PR_STOCK_LEDGER", "VNo", "S1", "Weight", "6")>
    Public Sub Report_figures_come_from_the_entries(item As String, keyColumn As String, key As String, column As String, expected As String)
        Dim rep = Run(Start(), item)
        Try
            Assert.Equal(CDec(expected), CDec(Row(rep, keyColumn, key)(column)))
        Finally
            rep.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("1.Today", 1)>
    <InlineData("2.This Week", 1)>
    <InlineData("3.This Month", 1)>
    <InlineData("4.Last Day", 0)>
    <InlineData("5.Last Week", 0)>
    <InlineData("6.Last Month", 0)>
    <InlineData("7.Financial Year", 1)>
    Public Sub Quick_date_ranges_set_the_dates_the_report_lists(quick As String, bills As Integer)
        Dim main = Start()
        App.Click(main.SI_SALES_BILL_SUMMARY)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        Try
            Dim t = Date.Today, dow = CInt(t.DayOfWeek), month1 = t.AddDays(1 - t.Day)
            Dim expected As Date() = Nothing
            Select Case quick(0)
                Case "1"c : expected = {t, t}
                Case "2"c : expected = {t.AddDays(-dow), t.AddDays(6 - dow)}
                Case "3"c : expected = {month1, month1.AddMonths(1).AddDays(-1)}
                Case "4"c : expected = {t.AddDays(-1), t.AddDays(-1)}
                Case "5"c : expected = {t.AddDays(-dow - 7), t.AddDays(-dow - 1)}
                Case "6"c : expected = {month1.AddMonths(-1), month1.AddDays(-1)}
                Case "7"c : expected = {CDate(SqlStandIn.Scalar(company, "Select StartDate From Master_Company Where ID=1")), CDate(SqlStandIn.Scalar(company, "Select EndDate From Master_Company Where ID=1"))}
            End Select
            rep.TQuick.SelectedItem = quick
            Assert.Equal(expected(0), rep.Tfromdate.Value.Date)
            Assert.Equal(expected(1), rep.Ttodate.Value.Date)
            rep.OK_BUTTON.PerformClick()
            App.Pump()
            Assert.Equal(bills, Rows(rep).Rows.Count)
        Finally
            rep.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("", "", 1)>
    <InlineData("", "S1 to 5", 1)>
    <InlineData("", "S2 to 9", 0)>
    <InlineData("RAMU", "", 1)>
    <InlineData("GOLDSMITH", "", 0)>
    Public Sub Sales_summary_options_filter_by_customer_and_bill_range(customer As String, bills As String, expected As Integer)
        Dim main = Start()
        App.Click(main.SI_SALES_BILL_SUMMARY)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        Try
            rep.Ttextname1.Text = customer
            rep.Ttextname2.Text = bills
            rep.OK_BUTTON.PerformClick()
            App.Pump()
            Assert.Equal(expected, Rows(rep).Rows.Count)
        Finally
            rep.Close()
        End Try
    End Sub

End Class
