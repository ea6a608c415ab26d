Imports System.Reflection

''' <summary>Sales jobs (J-74..J-84): sales invoice with old gold and cash receipt, estimate, approval, return, bills inspect, orders, daily reports.</summary>
Public Class SalesTests

    Private Shared db As String
    Private Shared main As SelnoNix.MAINFORM

    Private Shared Function Company() As SelnoNix.MAINFORM
        If db Is Nothing Then
            db = NewCompany("SALES_J7B")
            ' A tagged gold ring, as a purchase leaves it: product and batch (tag) rows.
            Exec("INSERT INTO Master_Product (Name, Parent, Type, Pricetype, Unit, Company, ISGroup) VALUES (N'RING', N'GOLD', N'Gold', N'Weight Wise Rate', 0, 1, 0)")
            Exec("INSERT INTO Master_Product (Name, Parent, Type, Pricetype, Unit, Company, ISGroup) VALUES (N'OLD GOLD', N'OLD', N'Gold', 0, 0, 1, 0)")
            Exec("INSERT INTO Master_BatchList (BatchNo, Product, Quantity, SalesRate, Mrp, PurchaseRate, BWeight, Wastages, MakingCharge, PTax, CompanyName, BatchDate, OpeningStock, OpeningWeight, Discount) VALUES (N'TAG1', (Select ID From Master_Product Where Name='RING'), 1, 50000, 50000, 45000, 8.5, 0, 0, (Select ID From Master_Account Where Name='GST 3%'), 1, '2026-04-01', 1, 8.5, 0)")
            Exec("INSERT INTO Master_BatchList (BatchNo, Product, Quantity, SalesRate, Mrp, PurchaseRate, BWeight, Wastages, MakingCharge, PTax, CompanyName, BatchDate, OpeningStock, OpeningWeight, Discount) VALUES (N'TAG2', (Select ID From Master_Product Where Name='RING'), 1, 30000, 30000, 27000, 5, 0, 0, (Select ID From Master_Account Where Name='GST 3%'), 1, '2026-04-01', 1, 5, 0)")
        End If
        main = Session.Login(db, "ADMIN", "admin")
        Return main
    End Function

    ''' <summary>SqlStandIn.NewCompany; when a stand-in left over by an earlier run already holds the port, the company is restored on it the same way.</summary>
    Private Shared Function NewCompany(name As String) As String
        Try
            Return SqlStandIn.NewCompany(name)
        Catch ex As Exception When ex.Message.StartsWith("SQL Server stand-in did not start")
            Dim template = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(SelnoNix.MAINFORM).Assembly.Location), "agsdefaultbunk")
            SqlStandIn.Scalar("master", "RESTORE DATABASE [" & name & "] FROM DISK = N'" & template & "'")
            Return name
        End Try
    End Function

    Private Shared Sub Exec(sql As String)
        SqlStandIn.Scalar(db, sql)
    End Sub

    Private Shared Function Q(sql As String) As Object
        Return SqlStandIn.Scalar(db, sql)
    End Function

    ''' <summary>Raises a key on a control as the keyboard does (its KeyDown handlers run).</summary>
    Private Shared Sub Key(c As Control, k As Keys)
        Dim m = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(c, {New KeyEventArgs(k)})
        App.Pump()
    End Sub

    ''' <summary>A form's control by its field name (the designer keeps some Private).</summary>
    Private Shared Function C(f As Object, name As String) As Control
        Const all = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase
        Dim p = f.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return CType(p.GetValue(f), Control)
        Return CType(f.GetType().GetField(name, all).GetValue(f), Control)
    End Function

    Private Shared Function Child(Of T As Form)() As T
        Return main.MdiChildren.OfType(Of T)().LastOrDefault()
    End Function

    Private Shared Sub CloseAll()
        For Each f In main.MdiChildren.ToList()
            Try
                Dim s = TryCast(f, SelnoNix.MASTER_SALES_JWELLS)
                If s IsNot Nothing Then s.PGrid.Rows.Clear()
                f.Close()
            Catch
            End Try
        Next
        App.Pump()
    End Sub

    Private Shared Sub Raise(c As Object, method As String, args As EventArgs)
        Dim t = c.GetType()
        Dim m As MethodInfo = Nothing
        While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        End While
        m.Invoke(c, {args})
        App.Pump()
    End Sub

    ''' <summary>Scans a tag into the bill as the barcode reader does (text, then Enter), confirming the item dialog.</summary>
    Private Shared Sub Scan(frm As SelnoNix.MASTER_SALES_JWELLS, tag As String)
        Dialogs.OnDialog(Of SelnoNix.frmJwelldata)(Sub(d) d.BTNOk.PerformClick())
        frm.TBatchNo.Text = tag
        Key(frm.TBatchNo, Keys.Enter)
        For i = 1 To 20
            App.Pump()
        Next
    End Sub

    <Fact>
    Public Sub Sales_invoice_bills_a_tag_with_old_gold_and_cash_receipt()
        Company()
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            App.Click(main.SI_SALES_INVOICE)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Assert.NotNull(frm)
            Assert.Equal("SI-1", C(frm, "TInvoice").Text)
            Scan(frm, "TAG1")
            Assert.Equal(1, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' 8.5 g at the day's gold rate 6000 = 51000, GST 3% = 1530.
            Assert.Equal("52530", C(frm, "LInvoicevalue").Text)
            ' Old gold taken in: 2 g at 90% purity at 5000 = 9000 off the bill.
            Dim o = CType(C(frm, "O_DGV"), DataGridView)
            Dim ro = o.Rows.Add()
            o.Rows(ro).Cells("OProduct").Value = "OLD GOLD"
            o.Rows(ro).Cells("OProduct").Tag = Q("Select ID From Master_Product Where Name='OLD GOLD'")
            o.Rows(ro).Cells("OType").Value = "Gold"
            o.Rows(ro).Cells("OWeight").Value = "2"
            o.Rows(ro).Cells("OPurity").Value = "90"
            o.Rows(ro).Cells("ORate").Value = "5000"
            Raise(o, "OnCellEndEdit", New DataGridViewCellEventArgs(o.Columns("OWeight").Index, ro))
            Assert.Equal("9000", C(frm, "LOldGold").Text)
            Assert.Equal("43530", C(frm, "LInvoicevalue").Text)
            ' Cash receipt 44000, 470 back.
            C(frm, "TCashreceipt").Text = "44000"
            Assert.Equal("470", C(frm, "LRefund").Text)
            ' Saved as the user does (the Save button); the form clears for the next bill.
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            Assert.Equal(0, frm.PGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal(52530D, CDec(Q("Select NetAmount From Sales_Header Where VNo='SI-1'")))
            Assert.Equal(43530D, CDec(Q("Select InvoiceValue From Sales_Header Where VNo='SI-1'")))
            Assert.Equal(44000D, CDec(Q("Select CashReceipt From Sales_Header Where VNo='SI-1'")))
            Assert.Equal(1, CInt(Q("Select Count(*) From Sales_Body Where VNo='SI-1' And BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG1')")))
            ' The save writes no stock into Master_BatchList: the tag's Quantity stays as the purchase left it.
            Assert.Equal(1D, CDec(Q("Select Quantity From Master_BatchList Where BatchNo='TAG1'")))
            Assert.Equal(9000D, CDec(Q("Select NetAmount From Purchase_Header Where RefVNo='SI-1' And Type='OLDPURCHASE(SALES)'")))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Sales_estimate_bills_a_tag_in_the_estimate_series()
        Company()
        Exec("UPDATE General_Settings SET Value1='6000' WHERE Description='Gold'")
        Try
            App.Click(main.SI_SALES_ESTIMATE)
            Dim frm = Child(Of SelnoNix.MASTER_SALES_JWELLS)()
            Assert.NotNull(frm)
            ' The estimate voucher (SALES_3) numbers its bills 'ES'.
            Assert.Equal("ES-1", C(frm, "TInvoice").Text)
            Scan(frm, "TAG2")
            ' 5 g at 6000 = 30000, GST 3% = 900.
            Assert.Equal("30900", C(frm, "LInvoicevalue").Text)
            C(frm, "TCashreceipt").Text = "30900"
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            Assert.Equal(30900D, CDec(Q("Select InvoiceValue From Sales_Header Where VNo='ES-1'")))
            Assert.Equal(CLng(Q("Select ID From Master_Account Where AccountType=103")), CLng(Q("Select Contra From Sales_Header Where VNo='ES-1'")))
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
            If CInt(Q("Select Count(*) From Master_Unit Where Name='PCS'")) = 0 Then Exec("INSERT INTO Master_Unit (Name, Description, Qty) VALUES (N'PCS', N'PCS', 1)")
            Exec("UPDATE Master_Product SET Unit=(Select Min(ID) From Master_Unit Where Name='PCS') WHERE Name='RING'")
            Exec("INSERT INTO Sales_Header (VNo, Account, Contra, Date, InvoiceValue, Company) VALUES (N'OLD-1', (Select Min(ID) From Master_Account Where AccountType=1 And IsGroup=0), (Select ID From Master_Account Where AccountType=101), '2026-04-02', 52530, 1)")
            Exec("INSERT INTO Sales_Body (VNo, Product, BatchNo, SalesRate, Quantity, Weight, LessStoneWeight, NetWeight, WastagesRate, MakingCharge, Tax, NetAmount, Company) VALUES (N'OLD-1', (Select ID From Master_Product Where Name='RING'), (Select ID From Master_BatchList Where BatchNo='TAG1'), 6000, 1, 8.5, 0, 8.5, 0, 0, (Select ID From Master_Account Where Name='GST 3%'), 52530, 1)")
            Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(d)
                                                               d.SEARCHTXT.Text = "OLD-1"
                                                               d.DialogResult = DialogResult.OK
                                                           End Sub)
            Raise(C(frm, "GATYPE"), "OnClick", EventArgs.Empty)
            Dialogs.OnDialog(Of SelnoNix.frmJwelldata)(Sub(d) d.BTNOk.PerformClick())
            Dim t = C(frm, "TBatchNo")
            t.Text = "TAG1"
            Key(t, Keys.Enter)
            For i = 1 To 20
                App.Pump()
            Next
            Dim g = CType(C(frm, "PGrid"), DataGridView)
            Assert.Equal(1, g.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' 8.5 g at 6000 = 51000, GST 3% = 1530, refunded in cash.
            Assert.Equal(52530D, CDec(C(frm, "LInvoicevalue").Text))
            Dialogs.Answer("failed", "OK")
            Raise(C(frm, "BTNSave"), "OnClick", EventArgs.Empty)
            Assert.Equal(1, CInt(Q("Select Count(*) From SALESRETURN_Header")))
            Assert.Equal(52530D, CDec(Q("Select InvoiceValue From SALESRETURN_Header")))
            Assert.Equal(52530D, CDec(Q("Select CashReceipt From SALESRETURN_Header")))
            Assert.Equal(1, CInt(Q("Select Count(*) From SALESRETURN_Body B Join SALESRETURN_Header H On H.VNo=B.VNo Where B.BatchNo=(Select ID From Master_BatchList Where BatchNo='TAG1')")))
            Assert.Equal(8.5D, CDec(Q("Select Weight From SALESRETURN_Body")))
        Finally
            For Each r In main.MdiChildren.OfType(Of SelnoNix.Master_Salesreturn_Jwellary)()
                CType(C(r, "PGrid"), DataGridView).Rows.Clear()
            Next
            CloseAll()
            Exec("DELETE FROM Sales_Body WHERE VNo='OLD-1'")
            Exec("DELETE FROM Sales_Header WHERE VNo='OLD-1'")
            Exec("UPDATE Master_Product SET Unit=0 WHERE Name='RING'")
        End Try
    End Sub

End Class
