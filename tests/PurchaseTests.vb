Imports System.Reflection

''' <summary>Purchase invoices and purchase estimates / orders, run from the ribbon; and the whole flow: purchase, lot, tags, sale with old gold and cash, reprint, return.</summary>
Public Class PurchaseTests

    ''' <summary>A user's click or key on a control, raised through the control's own On... method.</summary>
    Private Shared Sub Raise(ctl As Control, method As String, args As EventArgs)
        ctl.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {args.GetType()}, Nothing).Invoke(ctl, {args})
        App.Pump()
    End Sub

    Private Shared Sub ClickOn(ctl As Control)
        Raise(ctl, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub Key(ctl As Control, k As Keys)
        Raise(ctl, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    Private Shared Function Find(Of T As Control)(form As Control, name As String) As T
        Return DirectCast(form.Controls.Find(name, True).First(), T)
    End Function

    ''' <summary>Types text in the search dialog and takes the first row with Enter.</summary>
    Private Shared Sub Pick(search As SelnoNix.frmSEARCHDIALOG, text As String)
        search.SEARCHTXT.Text = text
        App.Pump()
        Key(search.SEARCHTXT, Keys.Enter)
    End Sub

    Private Shared Function Company(name As String) As String
        ' A stand-in left listening on the port by an earlier run serves as well; NewCompany fails if none answers.
        Try
            SqlStandIn.Start()
        Catch ex As Exception
        End Try
        Dim db = SqlStandIn.NewCompany(name)
        Session.Login(db, "ADMIN", "admin")
        SqlStandIn.Scalar(db, "INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate, City) VALUES (N'RAJ BULLION', N'SUNDRY CREDITORS', N'LIABLITIES', N'SUNDRY CREDITORS', N'SUPPLIER', 0, 4, N'RB', 1, 0, 0, 0, N'MADURAI')")
        Masters.Products(App.Main(), "GOLD RING")
        Return db
    End Function

    Private Shared Sub CloseChildren(main As SelnoNix.MAINFORM)
        For Each f In main.MdiChildren
            f.Close()
        Next
        App.Pump()
    End Sub

    ''' <summary>The line dialog: GOLD RING by its name, purity 22K from its list, 2 pcs, 10 g less 0.5 g, touch 91.6, rate 5000, MC 300.</summary>
    Private Shared Sub AddLine(info As SelnoNix.frmPurchaseinfo)
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseproduct)(
            Sub(p)
                p.Itemcode.Text = "GOLD RING"
                Key(p.Itemcode, Keys.Enter)
                p.Purity.SelectedIndex = p.Purity.Properties.Items.IndexOf("22K")
                p.Pcs.Text = "2"
                p.Grossweight.Text = "10"
                p.Lesswt.Text = "0.5"
                p.Touch.Text = "91.6"
                p.Rate.Text = "5000"
                p.Mc.Text = "300"
                p.OK.PerformClick()
            End Sub)
        ClickOn(Find(Of Control)(info, "BTNNEw"))
    End Sub

    <Fact>
    Public Sub Purchase_invoice_is_saved_printed_and_found_again()
        Dim db = Company("PURCH1")
        Dim main = App.Main()
        Dim seen As New Dictionary(Of String, Object)
        App.Click(main.PI_PURCHASEINVOICE)
        Dim list = main.MdiChildren.OfType(Of SelnoNix.Main_Purchase)().Single()
        Assert.Equal("PURCHASE_6", list.Salestype_Text)

        ' New purchase: the bill header dialog, then the entry screen with one line, saved and printed.
        Dialogs.OnDialog(Of SelnoNix.Purchaseform)(
            Sub(h)
                Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "RAJ"))
                Key(h.Supplier, Keys.F5)
                h.TBillNo.Text = "RB/77"
                h.TDate.Value = New Date(2026, 1, 5)
                h.TAmount.Text = "92000"
                h.TPCS.Text = "2"
                h.TWEIGHT.Text = "10"
                h.OK_Button.PerformClick()
                If h.Visible Then h.Close()
            End Sub)
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseinfo)(
            Sub(info)
                AddLine(info)
                seen("rows") = info.PGrid.Rows.Count
                seen("vno") = Find(Of Control)(info, "TInvoice").Text
                ' Printed with the template's default purchase layout, to the PDF queue.
                ClickOn(info.BTNPrint)
                If info.Visible Then info.Close()
            End Sub)
        Dim t0 = Date.Now
        ClickOn(Find(Of Control)(list, "BTNNEw"))

        Assert.Equal(1, seen("rows"))
        Assert.Equal("PI-1", seen("vno"))
        Assert.Matches("GOLD RING", Printer.Printed(t0, "Bill No: PI-1").Single())
        Dim id = CInt(SqlStandIn.Scalar(db, "Select ID From Purchase_Header Where VNo='PI-1'"))
        Assert.Equal("RAJ BULLION", SqlStandIn.Scalar(db, "Select Name From Master_Account Where ID=(Select Account From Purchase_Header Where ID=" & id & ")"))
        Assert.Equal("RB/77", SqlStandIn.Scalar(db, "Select RefVNo From Purchase_Header Where ID=" & id))
        Assert.Equal("PURCHASE", SqlStandIn.Scalar(db, "Select Type From Purchase_Header Where ID=" & id))
        ' 9.5 g net x 91.6% = 8.702 g pure; 8.702 x 5000 + 300 = 43810 taxable; GST 3% = 1314.30.
        Assert.Equal(8.702D, CDec(SqlStandIn.Scalar(db, "Select PureWeight From Purchase_Body Where IDV=" & id)))
        Assert.Equal(43810D, CDec(SqlStandIn.Scalar(db, "Select Taxable From Purchase_Body Where IDV=" & id)))
        Assert.Equal(1314.3D, CDec(SqlStandIn.Scalar(db, "Select Tax From Purchase_Header Where ID=" & id)))
        Assert.Equal(45124.3D, CDec(SqlStandIn.Scalar(db, "Select NetValue From Purchase_Header Where ID=" & id)))
        Assert.Equal(45124D, CDec(SqlStandIn.Scalar(db, "Select InvoiceValue From Purchase_Header Where ID=" & id)))

        ' The day's list shows it; EDIT opens it again with its line, and saved again it keeps the supplier's bill date.
        Assert.Equal(1, list.GV.Rows.Count)
        Assert.Equal("PI-1", list.GV.Rows(0).Cells("VNo").Value)
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseinfo)(
            Sub(info)
                seen("again") = info.PGrid.Rows.Count & "|" & Find(Of Control)(info, "TInvoice").Text & "|" & info.TAccount.Text
                ' The reopened line opens for edit in the line dialog.
                Dialogs.OnDialog(Of SelnoNix.frmPurchaseproduct)(
                    Sub(p)
                        seen("line") = p.Itemname.Text & "|" & p.Purity.Text & "|" & p.Grossweight.Text
                        p.Close()
                    End Sub)
                Raise(info.PGrid, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(info.PGrid.Columns("EditButton").Index, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
                ClickOn(info.BTNSave)
                If info.Visible Then info.Close()
            End Sub)
        list.GV.CurrentCell = list.GV.Rows(0).Cells("Editbutton")
        Raise(list.GV, "OnCellClick", New DataGridViewCellEventArgs(list.GV.Columns("Editbutton").Index, 0))
        Assert.Equal("1|PI-1|RAJ BULLION", seen("again"))
        Assert.Equal(New Date(2026, 1, 5), CDate(SqlStandIn.Scalar(db, "Select RefDate From Purchase_Header Where ID=" & id)))
        Assert.Equal(45124D, CDec(SqlStandIn.Scalar(db, "Select InvoiceValue From Purchase_Header Where ID=" & id)))
        Assert.Equal("GOLD RING|22K|10", seen("line"))
        CloseChildren(main)
    End Sub

    <Fact>
    Public Sub Purchase_order_is_saved_and_converted_to_a_purchase()
        Dim db = Company("PURCH2")
        Dim main = App.Main()
        Dim seen As New Dictionary(Of String, Object)
        App.Click(main.PI_PURCHASE_ESTIMATE)
        Dim orders = main.MdiChildren.OfType(Of SelnoNix.Main_Purchaseorder)().Single()
        Assert.Equal("PURCHASEORDER_9", orders.Salestype_Text)

        ' New order: the supplier from the account search, one line, saved.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "RAJ"))
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseinfo)(
            Sub(info)
                AddLine(info)
                seen("vno") = Find(Of Control)(info, "TInvoice").Text
                ClickOn(info.BTNSave)
                If info.Visible Then info.Close()
            End Sub)
        ClickOn(Find(Of Control)(orders, "BTNPurchaseorder"))
        Assert.Equal("PO-1", seen("vno"))
        Assert.Equal(1, orders.GV.Rows.Count)
        Dim oid = CInt(SqlStandIn.Scalar(db, "Select ID From PurchaseOrder_Header Where VNo='PO-1'"))
        Assert.Equal("PURCHASEORDER", SqlStandIn.Scalar(db, "Select Type From PurchaseOrder_Header Where ID=" & oid))
        Assert.Equal(9.5D, CDec(SqlStandIn.Scalar(db, "Select NetWeight From PurchaseOrder_Body Where IDV=" & oid)))

        ' Order to purchase from the purchase list: the order's line comes over to a new purchase bill.
        App.Click(main.PI_PURCHASEINVOICE)
        Dim list = main.MdiChildren.OfType(Of SelnoNix.Main_Purchase)().Single()
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "PO-1"))
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseinfo)(
            Sub(info)
                seen("conv") = info.PGrid.Rows.Count & "|" & Find(Of Control)(info, "TInvoice").Text & "|" & info.TAccount.Text
                ClickOn(info.BTNSave)
                If info.Visible Then info.Close()
            End Sub)
        ClickOn(Find(Of Control)(list, "Purchaseorder2Purchase"))
        Assert.Equal("1|PI-1|RAJ BULLION", seen("conv"))
        Dim pid = CInt(SqlStandIn.Scalar(db, "Select ID From Purchase_Header Where VNo='PI-1'"))
        Assert.Equal("PURCHASE", SqlStandIn.Scalar(db, "Select Type From Purchase_Header Where ID=" & pid))
        Assert.Equal("PO-1", SqlStandIn.Scalar(db, "Select OrderNo From Purchase_Body Where IDV=" & pid))
        Assert.Equal(43810D, CDec(SqlStandIn.Scalar(db, "Select Taxable From Purchase_Body Where IDV=" & pid)))
        ' The order itself stays, and is offered no more for conversion.
        Assert.Equal(1, CInt(SqlStandIn.Scalar(db, "Select Count(*) From PurchaseOrder_Body Where IDV=" & oid)))
        Assert.Equal(1, list.GV.Rows.Count)
        CloseChildren(main)
    End Sub

    ' ---- The whole flow: purchase, lot, tags, sale with old gold and cash, reprint, return ----

    ''' <summary>A form's control by its field name (the designers keep some Private).</summary>
    Private Shared Function Ctl(f As Object, name As String) As Control
        Const all = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase
        Dim p = f.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return CType(p.GetValue(f), Control)
        Return CType(f.GetType().GetField(name, all).GetValue(f), Control)
    End Function

    ''' <summary>Answers the next account / bill search dialog with the given text.</summary>
    Private Shared Sub SearchFor(text As String)
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                           d.SEARCHTXT.Text = text
                                                           d.DialogResult = DialogResult.OK
                                                       End Sub)
    End Sub

    <Fact>
    Public Sub Purchased_stock_is_lotted_tagged_sold_reprinted_and_returned()
        Dim db = Company("PURCH_FLOW7")
        Dim main = App.Main()
        Dim q = Function(sql As String) SqlStandIn.Scalar(db, sql)
        ' Masters the flow needs: the product sold by weight at the day's rate, a credit customer, old gold.
        q("INSERT INTO Master_Product (Name, Parent, Type, Pricetype, Unit, Company, ISGroup) VALUES (N'OLD GOLD', N'OLD', N'Gold', 0, 0, 1, 0)")
        q("INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'KUMAR', N'SUNDRY DEBTORS', N'ASSETS', N'SUNDRY DEBTORS', N'CUSTOMER', 0, 3, N'', 1, 0, 0, 0)")
        q("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Dim stock = Function(tag As String) CDec(q("Select IsNull(Sum(RQty)-Sum(IQty),0) From Torlarel_Stock Where TagNo='" & tag & "'"))
        Dim balance = Function() CDec(q("Select IsNull(Sum(Debit)-Sum(Credit),0) From S_B_Accountledger Where AccountID=(Select ID From Master_Account Where Name='KUMAR')"))
        Dim seen As New Dictionary(Of String, Object)
        Try
            ' 1. The purchase bill: 2 pcs, 10 g of GOLD RING from RAJ BULLION.
            App.Click(main.PI_PURCHASEINVOICE)
            Dim list = main.MdiChildren.OfType(Of SelnoNix.Main_Purchase)().Single()
            Dialogs.OnDialog(Of SelnoNix.Purchaseform)(
                Sub(h)
                    Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "RAJ"))
                    Key(h.Supplier, Keys.F5)
                    h.TBillNo.Text = "RB/90"
                    h.OK_Button.PerformClick()
                    If h.Visible Then h.Close()
                End Sub)
            Dialogs.OnDialog(Of SelnoNix.frmPurchaseinfo)(
                Sub(info)
                    AddLine(info)
                    seen("pvno") = Find(Of Control)(info, "TInvoice").Text
                    ClickOn(info.BTNSave)
                    If info.Visible Then info.Close()
                End Sub)
            ClickOn(Find(Of Control)(list, "BTNNEw"))
            Dim pvno = CStr(seen("pvno"))
            Assert.Equal(2D, CDec(q("Select Quantity From Purchase_Body Where VNo='" & pvno & "'")))
            CloseChildren(main)

            ' 2. The purchased pieces as a lot (its bill number is the purchase's), tagged one by one from it.
            App.Click(main.PR_LOT_ENTRY)
            Dim lot = main.MdiChildren.OfType(Of SelnoNix.frmLOTENTRY)().Single()
            lot.EntryType.Text = "PURCHASE"
            lot.Itemtype.Text = "GOLD"
            lot.PPurity.Text = "22K"
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "RAJ"))
            lot.Designer.Controls.OfType(Of Button)().Single().PerformClick()
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, pvno))
            lot.BillNo.Controls.OfType(Of Button)().Single().PerformClick()
            App.Pump()
            lot.Pcs.Text = "2"
            lot.TagNo.Text = "2"
            For Each t In {"FR701", "FR702"}
                Dim tagNo = t
                Dialogs.OnDialog(Of SelnoNix.frmTagEntry_II)(
                    Sub(f)
                        seen("left" & tagNo) = Val(f.GrsWeight.Tag)
                        f.TagNo.Text = tagNo
                        f.Pieces.Text = "1"
                        f.GrsWeight.Text = "5"
                        f.Tax.Text = "GST 3%"
                        Dialogs.OnDialog(Of SelnoNix.Message_Box)(Sub(m) m.OK.PerformClick())
                        ClickOn(f.BTNSave)
                        If f.Visible Then f.Close()
                    End Sub)
            Next
            ClickOn(lot.BTNSave)
            CloseChildren(main)
            ' The lotted purchase line is no longer offered to a new lot.
            App.Click(main.PR_LOT_ENTRY)
            main.MdiChildren.OfType(Of SelnoNix.frmLOTENTRY)().Single().Designer.Text = "RAJ BULLION"
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s)
                                                               seen("offered") = s.DGV.Rows.Count
                                                               s.Close()
                                                           End Sub)
            main.MdiChildren.OfType(Of SelnoNix.frmLOTENTRY)().Single().BillNo.Controls.OfType(Of Button)().Single().PerformClick()
            CloseChildren(main)
            Assert.Equal(0, seen("offered"))
            ' Each tag takes what is left of the lot's weight as its limit, and the lot's bill and supplier.
            Assert.Equal(10.0, seen("leftFR701"))
            Assert.Equal(5.0, seen("leftFR702"))
            Dim lotId = CLng(q("Select ID From Master_LotEntry Where BillNo='" & pvno & "'"))
            Assert.Equal(2, CInt(q("Select Count(*) From Master_BatchList Where LotNo='" & lotId & "' And VNo='" & pvno & "' And Supplier=(Select ID From Master_Account Where Name='RAJ BULLION') And Product=(Select ID From Master_Product Where Name='GOLD RING') And BWeight=5")))
            Assert.Equal(1D, stock("FR701"))

            ' 3. FR701 sold to KUMAR: 5 g at 6000 = 30000 + GST 3% = 30900; 2 g old gold at 90% x 5000 = 9000 off; 10000 cash.
            App.Click(main.SI_SALES_INVOICE)
            Dim sale = main.MdiChildren.OfType(Of SelnoNix.MASTER_SALES_JWELLS)().Last()
            Dim svno = Ctl(sale, "TInvoice").Text
            SearchFor("KUMAR")
            ClickOn(Ctl(sale, "TAccount"))
            Scan(sale, "FR701")
            Assert.Equal("30900", Ctl(sale, "LInvoicevalue").Text)
            ' The line shows the columns of the template's sales layout.
            Dim shown = sale.PGrid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & CStr(sale.PGrid.Rows(0).Cells(c.Index).Value & "")).ToList()
            Assert.Equal(13, shown.Count)
            Assert.Subset(shown.ToHashSet(), {"PRODUCT=GOLD RING", "TAG=FR701", "QTY=1", "WEIGHT=5", "RATE=6000", "AMOUNT=30900"}.ToHashSet())
            Dim o = CType(Ctl(sale, "O_DGV"), DataGridView)
            Dim ro = o.Rows.Add()
            o.Rows(ro).Cells("OProduct").Value = "OLD GOLD"
            o.Rows(ro).Cells("OProduct").Tag = q("Select ID From Master_Product Where Name='OLD GOLD'")
            o.Rows(ro).Cells("OType").Value = "Gold"
            o.Rows(ro).Cells("OWeight").Value = "2"
            o.Rows(ro).Cells("OPurity").Value = "90"
            o.Rows(ro).Cells("ORate").Value = "5000"
            Raise(o, "OnCellEndEdit", New DataGridViewCellEventArgs(o.Columns("OWeight").Index, ro))
            Assert.Equal("21900", Ctl(sale, "LInvoicevalue").Text)
            Dim cash = Ctl(sale, "TCashreceipt")
            Raise(cash, "OnGotFocus", EventArgs.Empty)
            cash.Text = "10000"
            Assert.Equal("11900", Ctl(sale, "LBalance").Text)
            Dialogs.Answer("failed", "OK")
            ClickOn(Ctl(sale, "BTNSave"))
            Assert.Equal(21900D, CDec(q("Select InvoiceValue From Sales_Header Where VNo='" & svno & "'")))
            Assert.Equal(9000D, CDec(q("Select NetAmount From Purchase_Header Where RefVNo='" & svno & "' And Type='OLDPURCHASE(SALES)'")))
            Assert.Equal(0D, stock("FR701"))
            Assert.Equal(1D, stock("FR702"))
            Assert.Equal(11900D, balance())

            ' 4. The bill found again with Search and reprinted with the template's sales layout, to the PDF queue.
            SearchFor(svno)
            ClickOn(Ctl(sale, "BTNSearch"))
            Dim t0 = Date.Now
            ClickOn(Ctl(sale, "BTNReprint"))
            Assert.Matches("GOLD RING +5\.0+ ", Printer.Printed(t0, "Bill No: " & svno).Single())
            sale.PGrid.Rows.Clear()
            CloseChildren(main)

            ' 5. FR701 returned against the bill, put to KUMAR's account (tender F9, Credit).
            App.Click(main.SI_SALESRETURN_INVOICE)
            Dim ret = main.MdiChildren.OfType(Of SelnoNix.Master_Salesreturn_Jwellary)().Last()
            SearchFor(svno)
            ClickOn(Ctl(ret, "GATYPE"))
            Scan(ret, "FR701")
            Assert.Equal(30900D, CDec(Ctl(ret, "LInvoicevalue").Text))
            Dialogs.OnDialog(Of SelnoNix.frmTENDER)(Sub(d)
                                                         d.TMode.Text = "Credit"
                                                         d.TCredit.Text = "30900"
                                                         ClickOn(Ctl(d, "Ok_btn"))
                                                     End Sub)
            ClickOn(Ctl(ret, "BTN_Tender_F9"))
            Dialogs.Answer("failed", "OK")
            ClickOn(Ctl(ret, "BTNSave"))
            Assert.Equal(1, CInt(q("Select Count(*) From SALESRETURN_Body Where BatchNo=(Select ID From Master_BatchList Where BatchNo='FR701')")))
            ' The tag is back in stock; the return's 30900 is set against the 11900 owed: 19000 owed to KUMAR.
            Assert.Equal(1D, stock("FR701"))
            Assert.Equal(-19000D, balance())
        Finally
            For Each r In main.MdiChildren.OfType(Of SelnoNix.Master_Salesreturn_Jwellary)()
                CType(Ctl(r, "PGrid"), DataGridView).Rows.Clear()
            Next
            For Each s In main.MdiChildren.OfType(Of SelnoNix.MASTER_SALES_JWELLS)()
                s.PGrid.Rows.Clear()
            Next
            CloseChildren(main)
        End Try
    End Sub


    ''' <summary>Tags cut from a lot may not weigh more than what is left of the lot: a heavier tag is refused and not stored.</summary>
    <Theory>
    <InlineData(1, "6", "4", 2)>
    <InlineData(2, "6", "4.5", 1)>
    <InlineData(3, "10.5", "1", 0)>
    Public Sub Tag_heavier_than_the_lot_balance_is_refused(run As Integer, first As String, second As String, stored As Integer)
        Dim db = Company("PURCH_LOT7_" & run)
        Dim main = App.Main()
        Dim refused As New List(Of String)
        Try
            App.Click(main.PR_LOT_ENTRY)
            Dim lot = main.MdiChildren.OfType(Of SelnoNix.frmLOTENTRY)().Single()
            lot.Itemtype.Text = "GOLD"
            lot.Itemname.Text = "GOLD RING"
            lot.PPurity.Text = "22K"
            lot.Pcs.Text = "2"
            lot.GrsWeight.Text = "10"
            lot.TagNo.Text = "2"
            ' One tag dialog per tag; the second is answered only when the first was stored.
            Dim tagOne As Action(Of SelnoNix.frmTagEntry_II, String, String) = Nothing
            tagOne = Sub(f, tagNo, weight)
                         f.TagNo.Text = tagNo
                         f.Pieces.Text = "1"
                         f.GrsWeight.Text = weight
                         Dialogs.OnDialog(Of SelnoNix.Message_Box)(Sub(m)
                                                                        refused.Add(Ctl(m, "Label1").Text)
                                                                        m.OK.PerformClick()
                                                                    End Sub)
                         ClickOn(f.BTNSave)
                         If f.DialogResult = DialogResult.OK AndAlso tagNo.EndsWith("A") Then
                             Dialogs.OnDialog(Of SelnoNix.frmTagEntry_II)(Sub(g) tagOne(g, "LT" & run & "B", second))
                         End If
                         If f.Visible Then f.Close()
                     End Sub
            Dialogs.OnDialog(Of SelnoNix.frmTagEntry_II)(Sub(f) tagOne(f, "LT" & run & "A", first))
            ClickOn(lot.BTNSave)
            App.Pump()
            Dim lotId = CLng(SqlStandIn.Scalar(db, "Select Max(ID) From Master_LotEntry"))
            Assert.Equal(stored, CInt(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList Where LotNo='" & lotId & "'")))
            Assert.Equal(If(stored = 2, 0, 1), refused.Where(Function(t) t.Contains("exceeded")).Count())
        Finally
            CloseChildren(main)
        End Try
    End Sub


    ''' <summary>
    ''' A cashier (not ADMIN) opens the sales invoice. The sales form reads the option SET_DISABLE_SEARCH_ONLY_CASHIER,
    ''' which no settings file of a new company holds: the missing key is taken as off, search stays on and no error shows.
    ''' </summary>
    <Fact>
    Public Sub Cashier_opens_the_sales_invoice_with_search_when_the_option_is_unset()
        Dim db = Company("PURCH_CASHIER7")
        SqlStandIn.Scalar(db, "INSERT INTO Master_UserRights (Name, Description, Status) VALUES (N'CASHIER', N'Cashier', 1)")
        SqlStandIn.Scalar(db, "INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) SELECT (Select ID From Master_UserRights Where Name='CASHIER'), REPORTID, REPORT_ID, Company FROM User_Rights WHERE USERTYPE=1")
        SqlStandIn.Scalar(db, "INSERT INTO Master_User (Name, Password, UserType, Userprefix, Account, MenuOption) VALUES (N'RANI', N'rani', N'CASHIER', N'', 0, N'')")
        Dim main = Session.Login(db, "RANI", "rani")
        Try
            Assert.Equal("CASHIER", main.Usertype.Caption)
            Assert.Null(main.GENERAL_OPTIONS_1("SET_DISABLE_SEARCH_ONLY_CASHIER"))
            Dialogs.Messages.Clear()
            App.Click(main.SI_SALES_INVOICE)
            Dim sale = main.MdiChildren.OfType(Of SelnoNix.MASTER_SALES_JWELLS)().Single()
            Assert.True(Ctl(sale, "BTNSearch").Enabled)
            Assert.Empty(Dialogs.Messages)
        Finally
            CloseChildren(main)
            Session.Login(db, "ADMIN", "admin")
        End Try
    End Sub

End Class
