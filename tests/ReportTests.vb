Imports DevExpress.XtraBars

''' <summary>
''' The tests share one company per class through the Shared fields below. The entries are made
''' once, by Enter, and every test reads reports over that same data. A test must only read reports
''' and close them, never add entries, or the fixed figures asserted elsewhere would shift.
''' </summary>
Public Class ReportTests

    ''' <summary>The 97 ribbon items that MAINFORM.Report_ItemClick opens in MASTER_REPORT2.</summary>
    Public Shared ReadOnly Items As String() = {"SI_SALES_BILL_SUMMARY", "SI_SALES_BILL_DETAILED", "SI_ESTIMATE_SUMMARY", "SI_ESTIMATE_DETAILED", "SI_ESTIMATE_PRODUCT_SALES", "PI_PURCHASE_BILL_SUMMARY", "PI_PURCHASE_BILL_DETAILED", "PI_PRODUCT_PURCHASE", "PR_STOCK_TAG_INFO", "PR_STOCK_DETAILED", "PR_STOCK_SUMMARY", "AC_DAYBOOK_SUMMARY", "AC_CASH_BOOK", "AC_BANK_BOOK", "AC_GROUP_LEDGER", "AC_ENTRY_SUMMARY", "AC_ENTRY_DETAILED", "PR_CLOSING_STOCKVALUE", "AC_ACCOUNTSUMMARY", "AC_SILVERSUMMARY", "AC_METTALACSUMMARY", "PR_OPENING_BOOKVALUE", "AC_TRIAL_BALANCE", "AC_PROFIT_LOSS", "AC_BALANCE_SHEET", "SI_PRODUCT_TYPE_SALES", "SI_PRODUCT_CATEGORY_SALES", "SI_PRODUCT_SALES_SUMMARY", "AC_CUSTOMER_DETAILS", "AC_SUPPLIER_DETAILS", "AC_GENERAL_ACCOUNTS", "AC_JOURNAL_BOOK", "PR_PHYSICALSTOCK_INFO", "AC_SHORTACSUMMARY", "AC_CASHSUMMARY", "AC_MELTGOLDSUMMARY", "AC_MELTSILVERSUMMARY", "AC_OTHERINCEXPSUMMARY", "PR_STOCK_INFO", "CH_CHITLEDGER", "CH_CHITSUMMARY", "CH_CHITRECEIPTS", "CH_CHITPAYMENTS", "CH_CHITDETAILS", "CH_CHITPAYABLE", "CH_CHITSCHEMES", "CH_CHITMEMBERS", "PR_STOCK_LEDGER", "PB_LOANSUMMARY", "PR_BOOKSTOCKSUMMARY", "PR_LOTPENDING", "PR_LOTDETAILED", "PR_LOTSUMMARY", "PR_TAGDETAILED", "PR_TAGSUMMARY", "PR_BOOKSTOCKLEDGER", "PR_CLOSING_BOOKVALUE", "PL_SALARYSTATEMENT", "PL_DAILYATTENDANCE", "PL_EMPLOYEELEDGER", "SI_PRODUCT_SALES_DETAILED", "SI_Sales_Tally_Report", "PR_Stock_DayBook", "AC_CONSOLIDATE_SUMMARY", "CH_CHITNETRECEIPT", "PB_LOANNETRECEIPT", "PB_LOANDETAILS", "PB_PAWNLEDGER", "PB_Loanpayment", "PB_LOANRECEIPT", "PB_LOANFINALSUMMARY", "SI_SALES_PROFITDETAILED", "AC_OLD_MATERIAL_LEDGER", "AC_PRODUCTPROCESS", "CH_CHITGROUPRECEIPTS", "CH_CHITGIFTDETAILS", "AC_TRANSACTION_SUMMARY", "CH_CHITRECEIVABLE", "CH_CHITFULLPAID", "PR_LOCATIONTRANSFER", "SI_SALES_PROFIT_INFO", "AC_ACCOUNTLEDGER_CASH", "AC_ACCOUNTLEDGER_GOLD", "AC_ACCOUNTLEDGER_SILVER", "AC_TRIAL_BALANCE_DETAILED", "AC_DAYBOOK_DAYBOOK", "AC_DAYBOOKLEDGER", "AC_DAYBOOK_ENTRY_SUMMARY", "PR_BOOK_STOCK", "PR_TRANS_DETAILED", "PR_TRANS_PRODUCT_SUMMARY", "SI_PRODUCT_SALESS", "SI_CUSTOMER_ORDER_INFO", "PB_DAYBOOK", "SI_APPROVAL_SUMMARY", "SI_APPROVAL_PENDING", "AC_SHORTS_SPLIT_SUMMARY"}

    ''' <summary>
    ''' Name of the company created for this class. Nothing means Enter has not run yet in this
    ''' process, and Q and the financial-year case read from this company.
    ''' </summary>
    Private Shared company As String
    ''' <summary>
    ''' Set after each login. On its own it is not enough to skip a login, because Start also checks
    ''' the menu and the connection string.
    ''' </summary>
    Private Shared signedIn As Boolean
    ''' <summary>
    ''' The account Name values read back from Master_Account after the forms create the two
    ''' parties. Report columns are compared with these rather than with the full names typed into
    ''' the forms.
    ''' </summary>
    Private Shared customer, supplier As String

    ''' <summary>
    ''' Sits next to the application's executable. Every_report_item_runs_its_query_without_error
    ''' treats any text added to it during a report as that report's error.
    ''' </summary>
    Private Shared Function ErrorFile() As String
        Return IO.Path.Combine(Application.StartupPath, "errorfile.txt")
    End Function

    ''' <summary>
    ''' Returns an empty string while the file does not exist, so the first comparison starts from
    ''' length 0 and any new file counts as growth.
    ''' </summary>
    Private Shared Function ErrorText() As String
        Return If(IO.File.Exists(ErrorFile()), IO.File.ReadAllText(ErrorFile()), "")
    End Function

    ''' <summary>One company per class, its entries made once through the forms, signed in as ADMIN.</summary>
    Private Shared Function Start() As SelnoNix.MAINFORM
        ' Fetched on every call. On the first call of a class it is replaced by the form the login
        ' returns.
        Dim m = App.Main()
        ' Only the first Start of the class creates the company and makes the entries. Later tests
        ' reuse them.
        If company Is Nothing Then
            ' The company is created under a fixed name, which the connection string check further
            ' down looks for.
            company = SqlStandIn.NewCompany("REPORTS17")
            m = Session.Login(company, "ADMIN", "admin")
            signedIn = True
            ' Enter runs before any test reads a report, so every figure asserted below comes from
            ' the entries it makes.
            Enter(m)
        End If
        ' Signs in to this class's company once (other classes may have left another company open).
        If Not signedIn OrElse m.Menu_Logout.Visibility <> BarItemVisibility.Always OrElse Not SelnoNix.My.MySettings.Default.ConnectionString.Contains(company) Then
            m = Session.Login(company, "ADMIN", "admin")
            signedIn = True
        End If
        ' Callers get the form from the latest login whenever one was needed.
        Return m
    End Function

    ''' <summary>
    ''' A single scalar read against this class's company. It is only valid after Start has set
    ''' company.
    ''' </summary>
    Private Shared Function Q(sql As String) As Object
        Return SqlStandIn.Scalar(company, sql)
    End Function

    ''' <summary>
    ''' Raises the protected OnClick through reflection, so Click handlers run on any Control,
    ''' labels included. Button.PerformClick, by contrast, does nothing when the button can't be
    ''' selected. The pump then lets any dialog or redraw the click queued run before the caller
    ''' continues.
    ''' </summary>
    Private Shared Sub Press(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        App.Pump()
    End Sub

    ''' <summary>
    ''' Only KeyDown handlers see the key, because the protected OnKeyDown is invoked directly
    ''' rather than through the keyboard message path.
    ''' </summary>
    Private Shared Sub Key(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {New KeyEventArgs(k)})
        App.Pump()
    End Sub

    ''' <summary>A form's control by its field name (the designers keep some Private).</summary>
    Private Shared Function Ctl(f As Object, name As String) As Control
        ' IgnoreCase lets a mixed-case name such as "BTNNEw" match the member however it is
        ' spelled. Public and NonPublic together reach both kinds of designer member.
        Const all = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.IgnoreCase
        ' A property of that name is tried first and a field second.
        Dim p = f.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return CType(p.GetValue(f), Control)
        ' A name that matches neither a property nor a field leaves GetField returning Nothing,
        ' and the call throws.
        Return CType(f.GetType().GetField(name, all).GetValue(f), Control)
    End Function

    Private Shared Sub CloseChildren(main As SelnoNix.MAINFORM)
        ' ToList copies the child list first, because each Close removes a form from MdiChildren
        ' while the loop runs.
        For Each f In main.MdiChildren.ToList()
            f.Close()
        Next
        App.Pump()
    End Sub

    ''' <summary>The next search dialog takes the first row the text finds.</summary>
    Private Shared Sub SearchFor(text As String)
        ' The handler must be queued before the action that opens the dialog. That is why every
        ' SearchFor call comes just before the Press or Key that shows a search. The pump lets the
        ' dialog filter its rows on the typed text before Enter takes the first one.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s)
                                                           s.SEARCHTXT.Text = text
                                                           App.Pump()
                                                           Key(s.SEARCHTXT, Keys.Enter)
                                                       End Sub)
    End Sub

    ''' <summary>
    ''' The entries, made as a user makes them: a counter, a unit and a piece-rated RING (GST 3%) through Product Master;
    ''' a supplier and a customer; purchase PI-1 of 3 pcs / 15 g at 5000 (taxable 15000, GST 450); two 5 g tags of its
    ''' lot, T1 priced 30000 and T2 20000; a cash receipt of 2000 from the customer in Accounts Entry; T1 sold (30000 +
    ''' GST 900), 10000 in cash, the rest on credit; T2 billed in the estimate series (ES-1, 20000 + GST 600) in cash.
    ''' </summary>
    Private Shared Sub Enter(main As SelnoNix.MAINFORM)
        ' Each window is found by type with Single. The CloseChildren calls between steps keep
        ' exactly one window of each kind open.
        App.Click(main.PR_LOCATION_UPDATE)
        Dim loc = main.MdiChildren.OfType(Of SelnoNix.frmLocation)().Single()
        ' The section dialog handler is queued first, then opened by Press(loc.BTNSECTION).
        ' Closing the dialog after saving lets the modal call return.
        Dialogs.OnDialog(Of SelnoNix.MASTER_SECTION)(Sub(f)
                                                          f.Typetxt.Text = "GOLD"
                                                          f.NameTxt.Text = "SHOWROOM"
                                                          Press(f.BTNSave)
                                                          f.Close()
                                                      End Sub)
        Press(loc.BTNSECTION)
        ' The counter names the section saved just above, so the section must come first.
        Dialogs.OnDialog(Of SelnoNix.MASTER_LOCATION)(Sub(f)
                                                           f.Sectiontxt.Text = "SHOWROOM"
                                                           f.NameTxt.Text = "COUNTER 1"
                                                           Press(f.BTNSave)
                                                           f.Close()
                                                       End Sub)
        Press(loc.BTNCOUNTER)
        CloseChildren(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of SelnoNix.Master_Product)().Single()
        ' The unit must exist before either product form names it in UnitTxt.
        Dialogs.OnDialog(Of SelnoNix.MASTER_Unit)(Sub(f)
                                                       f.NameTxt.Text = "GMS"
                                                       f.RateTxt.Text = "1"
                                                       Press(f.BTNSave)
                                                       f.Close()
                                                   End Sub)
        Press(pm.SimpleButton1)
        ' Shared by the group and the product, so both get the same unit, tax, counter and piece
        ' pricing. Only the group gets TypeTxt.
        Dim product = Sub(f As SelnoNix.frmProduct, name As String)
                          f.NameTxt.Text = name
                          f.UnitTxt.Text = "GMS"
                          f.TaxTxt.Text = "GST 3%"
                          f.Stocklocationtxt.Text = "COUNTER 1"
                          f.Pricetypetxt.Text = "PIECE"
                          Press(f.BTNSave)
                      End Sub
        ' The group RINGS is made first through MPGroup, then the product RING is made under it.
        Dialogs.OnDialog(Of SelnoNix.frmProduct)(Sub(f)
                                                      f.TypeTxt.Text = "Gold"
                                                      product(f, "RINGS")
                                                  End Sub)
        Press(pm.MPGroup)
        ' Queued so that the search dialog the new product entry opens takes the group just saved.
        SearchFor("RINGS")
        Dialogs.OnDialog(Of SelnoNix.frmProduct)(Sub(f) product(f, "RING"))
        Press(pm.BTN_Newproduct)
        CloseChildren(main)
        ' Each entry reads "full name|code". A code of "4" opens the supplier list, and any other
        ' code opens the customer list.
        For Each party In {"GOLD SUPPLIERS|4", "RAMU|3"}
            Dim p = party.Split("|"c)
            App.Click(If(p(1) = "4", main.AC_SUPPLIER, main.AC_CUSTOMER))
            Dim list = main.MdiChildren.OfType(Of SelnoNix.frmMastercustomer)().Last()
            Dialogs.OnDialog(Of SelnoNix.frmAddCustomer)(Sub(f)
                                                              f.Fullnametxt.Text = p(0)
                                                              ' The form may close itself on OK, so it is only
                                                              ' closed here if still visible. The same guard
                                                              ' follows the OK and save presses below.
                                                              f.OK_Button.PerformClick()
                                                              If f.Visible Then f.Close()
                                                          End Sub)
            Press(list.BTN_Newaccount)
            CloseChildren(main)
        Next
        ' Read back by full name after both forms are saved. The asserts compare reports with
        ' these values.
        supplier = CStr(Q("Select Name From Master_Account Where Fullname='GOLD SUPPLIERS'"))
        customer = CStr(Q("Select Name From Master_Account Where Fullname='RAMU'"))

        App.Click(main.PI_PURCHASEINVOICE)
        Dim purchases = main.MdiChildren.OfType(Of SelnoNix.Main_Purchase)().Single()
        ' Inside the header form, SearchFor is queued before F5 on the supplier box so the search
        ' it opens picks the supplier.
        Dialogs.OnDialog(Of SelnoNix.Purchaseform)(Sub(h)
                                                        SearchFor("GOLD SUP")
                                                        Key(h.Supplier, Keys.F5)
                                                        h.TBillNo.Text = "GS/1"
                                                        h.OK_Button.PerformClick()
                                                        If h.Visible Then h.Close()
                                                    End Sub)
        ' The product handler is queued inside the info handler, so it answers the product dialog
        ' that BTNNEw opens there. Worked numbers: 3 pieces at 5000 give a taxable 15000, GST 3%
        ' adds 450, and the bill nets 15450. That is the supplier's credit in the trial balance.
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseinfo)(Sub(info)
                                                           Dialogs.OnDialog(Of SelnoNix.frmPurchaseproduct)(Sub(p)
                                                                                                                 p.Itemcode.Text = "RING"
                                                                                                                 Key(p.Itemcode, Keys.Enter)
                                                                                                                 p.Pcs.Text = "3"
                                                                                                                 p.Grossweight.Text = "15"
                                                                                                                 p.Rate.Text = "5000"
                                                                                                                 p.OK.PerformClick()
                                                                                                             End Sub)
                                                           Press(Ctl(info, "BTNNEw"))
                                                           Press(info.BTNSave)
                                                           If info.Visible Then info.Close()
                                                       End Sub)
        ' Opens the header dialog, whose handlers were queued above. The info and product steps
        ' follow inside it.
        Press(Ctl(purchases, "BTNNEw"))
        CloseChildren(main)

        App.Click(main.PR_LOT_ENTRY)
        Dim lot = main.MdiChildren.OfType(Of SelnoNix.frmLOTENTRY)().Single()
        lot.EntryType.Text = "PURCHASE"
        lot.PPurity.Text = "22K"
        ' The supplier, then its purchase line (bill, product and weight), picked with the boxes' buttons.
        SearchFor("GOLD SUP")
        ' The boxes carry an embedded Button. Single requires exactly one per box, and the queued
        ' search picks the supplier, then bill PI-1.
        lot.Designer.Controls.OfType(Of Button)().Single().PerformClick()
        SearchFor("PI-1")
        lot.BillNo.Controls.OfType(Of Button)().Single().PerformClick()
        App.Pump()
        ' Two of the three purchased pieces are tagged. The third piece, 5 g, stays untagged and
        ' is valued at 15000 ÷ 3 = 5000 as closing stock, which is 1000 per gram over 5 g.
        lot.Pcs.Text = "2"
        lot.TagNo.Text = "2"
        ' Each entry reads "tag=sales rate", giving T1 at 30000 and T2 at 20000, each 1 piece of 5
        ' g.
        For Each t In {"T1=30000", "T2=20000"}
            Dim tag = t.Split("="c)
            Dialogs.OnDialog(Of SelnoNix.frmTagEntry_II)(Sub(f)
                                                              f.TagNo.Text = tag(0)
                                                              f.Pieces.Text = "1"
                                                              f.GrsWeight.Text = "5"
                                                              f.Tax.Text = "GST 3%"
                                                              f.SalesRate.Text = tag(1)
                                                              ' Queued inside the tag handler so that a
                                                              ' Message_Box raised by saving is answered with OK.
                                                              Dialogs.OnDialog(Of SelnoNix.Message_Box)(Sub(m) m.OK.PerformClick())
                                                              Press(f.BTNSave)
                                                              If f.Visible Then f.Close()
                                                          End Sub)
        Next
        Press(lot.BTNSave)
        CloseChildren(main)

        App.Click(main.AC_ACCOUNTSENTRY)
        Dim entry = main.MdiChildren.OfType(Of SelnoNix.MASTER_Accountentry)().Single()
        Dim g As DataGridView = entry.PGrid
        ' Enters a grid cell as typing does. BeginEdit(True) is followed by a pump so the
        ' EditingControl exists before its text is set. Tab goes through ProcessDialogKey on the
        ' editor so the grid's own key handling runs, and EndEdit then commits the cell.
        Dim typeCell = Sub(row As Integer, col As Integer, text As String, tab As Boolean)
                           g.CurrentCell = g.Rows(row).Cells(col)
                           g.BeginEdit(True)
                           App.Pump()
                           g.EditingControl.Text = text
                           App.Pump()
                           If tab Then GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(g.EditingControl, {Keys.Tab})
                           g.EndEdit()
                           App.Pump()
                       End Sub
        ' The account goes into the new row with Tab, then row 0's credit gets 2000. This is the
        ' receipt CV-1 that the cash book and the ledger show.
        typeCell(g.NewRowIndex, entry.ACCOUNT.Index, "RAMU", True)
        typeCell(0, entry.Credit.Index, "2000", False)
        Press(entry.BTNSave)
        CloseChildren(main)

        App.Click(main.SI_SALES_INVOICE)
        Dim sale = main.MdiChildren.OfType(Of SelnoNix.MASTER_SALES_JWELLS)().Single()
        SearchFor("RAMU")
        ' The queued search answers the dialog that the account control's click opens.
        Press(Ctl(sale, "TAccount"))
        Scan(sale, "T1")
        Dim cash = Ctl(sale, "TCashreceipt")
        ' The cash box gets its GotFocus handling before its text is set, as when a user moves
        ' into it. Worked numbers: 30000 + 900 GST = 30900, of which 10000 is paid in cash,
        ' leaving 20900 on credit.
        GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cash, {EventArgs.Empty})
        cash.Text = "10000"
        Dialogs.Answer("failed", "OK")
        Press(Ctl(sale, "BTNSave"))
        ' The grid is emptied after the save, before the window closes.
        sale.PGrid.Rows.Clear()
        CloseChildren(main)

        App.Click(main.SI_SALES_ESTIMATE)
        Dim estimate = main.MdiChildren.OfType(Of SelnoNix.MASTER_SALES_JWELLS)().Single()
        Scan(estimate, "T2")
        ' Cash is set to the invoice value so the estimate is paid in full. 20000 + 600 GST =
        ' 20600 appears as ES-1's receipt in the cash book.
        Ctl(estimate, "TCashreceipt").Text = Ctl(estimate, "LInvoicevalue").Text
        Dialogs.Answer("failed", "OK")
        Press(Ctl(estimate, "BTNSave"))
        estimate.PGrid.Rows.Clear()
        CloseChildren(main)
    End Sub

    ''' <summary>Clicks a report item, takes the default options with OK and returns the report window.</summary>
    Private Shared Function Run(main As SelnoNix.MAINFORM, name As String) As SelnoNix.MASTER_REPORT2
        ' The item is looked up by its member name on MAINFORM. A name with no such property
        ' leaves GetProperty returning Nothing, and the call throws.
        Dim item = DirectCast(GetType(SelnoNix.MAINFORM).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(main), BarItem)
        App.Click(item)
        ' Last picks the newest report window in case an earlier one is still open.
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        ' OK with the options as the window opened them runs the report's query.
        rep.OK_BUTTON.PerformClick()
        App.Pump()
        Return rep
    End Function

    <Fact>
    Public Sub Every_report_item_runs_its_query_without_error()
        Dim main = Start()
        Dim failed As New List(Of String)
        For Each name In Items
            ' A snapshot is taken before each report, so only text that report appends is blamed
            ' on it.
            Dim before = ErrorText()
            Dim rep = Run(main, name)
            Dim after = ErrorText()
            ' Substring keeps just the appended part. For example, a file that grows from 120 to
            ' 180 characters reports its last 60.
            If after.Length > before.Length Then failed.Add(name & ": " & after.Substring(before.Length))
            ' A DataSource of Nothing or of any other type fails here too.
            If TypeOf rep.DGV.DataSource IsNot DataTable Then failed.Add(name & ": no rows bound")
            rep.Close()
            App.Pump()
        Next
        ' All failures are gathered first, so one run lists every failing item instead of stopping
        ' at the first.
        Assert.True(failed.Count = 0, String.Join(vbLf & vbLf, failed))
    End Sub

    Private Shared Function Rows(rep As SelnoNix.MASTER_REPORT2) As DataTable
        ' Gives Nothing when no table is bound.
        Return DirectCast(rep.DGV.DataSource, DataTable)
    End Function

    Private Shared Function Row(rep As SelnoNix.MASTER_REPORT2, col As String, value As String) As DataRow
        ' Single throws on no match and on several matches, so a missing or a duplicated key row
        ' both fail the test.
        Return Rows(rep).Rows.Cast(Of DataRow)().Single(Function(r) r(col).ToString() = value)
    End Function

    ''' <summary>The rows of a report as "key:column1:column2..." lines, with the report closed.</summary>
    Private Shared Function Lines(main As SelnoNix.MAINFORM, item As String, ParamArray cols As String()) As List(Of String)
        Dim rep = Run(main, item)
        Try
            ' Decimals are formatted with "0.###", so 15000.000 prints as "15000". DBNull prints
            ' as an empty string, which is why some expected lines hold "::".
            Return Rows(rep).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(":", cols.Select(Function(c) If(TypeOf r(c) Is Decimal, CDec(r(c)).ToString("0.###"), r(c).ToString())))).ToList()
        Finally
            ' The report closes even when a column name is wrong and the Select throws.
            rep.Close()
        End Try
    End Function

    <Fact>
    Public Sub Sales_bill_summary_lists_the_bill_with_its_payments()
        ' Net 30900 = 30000 + 900 GST. Cash 10000 leaves 20900 on credit.
        Dim rep = Run(Start(), "SI_SALES_BILL_SUMMARY")
        Try
            Dim r = Row(rep, "VNo", "SI-1")
            Assert.Equal(customer, r("Customer").ToString())
            Assert.Equal(30900D, CDec(r("NetAmount")))
            Assert.Equal(10000D, CDec(r("Cash")))
            Assert.Equal(20900D, CDec(r("Credit")))
            Assert.Equal(900D, CDec(r("Tax")))
        Finally
            rep.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The books on the entries: the trial balance lists purchase, sales, estimates, tax, cash and both parties and
    ''' balances; the balance sheet balances with the year's profit and the stock left; the untagged piece left is valued at
    ''' its purchase cost; profit and loss takes the purchase, sale and estimate without their tax and the stock at that cost;
    ''' the cash book totals its receipts; the day book and the purchase summary show the bill's number and lines.
    ''' </summary>
    <Fact>
    Public Sub Books_balance_on_the_entries_made_through_the_forms()
        Dim main = Start()
        ' Both sides are sorted, so row order does not matter. GST credit 1050 = 900 + 600 − 450
        ' paid on the purchase. Cash 32600 = 2000 + 10000 + 20600. The customer owes 18900 = 30900
        ' − 10000 − 2000. Debits total 66500, and so do credits.
        Dim tb = Lines(main, "AC_TRIAL_BALANCE", "Account", "Debit", "Credit")
        Assert.Equal({"PURCHASE:15000:0", "GST 3%:0:1050", "SALES:0:30000", "ESTIMATE IN SALES:0:20000", "CASH:32600:0", customer & ":18900:0", supplier & ":0:15450"}.OrderBy(Function(x) x), tb.OrderBy(Function(x) x))
        Dim bs = Lines(main, "AC_BALANCE_SHEET", "Group", "Liabilities", "Assets")
        ' Profit 40000 = 30000 sales + 20000 estimate + 5000 closing stock − 15000 purchase.
        Assert.Contains("PROFIT AND LOSS:40000:0", bs)
        Assert.Contains("CLOSING STOCK:0:5000", bs)
        ' Column 1 (Liabilities) summed must equal column 2 (Assets) summed over every line, the
        ' totals included.
        Assert.Equal(bs.Sum(Function(l) CDec(l.Split(":"c)(1))), bs.Sum(Function(l) CDec(l.Split(":"c)(2))))
        Assert.Equal({"RINGS:RING:1:5:1000:5000"}, Lines(main, "PR_CLOSING_BOOKVALUE", "Group", "Product", "Qty", "Weight", "Rate", "Value"))
        ' Compared without sorting, so the report must list the rows in exactly this order.
        Assert.Equal({"OPENING STOCK:0:0", "SALES:0:30000", "ESTIMATE IN SALES:0:20000", "PURCHASE:15000:0", "CLOSING STOCK:0:5000"}, Lines(main, "AC_PROFIT_LOSS", "Particulars", "Expense", "Income"))
        Dim cash = Lines(main, "AC_CASH_BOOK", "VNo", "Receipt", "Payment", "Balance")
        ' An opening row with a blank number, then CV-1, ES-1 and SI-1 with the running balance
        ' 2000, 22600 and 32600, then a blank-numbered total row.
        Assert.Equal({":0:0:0.Dr", "CV-1:2000:0:2000.Dr", "ES-1:20600:0:22600.Dr", "SI-1:10000:0:32600.Dr", ":32600:0:32600.Dr"}, cash)
        Dim day = Lines(main, "AC_DAYBOOK_SUMMARY", "VNo", "Particulars", "Debit", "Credit")
        ' The supplier line has an empty debit and the purchase line an empty credit, both 15450.
        Assert.Contains("PI-1:" & supplier & " PURCHASE CREDIT::15450", day)
        Assert.Contains("PI-1:PURCHASE:15450:", day)
        ' One line item, net 15450 = 15000 + 450.
        Assert.Equal({"PI-1:1:15450"}, Lines(main, "PI_PURCHASE_BILL_SUMMARY", "VNo", "Items", "NetAmount"))
    End Sub

    <Fact>
    Public Sub Stock_summary_nets_purchase_against_sales()
        ' 3 pieces / 15 g purchased less T1 and T2 sold (2 pieces / 10 g) leaves 1 piece of 5 g.
        Dim rep = Run(Start(), "PR_STOCK_SUMMARY")
        Try
            Dim r = Row(rep, "Product", "RING")
            Assert.Equal(1D, CDec(r("Pcs")))
            Assert.Equal(5D, CDec(r("Weight")))
        Finally
            rep.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Customer_filter_and_print_preview()
        Dim main = Start()
        ' Opened from its menu item without OK, so the account option can be set before the query
        ' runs.
        App.Click(main.AC_ACCOUNTLEDGER_CASH)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        Try
            ' The account is picked from the list the button beside the box opens.
            Dim listed As New List(Of String)
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
                Sub(s)
                    ' A partial text. The pump lets the dialog filter before every listed name is
                    ' collected for the Contains assert below.
                    s.SEARCHTXT.Text = "RA"
                    App.Pump()
                    For Each r As DataGridViewRow In s.DGV.Rows
                        listed.Add(CStr(r.Cells(1).Value))
                    Next
                    ' If the customer is not listed, no row is clicked. The Assert.Contains after
                    ' the dialog then reports the absence.
                    Dim ramu = s.DGV.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(1).Value) = customer)
                    If ramu IsNot Nothing Then
                        s.DGV.CurrentCell = ramu.Cells(1)
                        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(s.DGV, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                    End If
                    ClickControl(s.BTN_OK)
                End Sub)
            ' This click opens the search dialog whose handler was queued above.
            ClickControl(rep.BTN_textname1)
            Assert.Contains(customer, listed)
            Assert.Equal(customer, rep.Ttextname1.Text)
            rep.OK_BUTTON.PerformClick()
            App.Pump()
            ' Rows with a blank VNo, such as the total line, are dropped.
            Dim moves = Rows(rep).Rows.Cast(Of DataRow)().Where(Function(r) r("VNo").ToString() <> "").ToList()
            ' The ledger debits the customer with the credit part of the sale, 20900, and credits
            ' the 2000 receipt.
            Assert.Equal(20900D, CDec(moves.Single(Function(r) r("VNo").ToString() = "SI-1")("Debit")))
            Assert.Equal(2000D, CDec(moves.Single(Function(r) r("VNo").ToString() = "CV-1")("Credit")))
            ' GridAdjust turns the balance column into the running balance and fills the TOTAL row.
            Dim total = Row(rep, "Particulars", "TOTAL")
            Assert.Equal(20900D, CDec(total("Debit")))
            Assert.Equal(2000D, CDec(total("Credit")))
            ' 20900 − 2000 = 18900, shown with a ".Dr" suffix because debits exceed credits.
            Assert.Equal("18900.Dr", total("Balance").ToString())
            Assert.Contains(customer, rep.Reportbutton.Caption)
            ' Preview is clicked on the report's bar.
            rep.barDockControlTop.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Preview").PerformClick()
            App.Pump()
            ' Found by title among the open forms. LastOrDefault gives Nothing when no preview
            ' opened, which the next assert catches.
            Dim preview = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Text = "Print Preview")
            Assert.NotNull(preview)
            ' Read late-bound with CallByName because the preview is held as a plain Form.
            Assert.True(CInt(CallByName(preview, "PageCount", CallType.Get)) >= 1)
            ' The preview prints the grid's rows: the sale, the receipt and the total line.
            Dim printed = DirectCast(CallByName(preview, "Lines", CallType.Get), String())
            Assert.Contains(printed, Function(l) l.Contains("SI-1") AndAlso l.Contains("20900"))
            Assert.Contains(printed, Function(l) l.Contains("CV-1") AndAlso l.Contains("2000"))
            Assert.Contains(printed, Function(l) l.Contains("TOTAL") AndAlso l.Contains("18900.Dr"))
            preview.Close()
        Finally
            rep.Close()
        End Try
    End Sub

    ''' <summary>Raises a control's Click as the mouse does (labels used as buttons).</summary>
    Private Shared Sub ClickControl(c As Control)
        ' The same as Press but without the pump. Callers inside dialog handlers, or callers that
        ' assert at once, rely on it returning straight after the handlers run.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Preview() As Form
        ' Nothing when no print preview is open.
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Text = "Print Preview")
    End Function

    <Fact>
    Public Sub Drill_down_opens_the_customers_account_details_and_prints_them()
        Dim rep = Run(Start(), "SI_SALES_BILL_SUMMARY")
        Dim details As New List(Of String)
        ' Starts empty so that a missing preview fails the Contains assert cleanly.
        Dim printed As String() = {}
        ' An exception inside the dialog handler is caught and kept here, so the test can assert
        ' on it after EditHistory returns.
        Dim fault = ""
        Try
            ' The customer cell of bill SI-1 focused, then Goto > Edit History in the grid's menu.
            rep.GridView1.FocusedRowHandle = Rows(rep).Rows.IndexOf(Row(rep, "VNo", "SI-1"))
            rep.GridView1.FocusedColumn = rep.GridView1.Columns("Customer")
            Dialogs.OnDialog(Of SelnoNix.frmAccountDetails)(
                Sub(d)
                    Try
                        For Each r As DataRow In DirectCast(d.GRID.DataSource, DataTable).Rows
                            ' Columns are taken by position 0, 6 and 13. Joining with "" before
                            ' Val turns a DBNull into 0.
                            details.Add(r(0) & "|" & Val(r(6) & "") & "|" & Val(r(13) & ""))
                        Next
                        ClickControl(d.BTN_Print)
                        Dim p = Preview()
                        If p IsNot Nothing Then printed = DirectCast(CallByName(p, "Lines", CallType.Get), String()) : p.Close()
                    Catch ex As Exception
                        fault = ex.ToString()
                    Finally
                        ' Closing in Finally lets the modal EditHistory call return even after a
                        ' fault.
                        d.Close()
                    End Try
                End Sub)
            ' Opens the account details for the focused customer cell. The handler queued above
            ' answers it.
            rep.EditHistory.PerformClick()
            Assert.Equal("", fault)
            ' The credit line: the customer's sales and the ledger balance (30900 sale - 10000 cash - 2000 receipt).
            Assert.Equal({"Credit|30900|18900"}, details.ToArray())
            ' The printed credit line must carry the same 18900 balance.
            Assert.Contains(printed, Function(l) l.StartsWith("Credit") AndAlso l.Contains("18900"))
        Finally
            rep.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each case names a menu item, a column and value that pick one row, and the expected figure
    ''' in another column. The supplier's group ledger balance shows its 15450 credit as −15450.
    ''' </summary>
    <Theory>
    <InlineData("SI_PRODUCT_SALES_SUMMARY", "Product", "RING", "Tax", "900")>
    <InlineData("AC_GROUP_LEDGER", "Account", "GOLD SUPPLIERS(S1)", "Balance", "-15450")>
    <InlineData("PR_STOCK_LEDGER", "VNo", "SI-1", "Weight", "5")>
    <InlineData("SI_SALES_BILL_SUMMARY", "VNo", "SI-1", "Weight", "5")>
    <InlineData("SI_SALES_BILL_SUMMARY", "VNo", "SI-1", "Taxable", "30000")>
    <InlineData("SI_SALES_BILL_DETAILED", "Product", "RING", "Taxable", "30000")>
    <InlineData("SI_PRODUCT_SALES_DETAILED", "Product", "RING", "Weight", "5")>
    <InlineData("SI_PRODUCT_SALESS", "Group", "RINGS", "Taxable", "30000")>
    <InlineData("SI_PRODUCT_SALESS", "Group", "RINGS", "NetWeight", "5")>
    <InlineData("SI_Sales_Tally_Report", "Bills", "1", "Weight", "5")>
    <InlineData("SI_ESTIMATE_SUMMARY", "VNo", "ES-1", "Taxable", "20000")>
    <InlineData("SI_ESTIMATE_DETAILED", "TagNo", "T2", "NetWeight", "5")>
    <InlineData("SI_ESTIMATE_PRODUCT_SALES", "Product", "RING", "Tax", "600")>
    Public Sub Report_figures_come_from_the_entries(item As String, keyColumn As String, key As String, column As String, expected As String)
        Dim rep = Run(Start(), item)
        Try
            ' Both sides are compared as Decimal, so "-15450" and a stored −15450.00 match.
            Assert.Equal(CDec(expected), CDec(Row(rep, keyColumn, key)(column)))
        Finally
            rep.Close()
        End Try
    End Sub

    ''' <summary>A period after the entries opens and closes with the 5 g left, at its purchase cost.</summary>
    <Fact>
    Public Sub Profit_loss_opens_with_the_stock_left_before_the_period()
        Dim main = Start()
        App.Click(main.AC_PROFIT_LOSS)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        Try
            ' The period is tomorrow only, so every entry falls before it. The only rows are the
            ' 5000 of stock at its purchase cost, opening and closing.
            rep.Ttodate.Value = Date.Today.AddDays(1)
            rep.Tfromdate.Value = Date.Today.AddDays(1)
            rep.OK_BUTTON.PerformClick()
            App.Pump()
            ' Rows are read by position as particulars, expense and income, and must come in this
            ' order.
            Assert.Equal({"OPENING STOCK:5000:0", "CLOSING STOCK:0:5000"}, Rows(rep).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & ":" & CDec(r(1)).ToString("0.###") & ":" & CDec(r(2)).ToString("0.###")))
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
            ' DayOfWeek counts Sunday as 0, so a week runs Sunday to Saturday. For a Wednesday the
            ' 10th, dow is 3: this week is the 7th to the 13th, and last week is the 31st or
            ' earlier Sunday through Saturday the 6th. month1 is the first of the current month.
            Dim t = Date.Today, dow = CInt(t.DayOfWeek), month1 = t.AddDays(1 - t.Day)
            Dim expected As Date() = Nothing
            Select Case quick(0)
                Case "1"c : expected = {t, t}
                Case "2"c : expected = {t.AddDays(-dow), t.AddDays(6 - dow)}
                Case "3"c : expected = {month1, month1.AddMonths(1).AddDays(-1)}
                Case "4"c : expected = {t.AddDays(-1), t.AddDays(-1)}
                Case "5"c : expected = {t.AddDays(-dow - 7), t.AddDays(-dow - 1)}
                Case "6"c : expected = {month1.AddMonths(-1), month1.AddDays(-1)}
                ' The financial year is read from the company row with ID 1.
                Case "7"c : expected = {CDate(SqlStandIn.Scalar(company, "Select StartDate From Master_Company Where ID=1")), CDate(SqlStandIn.Scalar(company, "Select EndDate From Master_Company Where ID=1"))}
            End Select
            ' Choosing a quick range sets both dates at once, which is why they are checked before
            ' OK is pressed.
            rep.TQuick.SelectedItem = quick
            Assert.Equal(expected(0), rep.Tfromdate.Value.Date)
            Assert.Equal(expected(1), rep.Ttodate.Value.Date)
            rep.OK_BUTTON.PerformClick()
            App.Pump()
            ' Enter's bills carry the test day's date, so ranges holding today list SI-1 and past
            ' ranges list nothing.
            Assert.Equal(bills, Rows(rep).Rows.Count)
        Finally
            rep.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Empty options apply no filter. A bill range holding SI-1 lists it, one starting at SI-2 does
    ''' not, and the supplier's name as customer lists no bills.
    ''' </summary>
    <Theory>
    <InlineData("", "", 1)>
    <InlineData("", "SI-1 to 5", 1)>
    <InlineData("", "SI-2 to 9", 0)>
    <InlineData("RAMU(C1)", "", 1)>
    <InlineData("GOLD SUPPLIERS(S1)", "", 0)>
    Public Sub Sales_summary_options_filter_by_customer_and_bill_range(customer As String, bills As String, expected As Integer)
        Dim main = Start()
        App.Click(main.SI_SALES_BILL_SUMMARY)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        Try
            ' Inside this method, customer is the parameter, which hides the Shared field of the
            ' same name.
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
