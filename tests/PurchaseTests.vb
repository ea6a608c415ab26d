Imports System.Reflection

''' <summary>Purchase invoices and purchase estimates / orders (issue 7, purchase part), run from the ribbon.</summary>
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
        SqlStandIn.Scalar(db, "INSERT INTO Master_Product (Name, Barcode, Shortname, Category, Type, Tax) VALUES (N'GOLD RING', N'GR1', N'GR', N'GOLD', N'Gold', (Select ID From Master_Account Where Name='GST 3%'))")
        Return db
    End Function

    Private Shared Sub CloseChildren(main As SelnoNix.MAINFORM)
        For Each f In main.MdiChildren
            f.Close()
        Next
        App.Pump()
    End Sub

    ''' <summary>The line dialog: GOLD RING by its code, 2 pcs, 10 g less 0.5 g, touch 91.6, rate 5000, MC 300.</summary>
    Private Shared Sub AddLine(info As SelnoNix.frmPurchaseinfo)
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseproduct)(
            Sub(p)
                p.Itemcode.Text = "GR1"
                Key(p.Itemcode, Keys.Enter)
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
                ' Printed with the template's default purchase layout: no printer here, so to the preview.
                Dialogs.OnDialog(Of SelnoNix.PRINT_PREVIEWDIALOG)(
                    Sub(p)
                        seen("preview") = p.BTN_VNO.Text & "|" & p.LPRODUCT.Text
                        ClickOn(p.BTN_Close)
                        If p.Visible Then p.Close()
                    End Sub)
                ClickOn(info.BTNPrint)
                If info.Visible Then info.Close()
            End Sub)
        ClickOn(Find(Of Control)(list, "BTNNEw"))

        Assert.Equal(1, seen("rows"))
        Assert.Equal("PI-1", seen("vno"))
        Assert.Equal("VNo:PI-1|PURCHASE INVOICE", seen("preview"))
        Dim id = CInt(SqlStandIn.Scalar(db, "Select ID From Purchase_Header Where VNo='PI-1'"))
        Assert.Equal("RAJ BULLION", SqlStandIn.Scalar(db, "Select Name From Master_Account Where ID=(Select Account From Purchase_Header Where ID=" & id & ")"))
        Assert.Equal("RB/77", SqlStandIn.Scalar(db, "Select RefVNo From Purchase_Header Where ID=" & id))
        Assert.Equal("PURCHASE", SqlStandIn.Scalar(db, "Select Type From Purchase_Header Where ID=" & id))
        ' 9.5 g net x 91.6% = 8.702 g pure; 8.702 x 5000 + 300 = 43810 taxable; GST 3% = 1314.30.
        Assert.Equal(8.702D, CDec(SqlStandIn.Scalar(db, "Select PureWeight From Purchase_Body Where IDV=" & id)))
        Assert.Equal(43810D, CDec(SqlStandIn.Scalar(db, "Select Taxable From Purchase_Body Where IDV=" & id)))
        Assert.Equal(45124.3D, CDec(SqlStandIn.Scalar(db, "Select NetValue From Purchase_Header Where ID=" & id)))
        Assert.Equal(45124D, CDec(SqlStandIn.Scalar(db, "Select InvoiceValue From Purchase_Header Where ID=" & id)))

        ' The day's list shows it; EDIT opens it again with its line.
        Assert.Equal(1, list.GV.Rows.Count)
        Assert.Equal("PI-1", list.GV.Rows(0).Cells("VNo").Value)
        Dialogs.OnDialog(Of SelnoNix.frmPurchaseinfo)(
            Sub(info)
                seen("again") = info.PGrid.Rows.Count & "|" & Find(Of Control)(info, "TInvoice").Text & "|" & info.TAccount.Text
                info.Close()
            End Sub)
        list.GV.CurrentCell = list.GV.Rows(0).Cells("Editbutton")
        Raise(list.GV, "OnCellClick", New DataGridViewCellEventArgs(list.GV.Columns("Editbutton").Index, 0))
        Assert.Equal("1|PI-1|RAJ BULLION", seen("again"))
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

End Class
