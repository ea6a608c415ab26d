Imports System.Reflection

''' <summary>Sales invoice with old gold and cash receipt, estimate, approval, return, bills inspect, orders, daily reports.</summary>
Public Class SalesTests

    ''' <summary>
    ''' Name of the company database that Exec and Q run their SQL against. Company and RingCompany
    ''' set it, and each test must call one of them before querying.
    ''' </summary>
    Private Shared db As String
    ''' <summary>
    ''' The logged-in main form. Child, CloseAll and every menu click read it, so it must belong to
    ''' the company the test is working in.
    ''' </summary>
    Private Shared main As SelnoNix.MAINFORM

    ''' <summary>
    ''' Names of companies already restored and seeded in this process. Because it is shared across
    ''' tests, the fixture tags are created only once per company, and a tag one test sells stays
    ''' sold for later tests on the same company.
    ''' </summary>
    Private Shared ReadOnly made As New HashSet(Of String)

    ''' <summary>Logs in to the named company, restored and given the fixture rows on first use (bill numbers and returns of one test stay out of another's company).</summary>
    Private Shared Function Company(Optional name As String = "SALES_MAIN") As SelnoNix.MAINFORM
        ' HashSet.Add returns True only the first time a name is added. Restore, login and seeding
        ' therefore run once per name, and later calls skip straight to the login below.
        If made.Add(name) Then
            db = NewCompany(name)
            ' The Masters helpers drive the main form, so a session must exist before any fixture
            ' rows are made.
            main = Session.Login(db, "ADMIN", "admin")
            ' A gold ring sold by weight and the old gold taken in, made in Product Master; the ring's tags from Tag Entry.
            Masters.Products(main, "RING", "OLD GOLD")
            ' Tag weights the tests' totals depend on: TAG1 is 8.5 g (51000 at 6000), TAG2 is 5 g
            ' (30000), and TAG3 to TAG5 are 10 g each (60000). Each total gets 3% GST on top.
            Masters.Tag(main, "RING", "TAG1", "8.5")
            Masters.Tag(main, "RING", "TAG2", "5")
            ' Three identical 10 g tags, so the tests that sell one (approval, bills inspect,
            ' credit sale, stock) don't compete for the same tag.
            For Each t In {"TAG3", "TAG4", "TAG5"}
                Masters.Tag(main, "RING", t, "10")
            Next
        End If
        ' From here on, the database is addressed by the company name itself, whatever NewCompany
        ' returned.
        db = name
        ' Logs in on every call, including the first, so main is always the session for the
        ' company just named.
        main = Session.Login(db, "ADMIN", "admin")
        Return main
    End Function

    ''' <summary>SqlStandIn.NewCompany; when a stand-in left over by an earlier run already holds the port, the company is restored on it the same way.</summary>
    Private Shared Function NewCompany(name As String) As String
        Try
            ' The usual path: the returned name is the database the caller logs in to.
            Return SqlStandIn.NewCompany(name)
        Catch ex As Exception When ex.Message.StartsWith("SQL Server stand-in did not start")
            ' The backup used for the restore is the file "agsdefaultbunk" in the folder holding
            ' the application's assembly.
            Dim template = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(SelnoNix.MAINFORM).Assembly.Location), "agsdefaultbunk")
            ' The RESTORE is issued from master, because SQL Server cannot restore a database over
            ' the connection that is using it. The name goes into brackets and the path into a
            ' quoted literal, so neither may contain those delimiters.
            SqlStandIn.Scalar("master", "RESTORE DATABASE [" & name & "] FROM DISK = N'" & template & "'")
            ' Returns the name as given, so both paths hand back the same database name.
            Return name
        End Try
    End Function

    Private Shared Sub Exec(sql As String)
        ' Runs the statement in the current company and discards the result.
        SqlStandIn.Scalar(db, sql)
    End Sub

    Private Shared Function Q(sql As String) As Object
        ' The scalar result comes back as Object, so callers convert it with CDec, CLng or CStr to
        ' match the column.
        Return SqlStandIn.Scalar(db, sql)
    End Function

    ''' <summary>Raises a key on a control as the keyboard does (its KeyDown handlers run).</summary>
    Private Shared Sub Key(c As Control, k As Keys)
        ' OnKeyDown is Protected on Control, so it is reached through reflection with NonPublic.
        ' Invoking it runs the control's KeyDown handlers just as a real key press would.
        Dim m = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(c, {New KeyEventArgs(k)})
        ' Lets any form or dialog the key opened run before the test goes on.
        App.Pump()
    End Sub

    ''' <summary>A form's control by its field name (the designer keeps some Private).</summary>
    Private Shared Function C(f As Object, name As String) As Control
        ' IgnoreCase lets the name match the designer's field whatever its casing.
        Const all = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase
        ' A property is tried first: VB exposes WithEvents controls as properties over a hidden
        ' field, so their field name differs from the one the designer uses.
        Dim p = f.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return CType(p.GetValue(f), Control)
        ' Falls back to a plain field. If neither a property nor a field has the name, GetField
        ' returns Nothing and the call fails with a NullReferenceException.
        Return CType(f.GetType().GetField(name, all).GetValue(f), Control)
    End Function

    Private Shared Function Child(Of T As Form)() As T
        ' LastOrDefault picks the most recently opened child of that type, and returns Nothing
        ' when none is open, which the tests check with Assert.NotNull.
        Return main.MdiChildren.OfType(Of T)().LastOrDefault()
    End Function

    Private Shared Sub CloseAll()
        ' ToList takes a copy, because closing a child removes it from MdiChildren while the loop
        ' is running.
        For Each f In main.MdiChildren.ToList()
            Try
                Dim s = TryCast(f, SelnoNix.MASTER_SALES_JWELLS)
                ' Only sales forms have their product grid emptied here. The tests that open a
                ' sales return form clear its grid themselves before calling CloseAll.
                If s IsNot Nothing Then s.PGrid.Rows.Clear()
                ' Any error while closing is swallowed, so one form that refuses to close doesn't
                ' stop the others from closing.
                f.Close()
            Catch
            End Try
        Next
        ' Lets the closes finish before the next menu click opens a new form.
        App.Pump()
    End Sub

    Private Shared Sub Raise(c As Object, method As String, args As EventArgs)
        Dim t = c.GetType()
        Dim m As MethodInfo = Nothing
        ' Walks up the base types with DeclaredOnly, so the first type in the chain that declares
        ' the method is used. Reflection's Invoke still dispatches to the override.
        While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        End While
        ' If no type in the chain declares the method, m stays Nothing and this line fails.
        m.Invoke(c, {args})
        ' Pumping here runs whatever the handler opened, such as a dialog with a registered
        ' answer, before the test reads the form.
        App.Pump()
    End Sub

    ''' <summary>Old gold taken in on the bill: 2 g at 90% purity at 5000 = 9000 off it.</summary>
    Private Shared Sub TakeOldGold(frm As SelnoNix.MASTER_SALES_JWELLS)
        ' O_DGV is the sales form's old-gold grid. One row is added and filled the way a user
        ' would fill it.
        Dim o = CType(C(frm, "O_DGV"), DataGridView)
        Dim ro = o.Rows.Add()
        o.Rows(ro).Cells("OProduct").Value = "OLD GOLD"
        ' The grid reads the product's ID from the cell Tag, not from its text, so the Tag has to
        ' be set along with the name.
        o.Rows(ro).Cells("OProduct").Tag = Q("Select ID From Master_Product Where Name='OLD GOLD'")
        o.Rows(ro).Cells("OType").Value = "Gold"
        o.Rows(ro).Cells("OWeight").Value = "2"
        o.Rows(ro).Cells("OPurity").Value = "90"
        o.Rows(ro).Cells("ORate").Value = "5000"
        ' Ending the edit on the weight cell is what makes the form compute the line: 2 g × 90% =
        ' 1.8 g pure, and 1.8 × 5000 = 9000 taken off the bill.
        Raise(o, "OnCellEndEdit", New DataGridViewCellEventArgs(o.Columns("OWeight").Index, ro))
    End Sub

    <Fact>
    Public Sub Sales_invoice_bills_a_tag_with_old_gold_and_cash_receipt()
        ' Company SALES_MAIN. No other test saves a sales invoice in this company, so its first
        ' bill number is SI-1 whatever order the tests run in.
        Company()
        ' The day's gold rate, set on the Home rate tile.
        Dialogs.OnDialog(Of SelnoNix.frmGOLD_Update)(Sub(g)
                                                          g.LGOLD.Text = "6000"
                                                          g.Button1.PerformClick()
                                                      End Sub)
        ' Clicking the Ornament item on the last Home panel is what opens the gold-rate dialog
        ' handled above.
        main.MainPanel.Controls.OfType(Of SelnoNix.frmHome)().Last().Ornament.PerformItemClick()
        Try
            App.Click(main.SI_SALES_INVOICE)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Assert.NotNull(frm)
            ' The invoice number is shown as soon as the form opens, before any line is entered.
            Assert.Equal("SI-1", C(frm, "TInvoice").Text)
            Scan(frm, "TAG1")
            ' Only rows that aren't the grid's new-row placeholder are counted, so 1 means the
            ' scan added exactly one bill line.
            Assert.Equal(1, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' 8.5 g at the day's gold rate 6000 = 51000, GST 3% = 1530.
            Assert.Equal("52530", C(frm, "LInvoicevalue").Text)
            TakeOldGold(frm)
            ' 2 g × 0.9 × 5000 = 9000, as computed on the old-gold row.
            Assert.Equal("9000", C(frm, "LOldGold").Text)
            ' 52530 − 9000 old gold = 43530 due.
            Assert.Equal("43530", C(frm, "LInvoicevalue").Text)
            ' Cash receipt 44000, 470 back.
            C(frm, "TCashreceipt").Text = "44000"
            ' Refund = cash 44000 − due 43530 = 470.
            Assert.Equal("470", C(frm, "LRefund").Text)
            ' Saved as the user does (the Save button); the form clears for the next bill.
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            ' The emptied grid shows the save ran all the way to resetting the form.
            Assert.Equal(0, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' NetAmount keeps the full bill (52530), while InvoiceValue below is after the old
            ' gold (43530).
            Assert.Equal(52530D, CDec(Q("Select NetAmount From Sales_Header Where VNo='SI-1'")))
            Assert.Equal(43530D, CDec(Q("Select InvoiceValue From Sales_Header Where VNo='SI-1'")))
            Assert.Equal(44000D, CDec(Q("Select CashReceipt From Sales_Header Where VNo='SI-1'")))
            ' Sales_Body.BatchNo holds the Master_BatchList ID of the tag, not the tag text, hence
            ' the subquery.
            Assert.Equal(1, CInt(Q("Select Count(*) From Sales_Body Where VNo='SI-1' And BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG1')")))
            ' The old gold is written as a purchase of type OLDPURCHASE(SALES), tied to the sale
            ' by RefVNo. Its NetAmount is 9000.
            Assert.Equal(9000D, CDec(Q("Select NetAmount From Purchase_Header Where RefVNo='SI-1' And Type='OLDPURCHASE(SALES)'")))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Sales_estimate_bills_a_tag_in_the_estimate_series()
        Company()
        ' Sets the day's gold rate directly in General_Settings instead of through the rate
        ' dialog, so the computed totals use 6000.
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            App.Click(main.SI_SALES_ESTIMATE)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Assert.NotNull(frm)
            ' The estimate voucher (SALES_3) numbers its bills 'ES'.
            Assert.Equal("ES-1", C(frm, "TInvoice").Text)
            ' TAG2 is 5 g: 5 × 6000 = 30000, plus 900 GST.
            Scan(frm, "TAG2")
            ' 5 g at 6000 = 30000, GST 3% = 900.
            Assert.Equal("30900", C(frm, "LInvoicevalue").Text)
            ' Paying exactly the due amount leaves no refund and no balance.
            C(frm, "TCashreceipt").Text = "30900"
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            Assert.Equal(30900D, CDec(Q("Select InvoiceValue From Sales_Header Where VNo='ES-1'")))
            ' The estimate's Contra is compared by ID with the single account of AccountType 103.
            Assert.Equal(CLng(Q("Select ID From Master_Account Where AccountType=103")), CLng(Q("Select Contra From Sales_Header Where VNo='ES-1'")))
            ' Written as an estimate bill, the kind Bills Inspect lists on its estimate side.
            Assert.Equal("ESTIMATE IN SALES", Q("Select InvoiceType From Sales_Header Where VNo='ES-1'"))
            Assert.Equal(1, CInt(Q("Select Count(*) From Sales_Body Where VNo='ES-1' And BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG2')")))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Sales_return_takes_the_sold_tag_back()
        Company()
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            App.Click(main.SI_SALESRETURN_INVOICE)
            Dim frm = Child(Of SelnoNix.Master_Salesreturn_Jwellary)()
            Assert.NotNull(frm)
            ' A saved sale of TAG1 (8.5 g at 6000, GST 3%) as the sales form writes it, picked as the bill returned against.
            Exec("INSERT INTO Sales_Header (VNo, Account, Contra, Date, InvoiceValue, Company) VALUES (N'OLD-1', (Select Min(ID) From Master_Account Where AccountType=1 And IsGroup=0), (Select ID From Master_Account Where AccountType=101), '2026-04-02', 52530, 1)")
            ' The line mirrors what the sales form writes for TAG1: 8.5 g net at 6000, no wastage
            ' or making charge, 52530 with GST 3%.
            Exec("INSERT INTO Sales_Body (VNo, Product, BatchNo, SalesRate, Quantity, Weight, LessStoneWeight, NetWeight, WastagesRate, MakingCharge, Tax, NetAmount, Company) VALUES (N'OLD-1', (Select ID From Master_Product Where Name='RING'), (Select ID From Master_BatchList Where BatchNo='TAG1'), 6000, 1, 8.5, 0, 8.5, 0, 0, (Select ID From Master_Account Where Name='GST 3%'), 52530, 1)")
            ' Registered before GATYPE is clicked. The search that click opens is answered with
            ' OLD-1.
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                               d.SEARCHTXT.Text = "OLD-1"
                                                               d.DialogResult = DialogResult.OK
                                                           End Sub)
            ' GATYPE opens the search that chooses the bill being returned against.
            Raise(C(frm, "GATYPE"), "OnClick", EventArgs.Empty)
            Scan(frm, "TAG1")
            Dim g = CType(C(frm, "PGrid"), DataGridView)
            Assert.Equal(1, g.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' 8.5 g at 6000 = 51000, GST 3% = 1530, refunded in cash.
            Assert.Equal(52530D, CDec(C(frm, "LInvoicevalue").Text))
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            ' SALES_MAIN has no other return, so a count of one identifies the return just saved,
            ' and the unfiltered queries below read that row.
            Assert.Equal(1, CInt(Q("Select Count(*) From SALESRETURN_Header")))
            Assert.Equal(52530D, CDec(Q("Select InvoiceValue From SALESRETURN_Header")))
            ' The full value comes back as CashReceipt, so the whole return is refunded in cash.
            Assert.Equal(52530D, CDec(Q("Select CashReceipt From SALESRETURN_Header")))
            Assert.Equal(1, CInt(Q("Select Count(*) From SALESRETURN_Body B Join SALESRETURN_Header H On H.VNo=B.VNo Where B.BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG1')")))
            Assert.Equal(8.5D, CDec(Q("Select Weight From SALESRETURN_Body")))
        Finally
            ' Return forms' grids are cleared here because CloseAll clears only sales forms'
            ' grids.
            For Each r In main.MdiChildren.OfType(Of SelnoNix.Master_Salesreturn_Jwellary)()
                CType(C(r, "PGrid"), DataGridView).Rows.Clear()
            Next
            CloseAll()
            ' Lines are deleted before the header, and both are removed so OLD-1 is not left
            ' behind as a bill in SALES_MAIN.
            Exec("DELETE FROM Sales_Body WHERE VNo='OLD-1'")
            Exec("DELETE FROM Sales_Header WHERE VNo='OLD-1'")
        End Try
    End Sub

    ''' <summary>Bills a tag from the menu item's sales form with the whole bill paid in cash; returns the bill number.</summary>
    Private Shared Function Sell(item As DevExpress.XtraBars.BarItem, tag As String) As String
        ' The menu item decides which series and tables the form bills into (invoice, estimate or
        ' approval).
        App.Click(item)
        Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
        Assert.NotNull(frm)
        Scan(frm, tag)
        Assert.Equal(1, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' A tag in stock bills with no error on its line.
        Assert.Equal("", frm.PGrid.Rows(0).ErrorText)
        ' Cash equal to the invoice value makes a fully paid bill with nothing refunded.
        C(frm, "TCashreceipt").Text = C(frm, "LInvoicevalue").Text
        ' Read before Save, because the form clears and moves to the next number once the bill is
        ' saved.
        Dim vno = C(frm, "TInvoice").Text
        Dialogs.Answer("failed", "OK")
        Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
        ' The cleared grid confirms the save went through.
        Assert.Equal(0, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Return vno
    End Function

    <Fact>
    Public Sub Bills_inspect_moves_a_sale_to_the_estimate_series()
        ' Its own company, so renumbering bills here doesn't shift the SI or ES numbers other
        ' tests expect.
        Company("SALES_INSPECT")
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            Dim vno = Sell(main.SI_SALES_INVOICE, "TAG3")
            ' The header ID stays the same across renumbering, so it is used to follow the bill
            ' through both moves.
            Dim id = CLng(Q("Select ID From Sales_Header Where VNo='" & vno & "'"))
            ' The bill is written as an original (SALES) bill, so Bills Inspect lists it.
            Assert.Equal("SALES", Q("Select InvoiceType From Sales_Header Where ID=" & id))
            ' The sales form is closed before Bills Inspect is opened.
            CloseAll()
            App.Click(main.SI_BILLS_INSPECT)
            Dim frm = Child(Of SelnoNix.frmConvertBILL)()
            Dim o = CType(C(frm, "ODGV"), DataGridView)
            ' Single fails unless exactly one row on the original side carries the bill number.
            Dim row = o.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("OVNo").Value) = vno)
            ' Setting CurrentCell picks the bill that the move button acts on.
            o.CurrentCell = row.Cells("OVNo")
            ' Yes is set in advance as the answer to the "Confirm To Change" prompt the move
            ' raises.
            Dialogs.Answer("Confirm To Change", "Yes")
            Raise(frm.BTN_Move_To_Estimate, "OnClick", EventArgs.Empty)
            ' Renumbered in the estimate series, header and lines together.
            Dim newVno = CStr(Q("Select VNo From Sales_Header Where ID=" & id))
            ' The move gives the bill a new number in the estimate series.
            Assert.NotEqual(vno, newVno)
            Assert.Equal("ESTIMATE IN SALES", Q("Select InvoiceType From Sales_Header Where ID=" & id))
            Assert.Equal(1, CInt(Q("Select Count(*) From Sales_Body Where VNo='" & newVno & "' And BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG3')")))
            ' No lines are left under the old number, so header and lines were renumbered
            ' together.
            Assert.Equal(0, CInt(Q("Select Count(*) From Sales_Body Where VNo='" & vno & "'")))
            Dim e = CType(C(frm, "EDGV"), DataGridView)
            ' The grids are refreshed: the bill now shows on the estimate side and no longer on
            ' the original side.
            Assert.Contains(e.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("EVNo").Value) = newVno)
            Assert.DoesNotContain(o.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("OVNo").Value) = vno)
            ' And back to the original series under a new SI number.
            e.CurrentCell = e.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("EVNo").Value) = newVno).Cells("EVNo")
            Dialogs.Answer("Confirm To Change", "Yes")
            Raise(frm.BTN_MoveTo_Original, "OnClick", EventArgs.Empty)
            Dim backVno = CStr(Q("Select VNo From Sales_Header Where ID=" & id))
            ' Moving back gives a new SI number, which is only checked for its prefix, not for
            ' equality with the first number.
            Assert.StartsWith("SI-", backVno)
            Assert.Equal("SALES", Q("Select InvoiceType From Sales_Header Where ID=" & id))
            Assert.Equal(1, CInt(Q("Select Count(*) From Sales_Body Where VNo='" & backVno & "'")))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Cash_bill_is_refused_when_the_cash_received_is_short()
        Company()
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            App.Click(main.SI_SALES_INVOICE)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            ' Read first, so the test can prove no header was written under this number.
            Dim vno = C(frm, "TInvoice").Text
            Scan(frm, "TAG2")
            ' 30900 due, 30000 received: the cash bill stays open and nothing is written.
            C(frm, "TCashreceipt").Text = "30000"
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            ' The refusal is shown in the status label, not as a dialog.
            Assert.StartsWith("Cashbill Not Allow Less Than", C(frm, "LStatus").Text)
            ' The bill line stays in the grid, so the user can correct the cash and save again.
            Assert.Equal(1, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal(0, CInt(Q("Select Count(*) From Sales_Header Where VNo='" & vno & "'")))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Sales_approval_sends_a_tag_out_on_approval()
        Company()
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            ' TAG4 is 10 g: 10 × 6000 = 60000, plus 1800 GST = 61800, paid in full by Sell.
            Dim vno = Sell(main.SI_SALES_APPROVALS, "TAG4")
            ' 10 g at 6000 = 60000, GST 3% = 1800, kept in the approval (SALESORDER) tables.
            Assert.Equal(61800D, CDec(Q("Select InvoiceValue From SALESORDER_Header Where VNo='" & vno & "'")))
            ' The approval's Contra is the account of AccountType 104.
            Assert.Equal(CLng(Q("Select ID From Master_Account Where AccountType=104")), CLng(Q("Select Contra From SALESORDER_Header Where VNo='" & vno & "'")))
            Assert.Equal(1, CInt(Q("Select Count(*) From SALESORDER_Body Where VNo='" & vno & "' And BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG4')")))
            ' Nothing is written to Sales_Header, so an approval is not counted as a sale.
            Assert.Equal(0, CInt(Q("Select Count(*) From Sales_Header Where VNo='" & vno & "'")))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Customer_order_is_booked_with_its_line()
        Company()
        Try
            ' No customer picked in the opener's search.
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d) d.Close())
            App.Click(main.SI_CUSTOMER_ORDER)
            Dim frm = Child(Of SelnoNix.frmOrderform)()
            Assert.NotNull(frm)
            Dim vno = C(frm, "LVNo").Text
            ' Order numbers use the O- prefix.
            Assert.StartsWith("O-", vno)
            Dim g = CType(C(frm, "PGrid"), DataGridView)
            ' The line is added directly to the grid, as the user's typing would add it.
            Dim r = g.Rows.Add()
            Dim ring = Q("Select ID From Master_Product Where Name='RING'")
            ' Answers the product search that ending the edit on Productname raises. The product
            ' ID is carried in the search box's Tag.
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                               d.SEARCHTXT.Text = "RING"
                                                               d.SEARCHTXT.Tag = ring
                                                               d.DialogResult = DialogResult.OK
                                                           End Sub)
            g.Rows(r).Cells("Productname").Value = "RING"
            Raise(g, "OnCellEndEdit", New DataGridViewCellEventArgs(g.Columns("Productname").Index, r))
            ' The chosen product's ID ends up in the cell's Tag, which is where the form reads it
            ' from.
            Assert.Equal(CLng(ring), CLng(g.Rows(r).Cells("Productname").Tag))
            g.Rows(r).Cells("Weight").Value = "10"
            g.Rows(r).Cells("WastageRate").Value = "8"
            g.Rows(r).Cells("Rate").Value = "5000"
            g.Rows(r).Cells("MakingCharges").Value = "500"
            g.Rows(r).Cells("Tax").Value = "3"
            ' Ending the edit on the weight cell makes the form compute the line from all the
            ' values set above.
            Raise(g, "OnCellEndEdit", New DataGridViewCellEventArgs(g.Columns("Weight").Index, r))
            ' (10 g + 8% wastage) x 5000 + 500 = 54500, GST 3% = 1635.
            Assert.Equal("56135", C(frm, "LAmount").Text)
            ' An advance of 20000 in cash through the tender (F9) leaves 36135 to pay.
            Dialogs.OnDialog(Of SelnoNix.frmTENDER)(Sub(t)
                                                         t.TMode.Text = "Cash"
                                                         t.TCash.Text = "20000"
                                                         Raise(C(t, "Ok_btn"), "OnClick", EventArgs.Empty)
                                                     End Sub)
            ' F9 on the order form is what opens the tender dialog handled above.
            Key(frm, Keys.F9)
            ' 56135 − 20000 advance = 36135.
            Assert.Equal("36135", C(frm, "LBalance").Text)
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            ' The saved order's header ID is also used to find its body row below.
            Dim id = CLng(Q("Select ID From Sales_Order_Header Where VNo='" & vno & "'"))
            Assert.Equal(56135D, CDec(Q("Select NetAmount From Sales_Order_Header Where ID=" & id)))
            Assert.Equal(36135D, CDec(Q("Select Balance From Sales_Order_Header Where ID=" & id)))
            Assert.Equal(20000D, CDec(Q("Select CashReceipt From Sales_Order_Header Where ID=" & id)))
            Assert.Equal(10D, CDec(Q("Select Weight From Sales_Order_Body Where ID=" & id)))
            ' Taxable is the line before GST: 54500.
            Assert.Equal(54500D, CDec(Q("Select Taxable From Sales_Order_Body Where ID=" & id)))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Old gold on a customer order: an amount typed for a line whose touch is below its purity's and
    ''' that has a round-off stays as typed, the rate taken on its pure weight.</summary>
    <Fact>
    Public Sub Order_old_gold_keeps_the_typed_amount()
        Company()
        Try
            ' As in the order test, the opening customer search is closed with no choice made.
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d) d.Close())
            App.Click(main.SI_CUSTOMER_ORDER)
            Dim frm = Child(Of SelnoNix.frmOrderform)()
            ' OGrid is the order form's old-gold grid.
            Dim o = CType(C(frm, "OGrid"), DataGridView)
            Dim old = Q("Select ID From Master_Product Where Name='OLD GOLD'")
            ' Answers the product search that adding an old-gold row opens.
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                               d.SEARCHTXT.Text = "OLD GOLD"
                                                               d.SEARCHTXT.Tag = old
                                                               d.DialogResult = DialogResult.OK
                                                           End Sub)
            Dim box = CType(C(frm, "GroupControl2"), DevExpress.XtraEditors.GroupControl)
            ' The group's Add Items button.
            box.GetType().GetMethod("RaiseCustomButtonClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {box.CustomHeaderButtons(0)})
            App.Pump()
            ' 10 g at a touch of 80% of its purity's value: 8 g pure; 40000 typed with 100 off.
            o.Rows(0).Cells("OWeight").Value = "10"
            ' The touch cell's Tag holds the purity's touch value. Setting the touch to 80% of it
            ' makes 10 g come to 8 g pure.
            o.Rows(0).Cells("OTouch").Value = CDec(o.Rows(0).Cells("OTouch").Tag) * 0.8D
            o.Rows(0).Cells("ORound").Value = "100"
            ' Ending the weight edit computes the row from weight, touch and round-off before an
            ' amount is typed.
            Raise(o, "OnCellEndEdit", New DataGridViewCellEventArgs(o.Columns("OWeight").Index, 0))
            o.Rows(0).Cells("OAmount").Value = "40000"
            ' Ending the edit on the amount makes the form take that amount as typed.
            Raise(o, "OnCellEndEdit", New DataGridViewCellEventArgs(o.Columns("OAmount").Index, 0))
            Assert.Equal(8D, CDec(o.Rows(0).Cells("OPureWt").Value))
            ' The rate is worked back from the amount: (40000 + 100 round-off) ÷ 8 g pure =
            ' 5012.5.
            Assert.Equal(5012.5D, CDec(o.Rows(0).Cells("ORate").Value))
            Assert.Equal(40000D, CDec(o.Rows(0).Cells("OAmount").Value))
            Assert.Equal("40000", C(frm, "LOldPurchase").Text)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>A pump's meter reading and a cash and a credit bill of today, in a company of their own.</summary>
    Private Shared Function DailyCompany() As String
        ' A Static local keeps the company name across calls, so the company is restored and
        ' seeded only on the first call in this process.
        Static daily As String
        If daily Is Nothing Then
            daily = NewCompany("SALES_DAILY7")
            ' The report forms are run without choosing a date, so every row is dated today in the
            ' yyyy-MM-dd form the SQL literal needs.
            Dim today = Format(Date.Today, "yyyy-MM-dd")
            ' The pump account that the meter reading refers to by name.
            SqlStandIn.Scalar(daily, "INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'PUMP 1', N'PUMP', N'PUMP', N'PUMP', N'PUMP', 0, 0, N'', 1, 0, 0, 0)")
            ' An account of AccountType 3 under SUNDRY DEBTORS, used for the credit bill below.
            SqlStandIn.Scalar(daily, "INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'RAVI TRANSPORT', N'SUNDRY DEBTORS', N'ASSETS', N'SUNDRY DEBTORS', N'CUSTOMER', 0, 3, N'', 1, 0, 0, 0)")
            ' Closing 1105 − opening 1000 = 105, less 5 for testing = 100 l, and 100 l × 100 =
            ' 10000 of meter sales.
            SqlStandIn.Scalar(daily, "INSERT INTO Pumpreading_Body (Pumpname, Opening, Closing, Testing, Balance, SalesRate, Date) VALUES ((Select ID From Master_Account Where Name='PUMP 1'), 1000, 1105, 5, 100, 100, '" & today & "')")
            ' A cash bill of 5000 with all 5000 received.
            SqlStandIn.Scalar(daily, "INSERT INTO Sales_Header (VNo, Account, Contra, Date, NetAmount, InvoiceValue, CashReceipt, Company) VALUES (N'SI-1', 37, 1, '" & today & "', 5000, 5000, 5000, 1)")
            ' A bill of 3000 with no CashReceipt, so the whole amount is credit.
            SqlStandIn.Scalar(daily, "INSERT INTO Sales_Header (VNo, Account, Contra, Date, NetAmount, InvoiceValue, Company) VALUES (N'SI-2', (Select ID From Master_Account Where Name='RAVI TRANSPORT'), 1, '" & today & "', 3000, 3000, 1)")
            SqlStandIn.Scalar(daily, "INSERT INTO Tank_Master (Name, Capacity, OILType) VALUES (N'TANK 1', N'20000', N'PETROL')")
            ' Opening 5000 + receipt 1000 − sales 100 = 5900 book stock, against 5890 measured: a
            ' variation of −10.
            SqlStandIn.Scalar(daily, "INSERT INTO Tank_Reading (TankName, Date, Openingstock, Receipt, Sales, ClosingStock, ClosingQTY, Variation) VALUES ((Select ID From Tank_Master Where Name='TANK 1'), '" & today & "', 5000, 1000, 100, 5900, 5890, -10)")
        End If
        ' Switches main to the daily company, while db is left as it was.
        main = Session.Login(daily, "ADMIN", "admin")
        Return daily
    End Function

    ''' <summary>The report grid's cell of the line with the given particulars.</summary>
    Private Shared Function Line(g As DataGridView, particulars As String, column As String) As String
        ' Single fails unless exactly one row has those particulars. The cell comes back as the
        ' text the report shows.
        Return CStr(g.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("Particulars").Value) = particulars).Cells(column).Value)
    End Function

    <Fact>
    Public Sub Daily_report_shows_the_days_meter_sales_bills_and_cash()
        ' This company is seeded once and never billed into by the tests, so its figures are the
        ' same for both report tests.
        DailyCompany()
        Try
            App.Click(main.SI_DAILY_REPORT)
            Dim frm = Child(Of SelnoNix.Daily_Generate)()
            ' The results appear in a Daily_Analysis control placed in CPanel, not in a new child
            ' window.
            Raise(frm.BTN_Showdata, "OnClick", EventArgs.Empty)
            Dim rep = frm.CPanel.Controls.OfType(Of SelnoNix.Daily_Analysis)().Single()
            Dim g = CType(C(rep, "DGV"), DataGridView)
            ' 100 l sold at 100 = 10000 by meter; 3000 billed on credit, so 7000 came in cash.
            Assert.Equal("10000.00", Line(g, "TOTAL METER SALES", "Amount"))
            Assert.Equal("3000.00", Line(g, "TOTAL CREDIT SALES", "Amount"))
            ' The 5000 cash bill is listed separately from the meter figure.
            Assert.Equal("5000.00", Line(g, "CASH BILLS", "Amount"))
            ' Meter 10000 − credit 3000 = 7000.
            Assert.Equal("7000.00", Line(g, "NET CASH", "Amount"))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Daily_tally_report_sets_meter_against_bills()
        DailyCompany()
        Try
            App.Click(main.SI_DAILY_TALLY_REPORT)
            Dim frm = Child(Of SelnoNix.Daily_Tally_Generate)()
            Raise(frm.BTN_Showdata, "OnClick", EventArgs.Empty)
            Dim rep = frm.CPanel.Controls.OfType(Of SelnoNix.Daily_Tally_Analysis)().Single()
            Dim g = CType(C(rep, "DGV"), DataGridView)
            ' Tank variation is shown with three decimals, money with two.
            Assert.Equal("-10.000", Line(g, "TANK 1", "Variation"))
            ' Both bills: 5000 cash + 3000 credit = 8000.
            Assert.Equal("8000.00", Line(g, "SALES BY BILL", "Variation"))
            Assert.Equal("5000.00", Line(g, "CASH BILLS", "Variation"))
            ' Meter 10000 − bills 8000 = 2000.
            Assert.Equal("2000.00", Line(g, "DIFFERENCE (METER - BILL)", "Variation"))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>
    ''' Bills a tag on a customer's account, picked with the account button (a new customer is made there in the
    ''' customer window, with its GSTIN), with the cash paid at the bill; returns the bill number.
    ''' </summary>
    Private Shared Function CreditBill(customer As String, gstin As String, tag As String, cash As String) As String
        App.Click(main.SI_SALES_INVOICE)
        Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
        Dim vno = C(frm, "TInvoice").Text
        ' Looks for an account already saved with this full name. Min gives NULL when there is
        ' none, and the & "" turns that into an empty string.
        Dim known = CStr(Q("Select Min(Name) From Master_Account Where Fullname='" & customer & "'") & "")
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                           ' A known customer is searched by its stored Name. A
                                                           ' new one is searched by the typed name, which leads
                                                           ' to the add-customer window.
                                                           d.SEARCHTXT.Text = If(known = "", customer, known)
                                                           d.DialogResult = DialogResult.OK
                                                       End Sub)
        ' The add-customer handler is registered only for a new customer: it fills the GSTIN and
        ' saves with OK.
        If known = "" Then Dialogs.OnDialog(Of SelnoNix.frmAddCustomer)(Sub(f)
                                                                              f.Registnotxt.Text = gstin
                                                                              f.OK_Button.PerformClick()
                                                                          End Sub)
        ' The account button opens the search, and the handlers above answer it.
        Raise(C(frm, "TAccount"), "OnClick", EventArgs.Empty)
        Scan(frm, tag)
        Dim box = C(frm, "TCashreceipt")
        ' The box's GotFocus handler is run before the amount is typed, as happens when a user
        ' tabs into it.
        Raise(box, "OnGotFocus", EventArgs.Empty)
        box.Text = cash
        Dialogs.Answer("failed", "OK")
        Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
        ' CloseAll runs before returning, so the next bill opens in a fresh form.
        CloseAll()
        Return vno
    End Function

    <Fact>
    Public Sub Daily_report_and_tally_show_the_days_cash_credit_old_gold_and_estimates()
        ' Its own company, so the day's totals come only from the three bills made below.
        Company("SALES_DAYREPORT")
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            ' A cash bill: 52530 less 9000 old gold = 43530, 44000 paid and 470 given back.
            App.Click(main.SI_SALES_INVOICE)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Scan(frm, "TAG1")
            TakeOldGold(frm)
            C(frm, "TCashreceipt").Text = "44000"
            Dialogs.Answer("failed", "OK")
            ' The cash bill: 52530 − 9000 old gold = 43530 due, 44000 paid, 470 refunded.
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            CloseAll()
            ' A credit bill of 61800 with 10000 paid, and an estimate of 30900 paid in cash.
            CreditBill("KUMAR", "", "TAG3", "10000")
            ' TAG2 estimate of 30900, fully paid by Sell.
            Sell(main.SI_SALES_ESTIMATE, "TAG2")
            CloseAll()

            App.Click(main.SI_DAILY_REPORT)
            Dim rep = Child(Of SelnoNix.Daily_Generate)()
            Raise(rep.BTN_Showdata, "OnClick", EventArgs.Empty)
            Dim g = CType(C(rep.CPanel.Controls.OfType(Of SelnoNix.Daily_Analysis)().Single(), "DGV"), DataGridView)
            ' Only the unpaid part of the credit bill is counted: 61800 − 10000 = 51800.
            Assert.Equal("51800.00", Line(g, "TOTAL CREDIT SALES", "Amount"))
            ' Cash taken on bills: 43530 net of the refund + 10000 paid at the credit bill =
            ' 53530.
            Assert.Equal("53530.00", Line(g, "CASH BILLS", "Amount"))
            ' Old gold is shown on its own line, not netted out of the cash bills.
            Assert.Equal("9000.00", Line(g, "OLD GOLD", "Amount"))
            Assert.Equal("30900.00", Line(g, "ESTIMATE BILLS", "Amount"))
            ' Cash bills 53530 + estimates 30900 = 84430.
            Assert.Equal("84430.00", Line(g, "NET CASH", "Amount"))
            CloseAll()

            App.Click(main.SI_DAILY_TALLY_REPORT)
            Dim tally = Child(Of SelnoNix.Daily_Tally_Generate)()
            Raise(tally.BTN_Showdata, "OnClick", EventArgs.Empty)
            g = CType(C(tally.CPanel.Controls.OfType(Of SelnoNix.Daily_Tally_Analysis)().Single(), "DGV"), DataGridView)
            ' Credit 51800 + cash 53530 = 105330. The estimate is not part of the sales by bill.
            Assert.Equal("105330.00", Line(g, "SALES BY BILL", "Variation"))
            Assert.Equal("51800.00", Line(g, "CREDIT BILLS", "Variation"))
            Assert.Equal("53530.00", Line(g, "CASH BILLS", "Variation"))
            Assert.Equal("9000.00", Line(g, "OLD GOLD", "Variation"))
            Assert.Equal("30900.00", Line(g, "ESTIMATE BILLS", "Variation"))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Answers the next file dialog (Mono's own form) with the full file name and its Save button.</summary>
    Private Shared Sub SaveFileAs(fileName As String)
        ' Declared before it is assigned so the lambda can call itself. It flattens a control tree
        ' depth-first, each control followed by its descendants.
        Dim all As Func(Of Control, IEnumerable(Of Control)) = Nothing
        all = Function(x) x.Controls.Cast(Of Control)().SelectMany(Function(y) {y}.Concat(all(y)))
        ' The predicate limits this handler to a System.Windows.Forms form that has a Save button,
        ' so other dialogs opening at the same time are not answered.
        Dialogs.OnDialog(Of Form)(Sub(f)
                                      ' The editable combo box (DropDown style) is the one that
                                      ' takes the file name.
                                      all(f).OfType(Of ComboBox)().First(Function(b) b.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                      ' The "&" is removed from captions because it marks a
                                      ' keyboard mnemonic.
                                      all(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                                  End Sub, Function(f) f.GetType().Namespace = "System.Windows.Forms" AndAlso all(f).OfType(Of Button)().Any(Function(b) b.Text.Replace("&", "") = "Save"))
    End Sub

    <Fact>
    Public Sub Einvoice_json_of_two_bills_carries_each_bills_taxable_value()
        Company("SALES_EINV")
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        ' A unique temp file, so parallel or repeated runs don't read each other's output.
        Dim json = IO.Path.Combine(IO.Path.GetTempPath(), "sales-einv-" & Guid.NewGuid().ToString("N") & ".json")
        Try
            ' The shop's GSTIN in its company details (application menu, Company).
            Dialogs.OnDialog(Of SelnoNix.frmCOMPANY)(Sub(c)
                                                          c.RegisterTxt.Text = "33AAAAA0000A1Z5"
                                                          c.BTN_COMPANY.PerformClick()
                                                      End Sub)
            App.Click(main.Menu_Company)
            ' Two bills to a registered customer: 8.5 g and 10 g at 6000, taxable 51000 and 60000.
            Dim first = CreditBill("MURUGAN STORES", "33CCCCC2222C1Z7", "TAG1", "0")
            ' The second bill finds the customer by full name, so no add-customer window opens and
            ' the empty GSTIN is never used.
            Dim second = CreditBill("MURUGAN STORES", "", "TAG3", "0")
            App.Click(main.SI_TAX_E_INVOICE)
            Dim f = Child(Of SelnoNix.GST_Return_JSON_EInvoice)()
            ' Answers the plain Form titled "Voucher" with the range "first TO second", so both
            ' bills are exported.
            Dialogs.OnDialog(Of Form)(Sub(box)
                                          box.Controls.OfType(Of TextBox)().Single().Text = first & " TO " & second
                                          box.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                      End Sub, Function(box) box.GetType() Is GetType(Form) AndAlso box.Text = "Voucher")
            ' Month is clicked, then the save dialog is answered, then Export, in that order.
            f.Month_BTN.PerformClick()
            SaveFileAs(json)
            f.BTNExport.PerformClick()
            ' One invoice each, each valued at its own lines' taxable amount.
            Dim invoices = IO.File.ReadAllText(json).Split({"""Version"""}, StringSplitOptions.RemoveEmptyEntries).Skip(1).ToList()
            Assert.Equal(2, invoices.Count)
            ' 8.5 × 6000 = 51000, taxable before GST.
            Assert.Contains("""AssVal"": 51000,", invoices.Single(Function(i) i.Contains("""No"": """ & first & """")))
            ' 10 × 6000 = 60000.
            Assert.Contains("""AssVal"": 60000,", invoices.Single(Function(i) i.Contains("""No"": """ & second & """")))
        Finally
            CloseAll()
            ' The exported file is removed whether the test passed or not.
            If IO.File.Exists(json) Then IO.File.Delete(json)
        End Try
    End Sub

    <Fact>
    Public Sub Sale_and_return_move_the_tag_stock_and_the_cash_book()
        ' Negative stock refused, by the shop's option file beside the program: a tag in stock sells, a sold one does not.
        Dim options = IO.Path.Combine(Application.StartupPath, "zgeneraloption.telvirix")
        ' Stock of TAG5 is pieces received minus pieces issued in Torlarel_Stock: 1 in stock, 0
        ' once sold.
        Dim stock = Function() CDec(Q("Select Sum(RQty)-Sum(IQty) From Torlarel_Stock Where TagNo='TAG5'"))
        Try
            ' Written before the login, and deleted in Finally so other tests keep the default
            ' stock rule.
            IO.File.WriteAllText(options, "NEGATIVESTOCK,NOT ALLOW~")
            ' SALES_INSPECT is reused. Its bills inspect test sells TAG3, so TAG5 is still in
            ' stock here.
            Company("SALES_INSPECT")
            Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
            Assert.Equal(1D, stock())
            Dim vno = Sell(main.SI_SALES_INVOICE, "TAG5")
            Assert.Equal(0D, stock())
            ' 10 g at 6000 + GST 3% = 61800 paid in cash: the cash book takes it in.
            Assert.Equal(61800D, CDec(Q("Select Sum(IsNull(Receipt,0))-Sum(IsNull(Payment,0)) From SubsidaryBook Where VNo='" & vno & "'")))
            CloseAll()
            App.Click(main.SI_SALES_INVOICE)
            Dim again = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            ' The tag is scanned again after being sold, with its stock now at 0.
            Scan(again, "TAG5")
            ' Dialogs.Messages holds the texts of messages shown, so the refusal can be checked
            ' after the scan.
            Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Negative Stock Not Allowed"))
            ' Nothing is added to the bill, so a sold tag can't be billed twice.
            Assert.Equal(0, again.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' The item dialog the refused scan would have raised is not waited for any more.
            Dialogs.Clear()
            CloseAll()

            App.Click(main.SI_SALESRETURN_INVOICE)
            Dim frm = Child(Of SelnoNix.Master_Salesreturn_Jwellary)()
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                               d.SEARCHTXT.Text = vno
                                                               d.DialogResult = DialogResult.OK
                                                           End Sub)
            ' Picks the sale just made as the bill the return is against, through the handler
            ' registered above.
            Raise(C(frm, "GATYPE"), "OnClick", EventArgs.Empty)
            Scan(frm, "TAG5")
            ' The line comes back at its billed value: 61800.
            Assert.Equal(61800D, CDec(C(frm, "LInvoicevalue").Text))
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            ' The return's number is found through its TAG5 line. Max picks the latest if more
            ' than one exists.
            Dim rvno = CStr(Q("Select Max(VNo) From SALESRETURN_Body Where BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG5')"))
            Assert.NotNull(rvno)
            ' The tag is back in stock and the cash paid back: the customer is square.
            Assert.Equal(1D, stock())
            ' The cash book pays out the full 61800, the mirror of the sale's receipt.
            Assert.Equal(-61800D, CDec(Q("Select Sum(IsNull(Receipt,0))-Sum(IsNull(Payment,0)) From SubsidaryBook Where VNo='" & rvno & "'")))
        Finally
            For Each r In main.MdiChildren.OfType(Of SelnoNix.Master_Salesreturn_Jwellary)()
                ' Return forms' grids are cleared here because CloseAll clears only sales forms'
                ' grids.
                CType(C(r, "PGrid"), DataGridView).Rows.Clear()
            Next
            CloseAll()
            IO.File.Delete(options)
        End Try
    End Sub

    ''' <summary>The customer's balance as the account ledger view gives it (what frmAccountDetails and the ledger reports sum).</summary>
    Private Shared Function Balance(customer As String) As Decimal
        ' IsNull gives 0 when the account has no rows in the ledger view. A positive result means
        ' the customer owes the shop.
        Return CDec(Q("Select IsNull(Sum(Debit)-Sum(Credit),0) From S_B_Accountledger Where AccountID=(Select ID From Master_Account Where Name='" & customer & "')"))
    End Function

    Private Shared Sub Customer(name As String)
        ' Inserted only when missing, so repeated calls and theory cases reuse the same account.
        If CInt(Q("Select Count(*) From Master_Account Where Name='" & name & "'")) = 0 Then
            ' A non-group account of AccountType 3 under SUNDRY DEBTORS.
            Exec("INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'" & name & "', N'SUNDRY DEBTORS', N'ASSETS', N'SUNDRY DEBTORS', N'CUSTOMER', 0, 3, N'', 1, 0, 0, 0)")
        End If
    End Sub

    <Fact>
    Public Sub Credit_sale_raises_the_customers_balance_and_the_return_lowers_it()
        ' Company SALES_CREDIT, shared with the Goto test, which sells a different tag.
        Company("SALES_CREDIT")
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Customer("KUMAR")
        Try
            App.Click(main.SI_SALES_INVOICE)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Dim vno = C(frm, "TInvoice").Text
            ' The credit customer picked with the account button (F7).
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                               d.SEARCHTXT.Text = "KUMAR"
                                                               d.DialogResult = DialogResult.OK
                                                           End Sub)
            ' The account button opens the search answered above, and the chosen name is shown in
            ' the box.
            Raise(C(frm, "TAccount"), "OnClick", EventArgs.Empty)
            Assert.Equal("KUMAR", C(frm, "TAccount").Text)
            ' TAG3 is 10 g: 61800.
            Scan(frm, "TAG3")
            ' 10 g at 6000 + GST 3% = 61800, 10000 paid in cash, 51800 left on the account.
            Dim cash = C(frm, "TCashreceipt")
            ' Focus is raised before typing, as in CreditBill.
            Raise(cash, "OnGotFocus", EventArgs.Empty)
            cash.Text = "10000"
            ' 61800 − 10000 = 51800 left on the account.
            Assert.Equal("51800", C(frm, "LBalance").Text)
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            Assert.Equal(61800D, CDec(Q("Select InvoiceValue From Sales_Header Where VNo='" & vno & "'")))
            ' The ledger view shows the same 51800.
            Assert.Equal(51800D, Balance("KUMAR"))
            CloseAll()

            ' The ring comes back; the return is put to the customer's account (tender F9, Credit).
            App.Click(main.SI_SALESRETURN_INVOICE)
            Dim ret = Child(Of SelnoNix.Master_Salesreturn_Jwellary)()
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                               d.SEARCHTXT.Text = vno
                                                               d.DialogResult = DialogResult.OK
                                                           End Sub)
            Raise(C(ret, "GATYPE"), "OnClick", EventArgs.Empty)
            Scan(ret, "TAG3")
            Assert.Equal(61800D, CDec(C(ret, "LInvoicevalue").Text))
            ' The tender dialog puts the whole 61800 to the customer's account as credit.
            Dialogs.OnDialog(Of SelnoNix.frmTENDER)(Sub(d)
                                                         d.TMode.Text = "Credit"
                                                         d.TCredit.Text = "61800"
                                                         Raise(C(d, "Ok_btn"), "OnClick", EventArgs.Empty)
                                                     End Sub)
            ' The return form's tender button opens the dialog handled above.
            Raise(C(ret, "BTN_Tender_F9"), "OnClick", EventArgs.Empty)
            Dialogs.Answer("failed", "OK")
            Raise(C(ret, "BTNSave"), "OnClick", EventArgs.Empty)
            ' The return header records the 61800 as Credit against the customer.
            Assert.Equal(61800D, CDec(Q("Select Credit From SALESRETURN_Header Where Account=(Select ID From Master_Account Where Name='KUMAR')")))
            ' Only the 10000 paid at the bill is left, owed back to the customer.
            Assert.Equal(-10000D, Balance("KUMAR"))
        Finally
            For Each r In main.MdiChildren.OfType(Of SelnoNix.Master_Salesreturn_Jwellary)()
                CType(C(r, "PGrid"), DataGridView).Rows.Clear()
            Next
            CloseAll()
        End Try
    End Sub

    ''' <summary>What a bill leaves on the customer's account: invoice value less cash (net of the refund), card and voucher taken at the bill.</summary>
    <Theory>
    <InlineData(61800, 10000, 0, 0, 0, 51800)>
    <InlineData(61800, 70000, 8200, 0, 0, 0)>
    <InlineData(61800, 0, 0, 20000, 1800, 40000)>
    <InlineData(61800, 61800, 0, 0, 0, 0)>
    Public Sub Sale_leaves_the_unpaid_part_on_the_customers_ledger(invoice As Decimal, cash As Decimal, refund As Decimal, card As Decimal, voucher As Decimal, due As Decimal)
        ' Its own company, so the balance comes from the LT-1 row alone.
        Company("SALES_LEDGER")
        Customer("LEDGER CUST")
        Try
            ' Only a header is inserted. Due = invoice − (cash − refund) − card − voucher: for
            ' example, 61800 − (70000 − 8200) = 0, and 61800 − 20000 − 1800 = 40000.
            Exec("INSERT INTO Sales_Header (VNo, Account, Contra, Date, NetAmount, InvoiceValue, CashReceipt, CashRefund, BankReceipt, Voucher, Company) VALUES (N'LT-1', (Select ID From Master_Account Where Name='LEDGER CUST'), (Select ID From Master_Account Where AccountType=101), '2026-04-02', " & invoice & ", " & invoice & ", " & cash & ", " & refund & ", " & card & ", " & voucher & ", 1)")
            ' Read through the ledger view, as the application's ledger screens sum it.
            Assert.Equal(due, Balance("LEDGER CUST"))
        Finally
            ' Deleted after each case, so the next case starts with an empty ledger for this
            ' customer.
            Exec("DELETE FROM Sales_Header WHERE VNo='LT-1'")
        End Try
    End Sub

    <Fact>
    Public Sub Goto_sales_from_the_sales_summary_opens_the_bill()
        ' SALES_CREDIT again. The credit test sells TAG3 there, so TAG4 is still in stock.
        Company("SALES_CREDIT")
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            ' TAG4 sold fully paid: 61800.
            Dim vno = Sell(main.SI_SALES_INVOICE, "TAG4")
            CloseAll()
            App.Click(main.SI_SALES_BILL_SUMMARY)
            Dim rep = Child(Of SelnoNix.MASTER_REPORT2)()
            ' Runs the summary with its default options.
            rep.OK_BUTTON.PerformClick()
            App.Pump()
            Dim rows = DirectCast(rep.DGV.DataSource, DataTable)
            ' The bill's index in the bound DataTable is used as the grid's focused row handle.
            rep.GridView1.FocusedRowHandle = rows.Rows.IndexOf(rows.Rows.Cast(Of DataRow)().Single(Function(r) r("VNo").ToString() = vno))
            ' The VNo column is focused as well, so the Goto action reads the bill number.
            rep.GridView1.FocusedColumn = rep.GridView1.Columns("VNo")
            ' Goto > Sales acts on the focused row.
            rep.Sales.PerformClick()
            App.Pump()
            ' Goto > Sales opens the sales form on that bill, not on a new one.
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Assert.NotNull(frm)
            ' The form shows the existing bill's number, not the next free one.
            Assert.Equal(vno, C(frm, "TInvoice").Text)
            ' The bill's saved line is loaded into the grid.
            Assert.Equal(1, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal(61800D, CDec(C(frm, "LInvoicevalue").Text))
        Finally
            CloseAll()
        End Try
    End Sub

    ' ---- A wastage line returned, a tag out on approval, a new customer order ----

    Private Shared ringCompanyMade As Boolean

    Private Shared Sub Press(c As Object)
        ' Runs the control's click handlers the way a mouse click does.
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Answers the next search dialog as a user does: types the text and takes the first row with Enter.</summary>
    Private Shared Sub Pick(text As String)
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                           d.SEARCHTXT.Text = text
                                                           ' Pumps after typing, so the search list filters on
                                                           ' the text before Enter picks its first row.
                                                           App.Pump()
                                                           ' Enter in the search box takes the first row of the
                                                           ' filtered list.
                                                           Key(d.SEARCHTXT, Keys.Enter)
                                                       End Sub)
    End Sub

    ''' <summary>Company SALES_RING as a user sets it up: a counter (Location Update), the GMS unit and the gold product GOLD RING
    ''' sold by weight in its group (Product Master), the customer KAVYA (Customers) and the day's gold rate 6000 (the sales bill's rate).</summary>
    Private Shared Sub RingCompany()
        ' Pending dialog handlers from earlier tests are dropped first, so none of them answers a
        ' setup dialog.
        Dialogs.Clear()
        db = "SALES_RING"
        ' Restored only on the first call, and logged in on every call.
        If Not ringCompanyMade Then NewCompany(db)
        main = Session.Login(db, "ADMIN", "admin")
        ' Later calls stop after the login, since the company is already set up.
        If ringCompanyMade Then Return
        ' Set before the setup steps, so a failure partway through is not run again by later
        ' tests.
        ringCompanyMade = True
        App.Click(main.PR_LOCATION_UPDATE)
        Dim loc = Child(Of SelnoNix.frmLocation)()
        ' The section dialog that BTNSECTION opens is filled, saved and closed.
        Dialogs.OnDialog(Of SelnoNix.MASTER_SECTION)(Sub(f)
                                                          f.Typetxt.Text = "GOLD" : f.NameTxt.Text = "SHOWROOM"
                                                          Press(f.BTNSave) : f.Close()
                                                      End Sub)
        Press(loc.BTNSECTION)
        ' The counter is created under the section made above.
        Dialogs.OnDialog(Of SelnoNix.MASTER_LOCATION)(Sub(f)
                                                           f.Sectiontxt.Text = "SHOWROOM" : f.NameTxt.Text = "COUNTER 1" : f.Shortnametxt.Text = "C1"
                                                           Press(f.BTNSave) : f.Close()
                                                       End Sub)
        Press(loc.BTNCOUNTER)
        CloseAll()
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = Child(Of SelnoNix.Master_Product)()
        ' The unit dialog is opened by SimpleButton1 on the product master.
        Dialogs.OnDialog(Of SelnoNix.MASTER_Unit)(Sub(f)
                                                       f.NameTxt.Text = "GMS" : f.RateTxt.Text = "1"
                                                       Press(f.BTNSave) : f.Close()
                                                   End Sub)
        Press(pm.SimpleButton1)
        ' The group GOLD RINGS, then the product in it.
        For Each name In {"GOLD RINGS", "GOLD RING"}
            ' Each lambda captures its own copy of the name rather than the loop variable.
            Dim n = name
            Dialogs.OnDialog(Of SelnoNix.frmProduct)(Sub(f)
                                                          f.TypeTxt.Text = "Gold" : f.NameTxt.Text = n : f.UnitTxt.Text = "GMS" : f.TaxTxt.Text = "GST 3%"
                                                          f.Stocklocationtxt.Text = "COUNTER 1" : f.Pricetypetxt.Text = "Weight Wise Rate"
                                                          Press(f.BTNSave)
                                                      End Sub)
            ' For the product, the group search its save raises is answered with the group made in
            ' the first pass.
            If n = "GOLD RING" Then Pick("GOLD RINGS")
            ' The group is made through MPGroup and the product through BTN_Newproduct. Each click
            ' opens the frmProduct handled above.
            Press(If(n = "GOLD RING", pm.BTN_Newproduct, pm.MPGroup))
        Next
        CloseAll()
        App.Click(main.AC_CUSTOMER)
        Dialogs.OnDialog(Of SelnoNix.frmAddCustomer)(Sub(f)
                                                          f.Fullnametxt.Text = "KAVYA"
                                                          f.OK_Button.PerformClick()
                                                          ' Closes the customer window if OK left it open, so
                                                          ' it can't catch a later dialog.
                                                          If f.Visible Then f.Close()
                                                      End Sub)
        Press(C(Child(Of SelnoNix.frmMastercustomer)(), "BTN_Newaccount"))
        CloseAll()
        App.Click(main.SI_SALES_INVOICE)
        ' The sales form's LGold label opens the gold-rate dialog. Saving 6000 there sets the rate
        ' used by the ring tests.
        Dialogs.OnDialog(Of SelnoNix.frmGOLD_Update)(Sub(f)
                                                          f.LGOLD.Text = "6000"
                                                          Press(f.Button1)
                                                      End Sub)
        Press(C(Child(Of SelnoNix.MASTER_SALES_JWELLS)(), "LGold"))
        CloseAll()
    End Sub

    ''' <summary>A one-piece GOLD RING tag through Tag Entry: 22K, 6.2 g, 0.62 g wastage, 250 making, GST 3%.</summary>
    Private Shared Sub RingTag(tag As String)
        App.Click(main.PR_TAG_ENTRY)
        Dim t = Child(Of SelnoNix.frmTagEntry_II)()
        ' 22K, 6.2 g gross, one piece, with the 0.62 g wastage and 250 making that the ring sale's
        ' total uses.
        t.Productname.Text = "GOLD RING" : t.Purity.Text = "22K" : t.TagNo.Text = tag : t.Pieces.Text = "1" : t.GrsWeight.Text = "6.2"
        t.MaxWastagesRate.Text = "0.62" : t.MaxMc.Text = "250" : t.Tax.Text = "GST 3%"
        ' Confirms the message box the save shows.
        Dialogs.OnDialog(Of SelnoNix.Message_Box)(Sub(m) m.OK.PerformClick())
        Press(t.BTNSave)
        CloseAll()
    End Sub

    ''' <summary>A report item run with its default options; the rows it shows.</summary>
    Private Shared Function Report(item As DevExpress.XtraBars.BarItem) As DataTable
        App.Click(item)
        Dim rep = Child(Of SelnoNix.MASTER_REPORT2)()
        ' Runs the report with its default options.
        rep.OK_BUTTON.PerformClick()
        App.Pump()
        ' The rows come back as the bound DataTable, read by column name.
        Return DirectCast(rep.DGV.DataSource, DataTable)
    End Function

    <Fact>
    Public Sub Sold_tag_returned_refunds_what_its_line_was_billed()
        RingCompany()
        RingTag("RING1")
        Try
            ' (6.2 + 0.62) × 6000 = 40920, + 250 making = 41170. With 3% GST that is 42405.1,
            ' billed as 42405.
            Dim vno = Sell(main.SI_SALES_INVOICE, "RING1")
            ' (6.2 g + 0.62 g wastage) x 6000 + 250 making = 41170, GST 3%: 42405.
            Assert.Equal(42405D, CDec(Q("Select InvoiceValue From Sales_Header Where VNo='" & vno & "'")))
            CloseAll()
            App.Click(main.SI_SALESRETURN_INVOICE)
            Dim ret = Child(Of SelnoNix.Master_Salesreturn_Jwellary)()
            ' The tag box keeps its room beside the quantity box.
            Assert.True(C(ret, "TBatchNo").Width > C(ret, "TQuantity").Width)
            ' Registered before GATYPE is clicked. The search is answered with the sale's number.
            Pick(vno)
            Press(C(ret, "GATYPE"))
            Scan(ret, "RING1")
            Dialogs.Answer("failed", "OK")
            Press(C(ret, "BTNSave"))
            ' TowardsVNo holds the sale's header ID, so the return is found through the sale it
            ' refers to.
            Assert.Equal(42405D, CDec(Q("Select InvoiceValue From SALESRETURN_Header Where TowardsVNo=(Select ID From Sales_Header Where VNo='" & vno & "')")))
        Finally
            For Each r In main.MdiChildren.OfType(Of SelnoNix.Master_Salesreturn_Jwellary)()
                CType(C(r, "PGrid"), DataGridView).Rows.Clear()
            Next
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Tag_given_on_approval_is_listed_pending_for_its_customer()
        RingCompany()
        RingTag("RINGA1")
        Try
            App.Click(main.SI_SALES_APPROVALS)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Dim vno = C(frm, "TInvoice").Text
            ' The customer search that the account button opens is answered before the click.
            Pick("KAVYA")
            Press(C(frm, "TAccount"))
            Scan(frm, "RINGA1")
            ' Nothing paid: the cash box is passed on the way to Save.
            Raise(C(frm, "TCashreceipt"), "OnGotFocus", EventArgs.Empty)
            Dialogs.Answer("failed", "OK")
            Press(C(frm, "BTNSave"))
            ' The cleared grid shows the approval was saved.
            Assert.Equal(0, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            CloseAll()
            ' Approval Pending lists the tag against the customer; Approval Summary lists the bill.
            Assert.Contains(Report(main.SI_APPROVAL_PENDING).Rows.Cast(Of DataRow),
                            Function(r) CStr(r("Customer")).StartsWith("KAVYA") AndAlso CStr(r("TagNo")) = "RINGA1" AndAlso CDec(r("Weight")) = 6.2D)
            CloseAll()
            ' The approval's bill number appears in the summary report.
            Assert.Contains(Report(main.SI_APPROVAL_SUMMARY).Rows.Cast(Of DataRow), Function(r) CStr(r("VNo")) = vno)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub New_customer_order_is_saved_for_the_picked_customer_today_and_reprinted()
        RingCompany()
        Try
            ' Answers the customer search the order form opens, so the order belongs to that
            ' customer.
            Pick("KAVYA")
            App.Click(main.SI_CUSTOMER_ORDER)
            Dim frm = Child(Of SelnoNix.frmOrderform)()
            Dim vno = C(frm, "LVNo").Text
            Dim g = CType(C(frm, "PGrid"), DataGridView)
            Dim r = g.Rows.Add()
            ' Answers the product search raised when the Productname edit ends.
            Pick("GOLD RING")
            g.Rows(r).Cells("Productname").Value = "GOLD RING"
            Raise(g, "OnCellEndEdit", New DataGridViewCellEventArgs(g.Columns("Productname").Index, r))
            g.Rows(r).Cells("Weight").Value = "10"
            g.Rows(r).Cells("Rate").Value = "5000"
            ' Ending the weight edit computes the line before Save.
            Raise(g, "OnCellEndEdit", New DataGridViewCellEventArgs(g.Columns("Weight").Index, r))
            Press(C(frm, "BTNSave"))
            ' Checked by full name through the account ID saved on the order header.
            Assert.Equal("KAVYA", CStr(Q("Select Fullname From Master_Account Where ID=(Select Account From Sales_Order_Header Where VNo='" & vno & "')")))
            ' The order is dated today.
            Assert.Equal(Date.Today, CDate(Q("Select Date From Sales_Order_Header Where VNo='" & vno & "'")))
            ' Reprinted with the template's order layout to the PDF queue, with the order's customer and line.
            Dim t0 = Date.Now
            Press(C(frm, "BTNReprint"))
            ' The pattern allows line breaks between the customer's name and the product, since
            ' they sit on different lines of the printed order.
            Assert.Matches("KAVYA(.|\n)*GOLD RING", Printer.Printed(t0, "GOLD RING").Single())
        Finally
            CloseAll()
        End Try
    End Sub

End Class
