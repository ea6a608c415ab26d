Imports System.IO
Imports System.Reflection

''' <summary>Issue 10: SMS settings, backup, bill layouts and voucher print settings, GST returns.</summary>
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

    Private Shared Sub WaitFor(cond As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not cond() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub Sms_template_is_stored_from_the_settings_menu()
        Dim main = Login("J10SMS")
        Dim salesType = "SALES_" & CStr(SqlStandIn.Scalar("J10SMS", "Select ID From Master_Account Where Root='SALES'"))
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
        Assert.Equal("Thanks for buying at Rajআs", CStr(SqlStandIn.Scalar("J10SMS", "Select Message From Settings_Smssettings Where Name='SALESMSG'")))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored successfully"))
        Assert.Equal(salesType, CStr(SqlStandIn.Scalar("J10SMS", "Select Subform From Settings_Smssettings Where Name='SALESMSG'")))
    End Sub

    ''' <summary>Send_sms queues one message per matching template, unless the template's condition gives 0.</summary>
    <Theory>
    <InlineData("", 1)>
    <InlineData("Select Count(*) From Settings_Smssettings Where Name='#field#'", 0)>
    Public Sub Saved_voucher_queues_its_sms_unless_the_condition_is_zero(condition As String, queued As Integer)
        Dim db = "J10SMSQ" & queued
        Dim main = Login(db)
        SelnoNix.General_Class.Cmd_Execute("Update General_Settings Set Value1='1' Where Description='SMS'")
        main.LOADSETTINGS()
        SelnoNix.General_Class.Cmd_Execute("Insert Into Settings_Smssettings(Name,Form,Subform,Action,Message,Sender,Receiver,Status,url,Condition) Values('BILL','SALES','SALES_1','INSERT','Bill #field# saved','Select ''SHOP''','Select ''98400''','1','http://gw/?to=#receiver#&from=#sender#&text=#message#',N'" & condition.Replace("'", "''") & "')")
        Assert.Equal(1, SelnoNix.General_Class.Send_sms("SALES_1", "INSERT", "S-7"))
        Assert.Equal(queued, CInt(SqlStandIn.Scalar(db, "Select Count(*) From Settings_Smsdetails")))
        If queued = 1 Then
            Assert.Equal("http://gw/?to=98400&from=SHOP&text=Bill S-7 saved", CStr(SqlStandIn.Scalar(db, "Select Message From Settings_Smsdetails")))
            Assert.Equal(1, CInt(SqlStandIn.Scalar(db, "Select Count(*) From Edited_History Where VNo='S-7'")))
        End If
    End Sub

    <Fact>
    Public Sub Tax_report_opens_the_gst_return_screens_in_its_panel()
        Dim main = Login("J10TAX")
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

    <Fact>
    Public Sub Gstr1_lists_the_sales_of_the_chosen_month()
        Dim db = "J10GSTR1"
        Dim main = Login(db)
        Dim company = CLng(SqlStandIn.Scalar(db, "Select Min(ID) From Master_Company"))
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,RegisterNo) Values('MURUGAN STORES',3,'Customers','33CCCCC2222C1Z7')")
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,TaxRate) Values('GST 5%',4,'Duties & Taxes',5)")
        Dim cust = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='MURUGAN STORES'"))
        Dim tax = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='GST 5%'"))
        SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,HSNCode,Tax) Values('DAL 1KG','0713'," & tax & ")")
        Dim prod = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Product Where Name='DAL 1KG'"))
        ' The screen opens on the current month; its month button needs MAINFORM.ValidDate, which is empty on the trial path.
        Dim m = New Date(Date.Today.Year, Date.Today.Month, 1)
        For Each s In {({"GS1", Format(m, "yyyy-MM-dd"), "200"}), ({"GS2", Format(m.AddDays(1), "yyyy-MM-dd"), "400"}), ({"GS3", Format(m.AddDays(-1), "yyyy-MM-dd"), "600"})}
            SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,Company,Taxable,NetAmount,Invoicevalue) Values('" & s(0) & "','" & s(1) & "'," & cust & "," & company & "," & s(2) & "," & s(2) & "*1.05," & s(2) & "*1.05)")
            SqlStandIn.Scalar(db, "Insert Into Sales_Body(VNo,SNo,Product,Quantity,SalesRate,Gross,Tax,Taxable,TAXAmount,NetAmount,Company) Values('" & s(0) & "',1," & prod & ",2," & s(2) & "/2," & s(2) & "," & tax & "," & s(2) & "," & s(2) & "*0.05," & s(2) & "*1.05," & company & ")")
        Next
        App.Click(main.SI_TAX_REPORT)
        Try
            Dim taxForm = main.MdiChildren.OfType(Of SelnoNix.TaxGenerate)().Single()
            ' TaxGenerate's "Sales Tax (GSTR1B)" button has no handler; the screen is put in its panel as its other buttons do.
            Dim g As New SelnoNix.Sales_GSTR1 With {.Name = "Sales_GSTR1", .TopLevel = False}
            taxForm.CPanel.Controls.Add(g)
            g.Show()
            App.Pump()
            Assert.Equal(Format(Date.Today, "MMMM-yyyy"), g.Month_BTN.Text)
            g.BTN_GSTR1B.PerformClick()
            WaitFor(Function() Not g.BW1.IsBusy AndAlso g.DGV.Rows.Count > 1 AndAlso CStr(g.DGV.Rows(0).Cells(3).Value) <> "")
            Dim invoices = g.DGV.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(3).Value)).Where(Function(v) v <> "").ToList()
            Assert.Equal({"GS1", "GS2"}, invoices)
            Assert.Equal("33CCCCC2222C1Z7", CStr(g.DGV.Rows(0).Cells(1).Value))
            Assert.Equal(420D, CDec(g.DGV.Rows(1).Cells(5).Value))
            Assert.Equal(400D, CDec(g.DGV.Rows(1).Cells(12).Value))
        Finally
            CloseChildren(main)
        End Try
    End Sub

    <Fact>
    Public Sub Backup_is_saved_through_the_backup_procedure()
        Dim main = Login("J10BACK")
        Dim folder = Path.Combine(Path.GetTempPath(), "j10-backup-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(Application.StartupPath, "Backup.bak"), folder & Environment.NewLine)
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
                    ClickOn(f.BTN_SAVE)
                End Sub)
            App.Click(main.BACK_BACKUP)
            Dim files = Directory.GetFiles(folder, "*", SearchOption.AllDirectories)
            Assert.Single(files)
            Assert.Contains("J10BACK-", files(0))
            Assert.EndsWith(".TELVIRIX", files(0))
            ' The saved file restores into a new company with the same data.
            Using con As New Data.SqlClient.SqlConnection(SqlStandIn.ConnectionString("master"))
                con.Open()
                Using cmd As New Data.SqlClient.SqlCommand("RESTORE DATABASE [J10BACK2] FROM DISK = N'" & files(0) & "'", con)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Assert.Equal("ADMIN", CStr(SqlStandIn.Scalar("J10BACK2", "Select Top 1 Upper(Name) From Master_User Where Upper(Name)='ADMIN'")))
        Finally
            File.Delete(Path.Combine(Application.StartupPath, "Backup.bak"))
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub Graphics_bill_is_designed_set_default_and_given_print_settings()
        Dim main = Login("J10BILL")
        App.Click(main.MENU_Design_Graphics_BILL)
        Dim designer = SelnoNix.My.MyProject.Forms.GUI_Voucher
        Try
            Dialogs.OnDialog(Of SelnoNix.Newvoucher)(
                Sub(f)
                    f.NewBillName.Text = "J10INVOICE"
                    f.BillFor.Text = "SALES_" & CStr(SqlStandIn.Scalar("J10BILL", "Select ID From Master_Account Where AccountType=101"))
                    f.OK_Button.PerformClick()
                End Sub)
            designer.CMINewbill.PerformClick()
            App.Pump()
            Assert.Equal(1, CInt(SqlStandIn.Scalar("J10BILL", "Select Count(*) From GUI_Page_Settings Where BillName='J10INVOICE'")))
            designer.CMIUnSetExceptthis.PerformClick()
            Assert.Equal(1, CInt(SqlStandIn.Scalar("J10BILL", "Select Convert(int,SetDefault) From GUI_Page_Settings Where BillName='J10INVOICE'")))
        Finally
            CloseChildren(main)
        End Try

        ' Voucher Settings: the layout of the sales bill gets two copies.
        Dim billFor = "SALES_" & CStr(SqlStandIn.Scalar("J10BILL", "Select ID From Master_Account Where AccountType=101"))
        Dialogs.OnDialog(Of SelnoNix.frmVoucher_Settings)(
            Sub(f)
                Try
                    f.Billtype.Text = "GUI"
                    f.BILLFOR.SelectedItem = billFor
                    f.DGrid.Rows(0).Cells("BCOPY").Value = "2"
                    ClickOn(f.btnSAVE)
                Finally
                    f.Close()
                End Try
            End Sub)
        App.Click(main.Menu_Voucher_Settings)
        Assert.Equal(2, CInt(SqlStandIn.Scalar("J10BILL", "Select Copy From GUI_Page_Settings Where BillName='J10INVOICE'")))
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
        Assert.Equal(billFor.ToUpper() & "/J10INVOICE(Default)", listed)
    End Sub
    ''' <summary>E-invoice: the E_Invoice view feeds General_Class.EInvoice, the IRP stand-in gives an IRN, and EinvoiceIRNCancel cancels it.</summary>
    <Fact>
    Public Sub Sale_gets_an_irn_from_the_einvoice_api_and_the_irn_is_cancelled()
        Dim db = "J10EINV"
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

            Dim answer = SelnoNix.General_Class.EInvoice("EI1")
            Assert.Contains("""Success"":""Y""", answer)
            ' The program reads the IRN at quote-split position 13 (E_InvoiceToolBox.Generate).
            Dim irn = answer.Split(Chr(34))(13)
            ' The IRP derives the IRN from seller GSTIN, financial year, type and number: the view's columns reach it.
            Using sha = Security.Cryptography.SHA256.Create()
                Dim expected = String.Concat(sha.ComputeHash(Text.Encoding.UTF8.GetBytes("33AAAAA0000A1Z5" & "2026-27" & "INV" & "EI1")).Select(Function(b) b.ToString("x2")))
                Assert.Equal(expected, irn)
            End Using
            ' The same invoice again is a duplicate for the IRP.
            Assert.Contains("Duplicate IRN", SelnoNix.General_Class.EInvoice("EI1"))

            Dim cancel = SelnoNix.General_Class.EinvoiceIRNCancel("EI1", irn)
            Assert.Contains("""Success"":""Y""", cancel)
            Assert.Equal(irn, cancel.Split(Chr(34))(7))
            Assert.Contains("Invoice is not active", SelnoNix.General_Class.EinvoiceIRNCancel("EI1", irn))
        Finally
            SelnoNix.My.MySettings.Default.EInvoiceURL = oldUrl
            If Not api.HasExited Then api.Kill()
            api.WaitForExit(5000)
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
