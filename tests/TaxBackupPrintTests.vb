Imports System.IO
Imports System.Reflection

''' <summary>SMS settings, backup, bill layouts and voucher print settings, GST returns.</summary>
Public Class TaxBackupPrintTests

    ''' <summary>Raises a control's Click as a mouse click does (labels used as buttons have no PerformClick).</summary>
    Private Shared Sub ClickOn(c As Control)
        Dim m = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Login(name As String) As SelnoNix.MAINFORM
        Dialogs.Clear()
        Dim db As String
        Try
            db = SqlStandIn.NewCompany(name)
        Catch ex As Exception When ex.Message.StartsWith("SQL Server stand-in did not start")
            ' A stand-in of the run before may still hold the port for a moment.
            Threading.Thread.Sleep(3000)
            db = SqlStandIn.NewCompany(name)
        End Try
        Return Session.Login(db, "ADMIN", "admin")
    End Function

    Private Shared Sub CloseChildren(main As SelnoNix.MAINFORM)
        For Each f In main.MdiChildren.ToList()
            f.Close()
        Next
        App.Pump()
    End Sub

    ''' <summary>Clicks a report of a GST window's REPORTS menu, which must be on its strip where the user clicks it.</summary>
    Private Shared Sub FromReports(strip As MenuStrip, report As ToolStripItem)
        Dim menu = TryCast(strip.GetItemAt(New Drawing.Point(strip.Width \ 2, strip.Height \ 2)), ToolStripMenuItem)
        Assert.True(menu IsNot Nothing AndAlso menu.DropDownItems.Contains(report), "REPORTS is not shown on its strip")
        report.PerformClick()
    End Sub

    ''' <summary>Every row of a grid is tall enough for its text to be drawn.</summary>
    Private Shared Sub TextFits(g As DataGridView)
        Assert.All(g.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.True(r.Height >= r.GetPreferredHeight(r.Index, DataGridViewAutoSizeRowMode.AllCells, True), r.Height.ToString()))
    End Sub

    Private Shared Sub WaitFor(cond As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not cond() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub Sms_template_is_stored_from_the_settings_menu()
        Dim main = Login("SMSSHOP")
        Dim salesType = "SALES_" & CStr(SqlStandIn.Scalar("SMSSHOP", "Select ID From Master_Account Where Root='SALES'"))
        Dialogs.OnDialog(Of SelnoNix.SMSSETTINGS)(
            Sub(f)
              Try
                f.TName.Text = "SALESMSG"
                f.TForm.Text = "SALES"
                f.TSubform.Text = salesType
                f.TAction.Text = "INSERT"
                f.txtmessage.Text = "Thanks for buying at Raj's"
                f.TSender.Text = "Select 'SHOP'"
                f.TReceiver.Text = "Select '9999'"
                f.txtURL.Text = "http://sms/#receiver#/#message#"
                ClickOn(f.BTNSave)
              Finally
                f.Close()
              End Try
            End Sub)
        App.Click(main.Menu_SMS_Settings)
        Assert.Equal("Thanks for buying at Rajআs", CStr(SqlStandIn.Scalar("SMSSHOP", "Select Message From Settings_Smssettings Where Name='SALESMSG'")))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored successfully"))
        Assert.Equal(salesType, CStr(SqlStandIn.Scalar("SMSSHOP", "Select Subform From Settings_Smssettings Where Name='SALESMSG'")))
    End Sub

    ''' <summary>Send_sms queues one message per matching template, unless the template's condition gives 0.</summary>
    <Theory>
    <InlineData("", 1)>
    <InlineData("Select Count(*) From Settings_Smssettings Where Name='#field#'", 0)>
    Public Sub Saved_voucher_queues_its_sms_unless_the_condition_is_zero(condition As String, queued As Integer)
        Dim db = "SMSQSHOP" & queued
        Dim main = Login(db)
        SelnoNix.General_Class.Cmd_Execute("Update General_Settings Set Value1='1' Where Description='SMS'")
        main.LOADSETTINGS()
        SelnoNix.General_Class.Cmd_Execute("Insert Into Settings_Smssettings(Name,Form,Subform,Action,Message,Sender,Receiver,Status,url,Condition) Values('BILL','SALES','SALES_1','INSERT','Bill #field# saved','Select ''SHOP''','Select ''98400''','1','http://gw/?to=#receiver#&from=#sender#&text=#message#',N'" & condition.Replace("'", "''") & "')")
        Assert.Equal(1, SelnoNix.General_Class.Send_sms("SALES_1", "INSERT", "S-7"))
        Assert.Equal(queued, CInt(SqlStandIn.Scalar(db, "Select Count(*) From Settings_Smsdetails")))
        If queued = 1 Then
            Assert.Equal("http://gw/?to=98400&from=SHOP&text=Bill%20S-7%20saved", CStr(SqlStandIn.Scalar(db, "Select Message From Settings_Smsdetails")))
            Assert.Equal(1, CInt(SqlStandIn.Scalar(db, "Select Count(*) From Edited_History Where VNo='S-7'")))
        End If
    End Sub

    <Fact>
    Public Sub Tax_report_opens_the_gst_return_screens_in_its_panel()
        Dim main = Login("TAXSHOP")
        App.Click(main.SI_TAX_REPORT)
        Try
            Dim tax = main.MdiChildren.OfType(Of SelnoNix.TaxGenerate)().Single()
            tax.BTNReturn.PerformClick()
            tax.Product_BTN.PerformClick()
            tax.Area_BTN.PerformClick()
            App.Pump()
            Dim shown = tax.CPanel.Controls.Cast(Of Control)().Select(Function(c) c.GetType().Name).ToList()
            Assert.Equal({"GST_Return", "Purchase_GSTR2", "Taxsales_GSTR3"}, shown)
            Dim gst = tax.CPanel.Controls.OfType(Of SelnoNix.GST_Return)().Single()
            Assert.Equal(Format(Date.Today, "MMMM-yyyy"), gst.Month_BTN.Text)
            ' Return again shows the screen it opened before, not a second one.
            tax.BTNReturn.PerformClick()
            Assert.Single(tax.CPanel.Controls.OfType(Of SelnoNix.GST_Return)())
            Assert.True(gst.Visible)
        Finally
            CloseChildren(main)
        End Try
    End Sub

    ''' <summary>A customer, a 5% tax account and a product in a fresh company; returns (company, customer, tax, product).</summary>
    Private Shared Function SeedMasters(db As String, Optional interState As Boolean = False) As Long()
        Dim company = CLng(SqlStandIn.Scalar(db, "Select Min(ID) From Master_Company"))
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,RegisterNo,TaxType) Values('MURUGAN STORES',3,'Customers','33CCCCC2222C1Z7','" & If(interState, "INTER STATE TAX", "STATE TAX") & "')")
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,TaxRate) Values('GST 5%',4,'Duties & Taxes',5)")
        Dim cust = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='MURUGAN STORES'"))
        Dim tax = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='GST 5%'"))
        SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,HSNCode,Tax) Values('DAL 1KG','0713'," & tax & ")")
        Dim prod = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Product Where Name='DAL 1KG'"))
        Return {company, cust, tax, prod}
    End Function

    ''' <summary>A one-line 5% bill of two units in the given header/body table pair.</summary>
    Private Shared Sub SeedBill(db As String, table As String, vno As String, d As Date, m As Long(), taxable As Integer, Optional extraCols As String = "", Optional extraVals As String = "")
        SqlStandIn.Scalar(db, "Insert Into " & table & "_Header(VNo,Date,Account,Company,Taxable,NetAmount,Invoicevalue" & extraCols & ") Values('" & vno & "','" & Format(d, "yyyy-MM-dd") & "'," & m(1) & "," & m(0) & "," & taxable & "," & taxable & "*1.05," & taxable & "*1.05" & extraVals & ")")
        SqlStandIn.Scalar(db, "Insert Into " & table & "_Body(VNo,SNo,Product,Quantity,SalesRate,Gross,Tax,Taxable,TAXAmount,NetAmount,Company) Values('" & vno & "',1," & m(3) & ",2," & taxable & "/2," & taxable & "," & m(2) & "," & taxable & "," & taxable & "*0.05," & taxable & "*1.05," & m(0) & ")")
    End Sub

    ''' <summary>Picks the month's day in the program's month calendar dialog and confirms it.</summary>
    Private Shared Sub PickMonth(d As Date)
        Dialogs.OnDialog(Of SelnoNix.frmMonthCalender)(
            Sub(f)
                f.MCalender.SetDate(d)
                f.btnOk.PerformClick()
            End Sub)
    End Sub

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Answers the next file dialog (Mono's own form) by typing the full file name and pressing Save/Open.</summary>
    Friend Shared Sub AnswerFileDialog(fileName As String)
        Dim isFileDialog As Func(Of Form, Boolean) =
            Function(f) f.GetType().Namespace = "System.Windows.Forms" AndAlso
                AllControls(f).OfType(Of Button)().Any(Function(b) {"Save", "Open"}.Contains(b.Text.Replace("&", "")))
        Dialogs.OnDialog(Of Form)(
            Sub(f)
                Dim all = AllControls(f).ToList()
                Dim box = all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                box.Text = fileName
                all.OfType(Of Button)().First(Function(b) {"Save", "Open"}.Contains(b.Text.Replace("&", ""))).PerformClick()
            End Sub, isFileDialog)
    End Sub

    ''' <summary>Answers the input box that asks an export for its voucher range ("SI-1 TO SI-2").</summary>
    Private Shared Sub AnswerVoucherRange(range As String)
        Dialogs.OnDialog(Of Form)(
            Sub(box)
                box.Controls.OfType(Of TextBox)().Single().Text = range
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub, Function(box) box.GetType() Is GetType(Form) AndAlso box.Text = "Voucher")
    End Sub

    ''' <summary>Answers the next folder dialog (Mono's own form): opens My Computer and each folder down to the given one, then OK.</summary>
    Private Shared Sub AnswerFolderDialog(folder As String)
        Dialogs.OnDialog(Of Form)(
            Sub(d)
                Dim tree = AllControls(d).OfType(Of TreeView)().Single()
                Dim realPath = Function(n As TreeNode) CStr(n.GetType().GetProperty("RealPath").GetValue(n))
                Dim node = tree.Nodes(0)
                Do Until realPath(node) = folder
                    node.Expand()
                    node = node.Nodes.Cast(Of TreeNode)().FirstOrDefault(Function(n) (folder & "/").StartsWith(realPath(n).TrimEnd("/"c) & "/"))
                    If node Is Nothing Then node = tree.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "My Computer")
                Loop
                tree.SelectedNode = node
                AllControls(d).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
            End Sub, Function(d) d.GetType().Namespace = "System.Windows.Forms" AndAlso AllControls(d).OfType(Of TreeView)().Any())
    End Sub

    ''' <summary>The rows (cell texts) of one worksheet of an XML spreadsheet.</summary>
    Private Shared Function Sheet(xls As String, name As String) As List(Of String())
        Dim doc As New Xml.XmlDocument()
        doc.Load(xls)
        Dim ns As New Xml.XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("ss", "urn:schemas-microsoft-com:office:spreadsheet")
        Dim rows As New List(Of String())
        For Each r As Xml.XmlNode In doc.SelectNodes("//ss:Worksheet[@ss:Name='" & name & "']/ss:Table/ss:Row", ns)
            rows.Add(r.SelectNodes("ss:Cell/ss:Data", ns).Cast(Of Xml.XmlNode)().Select(Function(x) x.InnerText).ToArray())
        Next
        Return rows
    End Function

    ''' <summary>Tax Report → GST Return for the picked month → Export: the chosen file is written with every section.</summary>
    Private Shared Function ExportGstReturn(main As SelnoNix.MAINFORM, month As Date) As String
        Dim xls = Path.Combine(Path.GetTempPath(), "gstr-" & Guid.NewGuid().ToString("N") & ".xls")
        Dim taxForm = main.MdiChildren.OfType(Of SelnoNix.TaxGenerate)().Single()
        taxForm.BTNReturn.PerformClick()
        Dim gst = taxForm.CPanel.Controls.OfType(Of SelnoNix.GST_Return)().Single()
        PickMonth(month)
        gst.Month_BTN.PerformClick()
        Assert.Equal(Format(month, "MMMM-yyyy"), gst.Month_BTN.Text)
        AnswerFileDialog(xls)
        gst.BTNExport.PerformClick()
        WaitFor(Function() File.Exists(xls) AndAlso Not gst.BW1.IsBusy)
        App.Pump()
        Assert.True(File.Exists(xls), "the GST return file was not written")
        Return xls
    End Function

    <Fact>
    Public Sub Gstr1_lists_the_sales_of_the_chosen_month_and_exports_its_file()
        Dim db = "GSTR1SHOP"
        Dim main = Login(db)
        Dim m = SeedMasters(db)
        Dim june = New Date(2026, 6, 1)
        SeedBill(db, "Sales", "GS1", june, m, 200)
        SeedBill(db, "Sales", "GS2", june.AddDays(1), m, 400)
        ' A cash discount of 10 (F9) leaves GS2 charging 410, its invoice value.
        SqlStandIn.Scalar(db, "Update Sales_Header Set Discount1=10,Invoicevalue=410 Where VNo='GS2'")
        SeedBill(db, "Sales", "GS3", june.AddDays(-1), m, 600)
        App.Click(main.SI_TAX_REPORT)
        Dim xls As String = Nothing
        Try
            Dim taxForm = main.MdiChildren.OfType(Of SelnoNix.TaxGenerate)().Single()
            taxForm.Customers_BTN.PerformClick()
            App.Pump()
            Dim g = taxForm.CPanel.Controls.OfType(Of SelnoNix.Sales_GSTR1)().Single()
            Assert.Equal(Format(Date.Today, "MMMM-yyyy"), g.Month_BTN.Text)
            PickMonth(june.AddDays(14))
            g.Month_BTN.PerformClick()
            Assert.Equal("June-2026", g.Month_BTN.Text)
            FromReports(g.B2B, g.BTN_GSTR1B)
            WaitFor(Function() Not g.BW1.IsBusy AndAlso g.DGV.Rows.Count > 1 AndAlso CStr(g.DGV.Rows(0).Cells(3).Value) <> "")
            TextFits(g.DGV)
            Dim invoices = g.DGV.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(3).Value)).Where(Function(v) v <> "").ToList()
            Assert.Equal({"GS1", "GS2"}, invoices)
            Assert.Equal("33CCCCC2222C1Z7", CStr(g.DGV.Rows(0).Cells(1).Value))
            Assert.Equal(410D, CDec(g.DGV.Rows(1).Cells(5).Value))
            Assert.Equal(400D, CDec(g.DGV.Rows(1).Cells(12).Value))

            xls = ExportGstReturn(main, june)
            Dim b2b = Sheet(xls, "B2B")
            Assert.Equal({"GS1", "GS2"}, b2b.Skip(1).Select(Function(r) r(2)))
            Assert.Equal("Invoice No", b2b(0)(2))
            Assert.Equal("410.00", b2b(2)(4))
            Dim hsn = Sheet(xls, "HSN")
            Assert.Equal(2, hsn.Count)
            Assert.Equal({"0713", "DAL 1KG"}, hsn(1).Take(2))
            Assert.Equal(4D, CDec(hsn(1)(3)))
            Assert.Equal(600D, CDec(hsn(1)(5)))
        Finally
            CloseChildren(main)
            If xls IsNot Nothing Then File.Delete(xls)
        End Try
    End Sub

    ''' <summary>
    ''' The return's sections: a sales return of the month is a credit note and lowers the HSN totals, an estimate
    ''' is no GST sale, an inter-state customer's tax is IGST, and purchases reach GSTR-3B.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Gst_return_counts_returns_as_notes_leaves_estimates_out_and_splits_the_tax(interState As Boolean)
        Dim db = "GSTRRSHOP" & If(interState, "I", "S")
        Dim main = Login(db)
        Dim m = SeedMasters(db, interState)
        Dim july = New Date(2026, 7, 1)
        SeedBill(db, "Sales", "GR1", july.AddDays(2), m, 1000)
        SeedBill(db, "Sales", "GE1", july.AddDays(3), m, 300, ",Invoicetype", ",'ESTIMATE IN SALES'")
        ' The return names its bill as the return window saves it: by the bill's ID, with no date of its own.
        SeedBill(db, "SalesReturn", "SR1", july.AddDays(5), m, 200, ",TowardsVNo", ",'" & CStr(SqlStandIn.Scalar(db, "Select ID From Sales_Header Where VNo='GR1'")) & "'")
        SeedBill(db, "Purchase", "PU1", july.AddDays(1), m, 800)
        App.Click(main.SI_TAX_REPORT)
        Dim xls As String = Nothing
        Try
            xls = ExportGstReturn(main, july)
            Assert.Equal({"GR1"}, Sheet(xls, "B2B").Skip(1).Select(Function(r) r(2)))
            Dim cdnr = Sheet(xls, "CDNR").Skip(1).ToList()
            Assert.Equal("GR1", Assert.Single(cdnr)(2))
            Assert.Equal("03/07/2026", cdnr(0)(3))
            Assert.Equal("SR1", cdnr(0)(4))
            Assert.Equal("210.00", cdnr(0)(8))
            ' HSN: the return's two units and 200 taxable are taken off the sale's.
            Dim hsn = Sheet(xls, "HSN")
            Assert.Equal(0D, CDec(hsn(1)(3)))
            Assert.Equal(800D, CDec(hsn(1)(5)))
            Dim gstr3b = Sheet(xls, "GSTR3B").Skip(1).ToDictionary(Function(r) r(0))
            ' Columns: GSTR3B, Exempted, Taxable, IGst, StateTax, CentralTax.
            Assert.Equal(1000D, CDec(gstr3b("GSTR 3.1 Sales")(2)))
            Assert.Equal(If(interState, 50D, 0D), CDec(gstr3b("GSTR 3.1 Sales")(3)))
            Assert.Equal(If(interState, 0D, 25D), CDec(gstr3b("GSTR 3.1 Sales")(4)))
            Assert.Equal(200D, CDec(gstr3b("GSTR 3.1 CreditNote")(2)))
            Assert.Equal(800D, CDec(gstr3b("GSTR 3.2 Return")(2)))
        Finally
            CloseChildren(main)
            If xls IsNot Nothing Then File.Delete(xls)
        End Try
    End Sub

    ''' <summary>Tax Report: the purchase GSTR-2 lists the month's purchase bills and the GSTR-3B sets the month's sales tax against the purchases'.</summary>
    <Fact>
    Public Sub Gstr2_lists_the_months_purchases_and_gstr3b_sums_sales_and_purchase_tax()
        Dim db = "GSTR23SHOP"
        Dim main = Login(db)
        Dim m = SeedMasters(db)
        Dim aug = New Date(2026, 8, 1)
        SeedBill(db, "Sales", "S1", aug.AddDays(4), m, 1000)
        SeedBill(db, "Purchase", "P1", aug.AddDays(2), m, 800)
        SeedBill(db, "Purchase", "P0", aug.AddDays(-2), m, 300)
        App.Click(main.SI_TAX_REPORT)
        Try
            Dim taxForm = main.MdiChildren.OfType(Of SelnoNix.TaxGenerate)().Single()
            taxForm.Product_BTN.PerformClick()
            Dim p = taxForm.CPanel.Controls.OfType(Of SelnoNix.Purchase_GSTR2)().Single()
            PickMonth(aug)
            p.Month_BTN.PerformClick()
            FromReports(p.B2B, p.BTN_GSTR2B)
            WaitFor(Function() Not p.BW1.IsBusy AndAlso p.DGV.Rows.Count > 1 AndAlso CStr(p.DGV.Rows(0).Cells(3).Value) <> "")
            TextFits(p.DGV)
            Dim bills = p.DGV.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(3).Value)).Where(Function(v) v <> "").ToList()
            Assert.Equal({"P1"}, bills)
            Assert.Equal(800D, CDec(p.DGV.Rows(0).Cells(12).Value))

            taxForm.Area_BTN.PerformClick()
            Dim g3 = taxForm.CPanel.Controls.OfType(Of SelnoNix.Taxsales_GSTR3)().Single()
            PickMonth(aug)
            g3.Month_BTN.PerformClick()
            FromReports(g3.B2B, g3.BTN_GSTR3B)
            WaitFor(Function() Not g3.BW1.IsBusy AndAlso g3.DGV.Rows.Count > 1 AndAlso CStr(g3.DGV.Rows(0).Cells(1).Value) <> "")
            TextFits(g3.DGV)
            ' Columns: SNo, Details, Exempted, Taxable, IGST, CGST, SGST, GSTIN, GSTOUT.
            Dim rows = g3.DGV.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Enumerable.Range(1, 8).Select(Function(i) CStr(r.Cells(i).Value)).ToArray()).Where(Function(r) r(0) <> "").ToList()
            Assert.Equal({"Sales", "5.00% ", "Total", "Purchase", "5.00% ", "Total"}, rows.Select(Function(r) r(0)))
            Assert.Equal({1000D, 25D, 25D, 50D}, {CDec(rows(1)(2)), CDec(rows(1)(4)), CDec(rows(1)(5)), CDec(rows(1)(6))})
            Assert.Equal({800D, 40D}, {CDec(rows(4)(2)), CDec(rows(4)(7))})
        Finally
            CloseChildren(main)
        End Try
    End Sub

    ''' <summary>Tax E-Invoice menu: a bill range is listed from the E_Invoice view and exported as the IRP's JSON file.</summary>
    <Fact>
    Public Sub Einvoice_json_of_a_bill_range_is_exported_from_the_tax_menu()
        Dim db = "EJSONSHOP"
        Dim main = Login(db)
        Dim m = SeedMasters(db)
        SqlStandIn.Scalar(db, "Update Master_Company Set Name='SELNO ""GOLD"" TRADERS',City='Chennai',Pin='600001',Register='33AAAAA0000A1Z5' Where ID=" & m(0))
        For Each v In {"SI-1", "SI-2", "SI-3"}
            SeedBill(db, "Sales", v, New Date(2026, 8, 10), m, 500)
        Next
        App.Click(main.SI_TAX_E_INVOICE)
        Dim json = Path.Combine(Path.GetTempPath(), "einv-" & Guid.NewGuid().ToString("N") & ".json")
        Try
            Dim f = main.MdiChildren.OfType(Of SelnoNix.GST_Return_JSON_EInvoice)().Single()
            ' The voucher range is asked for in an input box.
            AnswerVoucherRange("SI-1 TO SI-2")
            f.Month_BTN.PerformClick()
            Assert.Equal("SI-1 TO SI-2", f.Month_BTN.Text)
            Assert.Equal(2, f.DGV.RowCount)
            TextFits(f.DGV)
            AnswerFileDialog(json)
            f.BTNExport.PerformClick()
            Assert.Equal("Error:", f.Button1.Text)
            Dim text = File.ReadAllText(json)
            Assert.Equal(2, (text.Length - text.Replace("""Version""", "").Length) \ """Version""".Length)
            Assert.Contains("""No"": ""SI-1""", text)
            Assert.Contains("""No"": ""SI-2""", text)
            Assert.DoesNotContain("SI-3", text)
            Assert.Contains("""SellerDtls"": {""Gstin"": ""33AAAAA0000A1Z5""", text)
            ' A quote in the shop's name stays text inside the JSON string.
            Assert.Contains("""LglNm"": ""SELNO \""GOLD\"" TRADERS""", text)
            Assert.Contains("""BuyerDtls"": {""Gstin"": ""33CCCCC2222C1Z7""", text)
            Assert.Contains("""Qty"": 2,", text)
        Finally
            CloseChildren(main)
            If File.Exists(json) Then File.Delete(json)
        End Try
    End Sub

    ''' <summary>An e-invoice file that cannot be written (its folder is gone) is reported to the user.</summary>
    <Fact>
    Public Sub Einvoice_json_that_cannot_be_written_is_reported()
        Dim db = "EFAILSHOP"
        Dim main = Login(db)
        Dim m = SeedMasters(db)
        SqlStandIn.Scalar(db, "Update Master_Company Set Register='33AAAAA0000A1Z5' Where ID=" & m(0))
        SeedBill(db, "Sales", "SI-1", New Date(2026, 8, 10), m, 500)
        App.Click(main.SI_TAX_E_INVOICE)
        Dim json = Path.Combine(Path.GetTempPath(), "gone-" & Guid.NewGuid().ToString("N"), "einv.json")
        Try
            Dim f = main.MdiChildren.OfType(Of SelnoNix.GST_Return_JSON_EInvoice)().Single()
            AnswerVoucherRange("SI-1 TO SI-1")
            f.Month_BTN.PerformClick()
            AnswerFileDialog(json)
            f.BTNExport.PerformClick()
            App.Pump()
            Assert.False(File.Exists(json))
            Assert.Contains(Dialogs.Messages, Function(t) t.Contains("einv.json"))
        Finally
            CloseChildren(main)
        End Try
    End Sub

    ''' <summary>
    ''' E-way bill JSON (GST_Return_JSON_EWay; no menu hosts it in this version): a range of two bills from the E_Invoice
    ''' view is one bulk file, one version and both bills in its billLists, with the customer's distance and a quoted
    ''' shop name kept as text.
    ''' </summary>
    <Fact>
    Public Sub Eway_bill_json_of_a_bill_range_is_one_bulk_file_with_the_customers_distance()
        Dim db = "EWAYSHOP"
        Dim main = Login(db)
        Dim m = SeedMasters(db)
        SqlStandIn.Scalar(db, "Update Master_Company Set Name='SELNO ""GOLD"" TRADERS',Pin='600001',Register='33AAAAA0000A1Z5' Where ID=" & m(0))
        SqlStandIn.Scalar(db, "Update Master_Account Set Distance=120,Pin='600002' Where ID=" & m(1))
        SeedBill(db, "Sales", "SI-7", New Date(2026, 9, 3), m, 500)
        SeedBill(db, "Sales", "SI-8", New Date(2026, 9, 4), m, 300)
        Dim json = Path.Combine(Path.GetTempPath(), "eway-" & Guid.NewGuid().ToString("N") & ".json")
        Dim f As New SelnoNix.GST_Return_JSON_EWay With {.MdiParent = main}
        Try
            f.Show()
            AnswerVoucherRange("SI-7 TO SI-8")
            f.Month_BTN.PerformClick()
            Assert.Equal(2, f.DGV.RowCount)
            AnswerFileDialog(json)
            f.BTNExport.PerformClick()
            Dim text = File.ReadAllText(json)
            Assert.Contains("""docNo"":""SI-7""", text.Replace(" ", ""))
            Assert.Contains("""transDistance"":120", text.Replace(" ", ""))
            Dim doc As New Xml.XmlDocument()
            doc.Load(Runtime.Serialization.Json.JsonReaderWriterFactory.CreateJsonReader(File.ReadAllBytes(json), Xml.XmlDictionaryReaderQuotas.Max))
            Assert.Equal("1.0.0421", Assert.Single(doc.SelectNodes("//version").Cast(Of Xml.XmlNode)()).InnerText)
            Assert.Equal({"SI-7", "SI-8"}, doc.SelectNodes("/root/billLists/item/docNo").Cast(Of Xml.XmlNode)().Select(Function(n) n.InnerText))
            Assert.Equal("SELNO ""GOLD"" TRADERS", doc.SelectSingleNode("/root/billLists/item/fromTrdName").InnerText)
        Finally
            CloseChildren(main)
            If File.Exists(json) Then File.Delete(json)
        End Try
    End Sub

    <Fact>
    Public Sub Backup_is_saved_through_the_backup_procedure_and_restored_into_a_company()
        Dim main = Login("BACKSHOP")
        SqlStandIn.Scalar("BACKSHOP", "Insert Into Master_Account(Name,AccountType,Parent) Values('BACKUP MARKER',3,'Customers')")
        Dim folder = Path.Combine(Path.GetTempPath(), "backup-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' The first opening: no folder was chosen before, so the user picks one in the form's folder dialog.
        File.Delete(Path.Combine(Application.StartupPath, "Backup.bak"))
        Try
            Dialogs.OnDialog(Of SelnoNix.BACKUP_DB)(
                Sub(f)
                    ' The form closes itself when the backup succeeds; a failed one is closed after a while.
                    Dim guard As New Timer With {.Interval = 20000}
                    AddHandler guard.Tick, Sub()
                                               guard.Stop()
                                               If f.Visible Then f.Close()
                                           End Sub
                    guard.Start()
                    AnswerFolderDialog(folder)
                    ClickOn(f.BTN_Defaultfile)
                    ClickOn(f.BTN_SAVE)
                End Sub)
            App.Click(main.BACK_BACKUP)
            Dim files = Directory.GetFiles(folder, "*", SearchOption.AllDirectories)
            Assert.Single(files)
            Assert.Contains("BACKSHOP-", files(0))
            Assert.EndsWith(".TELVIRIX", files(0))
            ' The saved file restores into a new company through the same screen in RESTORE mode: the user picks the
            ' backup file and the new database's file.
            Dim restore As New SelnoNix.BACKUP_DB With {.Text = "RESTORE"}
            Dialogs.OnDialog(Of SelnoNix.BACKUP_DB)(
                Sub(f)
                    Dim guard As New Timer With {.Interval = 20000}
                    AddHandler guard.Tick, Sub()
                                               guard.Stop()
                                               If f.Visible Then f.Close()
                                           End Sub
                    guard.Start()
                    AnswerFileDialog(files(0))
                    ClickOn(f.FILELOCATION1)
                    AnswerFileDialog(Path.Combine(folder, "BACKSHOP2"))
                    ClickOn(f.FILELOCATION2)
                    ClickOn(f.BTN_SAVE)
                End Sub)
            Assert.Equal(DialogResult.OK, restore.ShowDialog())
            Assert.Equal("BACKUP MARKER", CStr(SqlStandIn.Scalar("BACKSHOP2", "Select Name From Master_Account Where Name='BACKUP MARKER'")))
        Finally
            File.Delete(Path.Combine(Application.StartupPath, "Backup.bak"))
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub Graphics_bill_is_designed_set_default_and_given_print_settings()
        Dim main = Login("BILLSHOP")
        App.Click(main.MENU_Design_Graphics_BILL)
        Dim designer = SelnoNix.My.MyProject.Forms.GUI_Voucher
        Try
            Dialogs.OnDialog(Of SelnoNix.Newvoucher)(
                Sub(f)
                    f.NewBillName.Text = "MYINVOICE"
                    f.BillFor.Text = "SALES_" & CStr(SqlStandIn.Scalar("BILLSHOP", "Select ID From Master_Account Where AccountType=101"))
                    f.OK_Button.PerformClick()
                End Sub)
            designer.CMINewbill.PerformClick()
            App.Pump()
            Assert.Equal(1, CInt(SqlStandIn.Scalar("BILLSHOP", "Select Count(*) From GUI_Page_Settings Where BillName='MYINVOICE'")))
            designer.CMIUnSetExceptthis.PerformClick()
            Assert.Equal(1, CInt(SqlStandIn.Scalar("BILLSHOP", "Select Convert(int,SetDefault) From GUI_Page_Settings Where BillName='MYINVOICE'")))
            ' Move Down on the tree's last node, the field of a footer line, leaves it where it is.
            designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("FOOTER")
            App.Pump()
            designer.CMINewline.PerformClick()
            App.Pump()
            Dim footerLine = designer.TreeView.Nodes(0).Nodes("FOOTER").Nodes(0)
            designer.TreeView.SelectedNode = footerLine
            App.Pump()
            designer.CMINewfield.PerformClick()
            App.Pump()
            footerLine.Expand()
            designer.TreeView.SelectedNode = footerLine.Nodes(0)
            App.Pump()
            designer.CMIFMovedown.PerformClick()
            App.Pump()
            Assert.Equal("Line1|Field1", CStr(SqlStandIn.Scalar("BILLSHOP", "Select l.LineName+'|'+f.FieldName From GUI_Line_Settings l Join GUI_Field_Settings f On f.Line_ID=l.ID Join GUI_Page_Settings p On p.ID=l.Bill_ID Where p.BillName='MYINVOICE' And l.LineHead='FOOTER'")))
            ' Move Up on a second footer line swaps the two lines' names, and the footer lists both again.
            designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("FOOTER")
            App.Pump()
            designer.CMINewline.PerformClick()
            designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("FOOTER").Nodes("Line2")
            App.Pump()
            designer.CMILMoveup.PerformClick()
            App.Pump()
            Assert.Equal("Line2|Field1", CStr(SqlStandIn.Scalar("BILLSHOP", "Select l.LineName+'|'+f.FieldName From GUI_Line_Settings l Join GUI_Field_Settings f On f.Line_ID=l.ID Join GUI_Page_Settings p On p.ID=l.Bill_ID Where p.BillName='MYINVOICE' And l.LineHead='FOOTER'")))
            Assert.Equal({"Line1", "Line2"}, designer.TreeView.Nodes(0).Nodes("FOOTER").Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
        Finally
            CloseChildren(main)
        End Try

        ' Voucher Settings: the layout of the sales bill gets two copies.
        Dim billFor = "SALES_" & CStr(SqlStandIn.Scalar("BILLSHOP", "Select ID From Master_Account Where AccountType=101"))
        Dialogs.OnDialog(Of SelnoNix.frmVoucher_Settings)(
            Sub(f)
                Try
                    f.Billtype.Text = "GUI"
                    f.BILLFOR.SelectedItem = billFor
                    f.DGrid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("BNAME").Value) = "MYINVOICE").Cells("BCOPY").Value = "2"
                    ClickOn(f.btnSAVE)
                Finally
                    f.Close()
                End Try
            End Sub)
        App.Click(main.Menu_Voucher_Settings)
        Assert.Equal(2, CInt(SqlStandIn.Scalar("BILLSHOP", "Select Copy From GUI_Page_Settings Where BillName='MYINVOICE'")))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Update Succeed"))

        ' Graphics_Bill lists the layout under its voucher type as the default.
        Dim listed As String = Nothing
        Dialogs.OnDialog(Of SelnoNix.frmSET_GUI_BILL)(
            Sub(f)
              Try
                listed = String.Join(";", f.AC.Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().SelectMany(Function(g) g.Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().Select(Function(x) g.Text & "/" & x.Text)))
              Finally
                f.Close()
              End Try
            End Sub)
        App.Click(main.Menu_Graphics_Bill)
        ' The template's own sales layout stays listed beside it, no longer the default.
        Assert.Contains(billFor.ToUpper() & "/MYINVOICE(Default)", listed.Split(";"c))
        Assert.Contains(billFor.ToUpper() & "/SALES INVOICE", listed.Split(";"c))
    End Sub
    ''' <summary>A graphics bill named with an apostrophe is made, renamed in the property grid and opened again.</summary>
    <Fact>
    Public Sub Graphics_bill_named_with_an_apostrophe_is_made_renamed_and_opened()
        Dim main = Login("QUOTESHOP")
        App.Click(main.MENU_Design_Graphics_BILL)
        Dim designer = SelnoNix.My.MyProject.Forms.GUI_Voucher
        Dim billFor = "SALES_" & CStr(SqlStandIn.Scalar("QUOTESHOP", "Select ID From Master_Account Where AccountType=101"))
        Try
            Dialogs.OnDialog(Of SelnoNix.Newvoucher)(
                Sub(f)
                    f.NewBillName.Text = "Owner's Bill"
                    f.BillFor.Text = billFor
                    f.OK_Button.PerformClick()
                End Sub)
            designer.CMINewbill.PerformClick()
            App.Pump()
            Dim id = CInt(SqlStandIn.Scalar("QUOTESHOP", "Select IsNull(Max(ID),0) From GUI_Page_Settings Where BillName='Owner''s Bill'"))
            Assert.NotEqual(0, id)
            PrintTests.EditProperty(designer.PropertyGrid1, "P03_BillName", "Owner's Sales Bill")
            Assert.Equal("Owner's Sales Bill", CStr(SqlStandIn.Scalar("QUOTESHOP", "Select BillName From GUI_Page_Settings Where ID=" & id)))
            ' Open Bill finds it by its new name.
            Dialogs.OnDialog(Of SelnoNix.Searchvoucher)(
                Sub(f)
                    f.BillFor.SelectedItem = billFor
                    f.PNL_Button.Controls.OfType(Of Button)().First(Function(b) b.Text = "Owner's Sales Bill").PerformClick()
                End Sub)
            designer.CMIOpenbill.PerformClick()
            App.Pump()
            Assert.Equal(CStr(id), designer._PBillID)
        Finally
            CloseChildren(main)
        End Try
    End Sub

    ''' <summary>Voucher Settings: a change of bill type after the voucher type reloads the grid, so Save writes the layouts of that type only.</summary>
    <Fact>
    Public Sub Voucher_settings_reload_when_the_bill_type_changes()
        Dim db = "VSETSHOP"
        Dim main = Login(db)
        Dim billFor = "SALES_" & CStr(SqlStandIn.Scalar(db, "Select ID From Master_Account Where AccountType=101"))
        SqlStandIn.Scalar(db, "Insert Into EVSANO_Page_Settings(BillFor,BillName,SetDefault,Copy,PrintType) Values('" & billFor & "','TEXT INVOICE',1,3,'PreviewOnDialog')")
        Dim textId = CLng(SqlStandIn.Scalar(db, "Select ID From EVSANO_Page_Settings Where BillName='TEXT INVOICE'"))
        Dim listed As New List(Of String)
        Dialogs.OnDialog(Of SelnoNix.frmVoucher_Settings)(
            Sub(f)
                Try
                    f.Billtype.Text = "EVSANO"
                    f.BILLFOR.SelectedItem = billFor
                    f.Billtype.Text = "GUI"
                    For Each r As DataGridViewRow In f.DGrid.Rows
                        listed.Add(CStr(r.Cells("BNAME").Value))
                    Next
                    ClickOn(f.btnSAVE)
                Finally
                    f.Close()
                End Try
            End Sub)
        App.Click(main.Menu_Voucher_Settings)
        Assert.Equal({"SALES INVOICE"}, listed.ToArray())
        ' The graphics layout with the text layout's ID keeps its own copies.
        Assert.Equal(1, CInt(SqlStandIn.Scalar(db, "Select IsNull(Copy,1) From GUI_Page_Settings Where ID=" & textId)))
    End Sub
    ''' <summary>E-invoice: the E_Invoice view feeds General_Class.EInvoice, the IRP stand-in gives an IRN, and EinvoiceIRNCancel cancels it.</summary>
    <Fact>
    Public Sub Sale_gets_an_irn_stored_from_the_einvoice_tool_box_and_the_irn_is_cancelled()
        Dim db = "EINVSHOP"
        Login(db)
        Dim company = CLng(SqlStandIn.Scalar(db, "Select Min(ID) From Master_Company"))
        SqlStandIn.Scalar(db, "Update Master_Company Set Name='SELNO TRADERS',Address1='1 Main Road',City='Chennai',Pin='600001',Register='33AAAAA0000A1Z5' Where ID=" & company)
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,Address1,City,Pin,Phone1,RegisterNo) Values('GANESH AGENCIES',3,'Customers','2 Bazaar St','Madurai','625001','9000000009','33BBBBB1111B1Z6')")
        Dim cust = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='GANESH AGENCIES'"))
        SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,HSNCode) Values('RICE 25KG','1006')")
        Dim prod = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Product Where Name='RICE 25KG'"))
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,Company,Taxable,NetAmount,RoundedPaise) Values('EI1','2026-06-15'," & cust & "," & company & ",1000,1050,0)")
        SqlStandIn.Scalar(db, "Insert Into Sales_Body(VNo,SNo,Product,Quantity,SalesRate,Gross,Taxable,TAXAmount,NetAmount,Company) Values('EI1',1," & prod & ",2,500,1000,1000,50,1050," & company & ")")

        Dim psi As New ProcessStartInfo("dotnet", """" & Path.Combine(SqlStandIn.Root, "stubs", "EInvoice", "bin", "Release", "net10.0", "EInvoice.dll") & """ --port " & FreePort()) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .CreateNoWindow = True}
        Dim api = Process.Start(psi)
        Dim oldUrl = SelnoNix.My.MySettings.Default.EInvoiceURL
        Try
            Dim first = api.StandardOutput.ReadLine()
            Assert.StartsWith("listening on ", first)
            SelnoNix.My.MySettings.Default.EInvoiceURL = first.Substring("listening on ".Length).TrimEnd("/"c)

            ' The e-invoice tool box generates the IRN for the bill and stores it, with the acknowledgement, on the bill.
            Assert.Equal(DialogResult.OK, RunEInvoiceToolBox("E-Invoice", "EI1"))
            Dim irn = CStr(SqlStandIn.Scalar(db, "Select IRNCode From Sales_Header Where VNo='EI1'"))
            ' The IRP derives the IRN from seller GSTIN, financial year, type and number: the view's columns reach it.
            Using sha = Security.Cryptography.SHA256.Create()
                Dim expected = String.Concat(sha.ComputeHash(Text.Encoding.UTF8.GetBytes("33AAAAA0000A1Z5" & "2026-27" & "INV" & "EI1")).Select(Function(b) b.ToString("x2")))
                Assert.Equal(expected, irn)
            End Using
            Assert.NotEqual("", CStr(SqlStandIn.Scalar(db, "Select IsNull(AckNo,'') From Sales_Header Where VNo='EI1'")))
            ' The same invoice again is a duplicate for the IRP.
            Assert.Contains("Duplicate IRN", SelnoNix.General_Class.EInvoice("EI1"))

            ' Cancelling reads the stored IRN and marks the bill cancelled.
            Assert.Equal(DialogResult.OK, RunEInvoiceToolBox("CancelIRN", "EI1"))
            Assert.Equal("Yes", CStr(SqlStandIn.Scalar(db, "Select EInvCancel From Sales_Header Where VNo='EI1'")))
            Assert.NotEqual("", CStr(SqlStandIn.Scalar(db, "Select IsNull(EInvCancelDate,'') From Sales_Header Where VNo='EI1'")))
            Assert.Contains("Invoice is not active", SelnoNix.General_Class.EinvoiceIRNCancel("EI1", irn))
        Finally
            SelnoNix.My.MySettings.Default.EInvoiceURL = oldUrl
            If Not api.HasExited Then api.Kill()
            api.WaitForExit(5000)
        End Try
    End Sub

    ''' <summary>Shows the e-invoice tool box for a sales bill (it calls the API while it loads) and presses its button.</summary>
    Private Shared Function RunEInvoiceToolBox(status As String, vno As String) As DialogResult
        Dim box As New SelnoNix.E_InvoiceToolBox With {.Status = status, .TableName = "Sales_Header"}
        box.LVNO.Text = vno
        Dialogs.OnDialog(Of SelnoNix.E_InvoiceToolBox)(
            Sub(f)
                If f.OK_Button.Visible Then f.OK_Button.PerformClick() Else f.Cancel_Button.PerformClick()
            End Sub)
        Return box.ShowDialog()
    End Function

    ''' <summary>A cash sale (the template's CASH account) is exported in the GST return's B2C sheet.</summary>
    <Fact>
    Public Sub Cash_sale_is_exported_in_the_b2c_sheet()
        Dim db = "B2CSHOP"
        Dim main = Login(db)
        Dim m = SeedMasters(db)
        m(1) = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='CASH'"))
        SeedBill(db, "Sales", "CS1", New Date(2026, 6, 5), m, 300)
        App.Click(main.SI_TAX_REPORT)
        Dim xls As String = Nothing
        Try
            xls = ExportGstReturn(main, New Date(2026, 6, 1))
            Assert.Single(Sheet(xls, "B2B"))
            Assert.Equal({"5.00", "300.00"}, Assert.Single(Sheet(xls, "B2C").Skip(1)).Skip(3).Take(2))
        Finally
            CloseChildren(main)
            If xls IsNot Nothing Then File.Delete(xls)
        End Try
    End Sub

    ''' <summary>The e-invoice JSON's TotInvVal is the rounded invoice value, its round-off included.</summary>
    <Fact>
    Public Sub Einvoice_total_includes_the_round_off()
        Dim db = "EROUNDSHOP"
        Dim main = Login(db)
        Dim m = SeedMasters(db)
        SqlStandIn.Scalar(db, "Update Master_Company Set Register='33AAAAA0000A1Z5' Where ID=" & m(0))
        ' 1009 taxable and 50.45 tax make 1059.45, rounded to 1060; the lines' discount (Discount) is in their taxable already.
        SeedBill(db, "Sales", "SI-1", New Date(2026, 8, 10), m, 1009, ",RoundedPaise,Discount", ",0.55,50")
        ' The line as the jewel sales form saves it: 1000 gross + 59 making charge - 50 discount = 1009 taxable.
        SqlStandIn.Scalar(db, "Update Sales_Body Set Gross=1000,MakingCharge=59,DiscountAmount=50 Where VNo='SI-1'")
        App.Click(main.SI_TAX_E_INVOICE)
        Dim json = Path.Combine(Path.GetTempPath(), "round-einv-" & Guid.NewGuid().ToString("N") & ".json")
        Try
            Dim f = main.MdiChildren.OfType(Of SelnoNix.GST_Return_JSON_EInvoice)().Single()
            AnswerVoucherRange("SI-1 TO SI-1")
            f.Month_BTN.PerformClick()
            AnswerFileDialog(json)
            f.BTNExport.PerformClick()
            Assert.Contains("""RndOffAmt"": 0.55,""TotInvVal"": 1060}", File.ReadAllText(json))
            ' The item's AssAmt is its TotAmt less its Discount, the making charge in TotAmt, as the IRP checks.
            Assert.Contains("""TotAmt"": 1059,""Discount"": 50,""PreTaxVal"": 1009,""AssAmt"": 1009,", File.ReadAllText(json))
        Finally
            CloseChildren(main)
            If File.Exists(json) Then File.Delete(json)
        End Try
    End Sub

    Private Shared Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return port
    End Function

End Class
