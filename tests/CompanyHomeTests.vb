Imports System.Reflection
Imports DevExpress.XtraBars

''' <summary>
''' New company and company details, user types with fewer rights, the home screen with its tiles and what
''' they open (balance dashboard, short reports, ledger, sales chart, rate update).
''' </summary>
Public Class CompanyHomeTests

    ''' <summary>Logs in as ADMIN to a fresh company made from the template.</summary>
    Private Shared Function LoginTo(db As String, Optional user As String = "ADMIN", Optional password As String = "admin") As SelnoNix.MAINFORM
        ' Session.Login does not check the outcome itself; a shown Logout item is what these tests
        ' take as a completed login, so a refused login fails here instead of in a later
        ' assertion.
        Dim main = Session.Login(db, user, password)
        Assert.Equal(BarItemVisibility.Always, main.Menu_Logout.Visibility)
        Return main
    End Function

    ''' <summary>What went wrong inside a dialog's handler; the dialog is closed either way so nothing hangs.</summary>
    Private ReadOnly Faults As New List(Of String)

    ''' <summary>
    ''' Wraps Dialogs.OnDialog so that an exception in a handler is recorded in Faults instead of
    ''' escaping. Each test asserts that the joined Faults text is empty, so the failure message
    ''' carries every recorded fault. The ready predicate is passed to OnDialog unchanged. xUnit
    ''' makes a new instance of the class for each test, so Faults starts empty in each one.
    ''' </summary>
    Private Sub OnForm(Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Dialogs.OnDialog(Of T)(
            Sub(f)
                Try
                    act(f)
                Catch ex As Exception
                    Faults.Add(GetType(T).Name & ": " & ex.ToString())
                Finally
                    ' Closes the form only while it is still shown and modal, so the ShowDialog
                    ' call inside the program returns even when the handler failed or left it
                    ' open. A form the handler already closed is not touched.
                    If f.Visible AndAlso f.Modal Then f.Close()
                End Try
            End Sub, ready)
    End Sub

    Private Shared Function Home(main As SelnoNix.MAINFORM) As SelnoNix.frmHome
        ' Takes the last frmHome in the main panel, so after a fresh login this is the newest home
        ' screen. Last throws if the panel holds none.
        Return main.MainPanel.Controls.OfType(Of SelnoNix.frmHome)().Last()
    End Function

    ''' <summary>A click on a grid cell, as the mouse gives it.</summary>
    Private Shared Sub ClickCell(grid As DataGridView, row As Integer, column As String)
        ' CurrentCell is set first so that a handler reading the current cell sees the clicked
        ' row. DataGridView has no public way to raise CellClick, so its protected OnCellClick is
        ' invoked, and the column name is turned into its index.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, {New DataGridViewCellEventArgs(grid.Columns(column).Index, row)})
    End Sub

    Private Shared Function FinancialYear() As String
        ' January to March still belong to the year that began the previous April, so start is the
        ' previous calendar year. The result is the last two digits of start followed by those of
        ' start+1: a start year ending in 31 gives "3132".
        Dim start = If(Today.Month <= 3, Today.Year - 1, Today.Year)
        Return CStr(start).Substring(2, 2) & CStr(start + 1).Substring(2, 2)
    End Function

    <Fact>
    Public Sub New_company_is_restored_from_the_template_and_its_details_saved()
        Dim template = SqlStandIn.NewCompany("CH_BASE")
        Dim main = App.Main()
        ' App.Main starts the window only once per run, so a login left over from an earlier test
        ' is ended here.
        If main.Menu_Logout.Visibility = BarItemVisibility.Always Then App.Click(main.Menu_Logout)
        ' Logged out at start, no connection string in use: the user first saves a connection profile for the server.
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "Sqlcompany.telvirix"))
        SelnoNix.My.MySettings.Default.ConnectionString = ""
        Dialogs.Clear()
        Dialogs.Answer("Stored Successfully", "OK")
        ' Fills the same eight values, in the same order, that Session.SaveProfile writes to the
        ' profile file, with the master database here.
        OnForm(Of SelnoNix.Connection)(
            Sub(c)
                c.Connectiontxt.Text = "Shop"
                c.Servernametxt.Text = "127.0.0.1"
                c.Databasetxt.Text = "master"
                c.Authendicationtxt.Text = "SQL"
                c.IDtxt.Text = SqlStandIn.User
                c.Passwordtxt.Text = SqlStandIn.Password
                c.Companytxt.Text = "SelnoNix"
                c.Timeouttxt.Text = "30"
                c.btnShow.PerformClick()
                ' btnShow stores the profile, and its "Stored Successfully" box is answered by the
                ' reply registered above; Cancel then closes the dialog.
                c.Cancel_Button.PerformClick()
            End Sub)
        ' Every handler must be registered before this click, because the click shows the dialog
        ' modally and only returns once it has closed.
        App.Click(main.Menu_Connection)
        Assert.Equal("", String.Join(vbLf, Faults))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored Successfully"))
        ' Collects the server names that the Logon_Search list offers. The profile file was
        ' deleted above, so the profile saved through Connection is the only one.
        Dim listed As New List(Of String)
        Dim folder = IO.Path.GetTempPath()
        ' BTN_COMPANY raises two more dialogs, the server list and the folder picker, so their
        ' handlers are registered inside this handler before the button is pressed.
        OnForm(Of SelnoNix.frmCOMPANY)(
            Sub(f)
                f.NameTxt.Text = "Sri Lakshmi Jewellers"
                f.ShortNameTxt.Text = "SLJ New"
                f.CityTxt.Text = "Madurai"
                f.Mobile1Txt.Text = "9876543210"
                ' The folder for the data files from the folder dialog.
                ' The server is picked from the list of servers (here those of the saved profiles).
                OnForm(Of SelnoNix.Logon_Search)(
                    Sub(s)
                        For Each r As DataGridViewRow In s.dgv.Rows
                            listed.Add(CStr(r.Cells(0).Value))
                        Next
                        s.dgv.CurrentCell = s.dgv.Rows(listed.IndexOf("127.0.0.1")).Cells(0)
                        s.btnOk.PerformClick()
                    End Sub, Function(s) Not s.Timer1.Enabled)
                ' The folder picker is not a form of the program, so it is matched on any Form
                ' whose type name or title mentions Folder. Its OK button is found with any "&"
                ' removed from its text, so "&OK" also matches.
                OnForm(Of Form)(
                    Sub(d)
                        Dim ok = AllControls(d).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK")
                        ok.PerformClick()
                    End Sub, Function(d) d.GetType().Name.Contains("Folder") OrElse d.Text.Contains("Folder"))
                f.BTN_COMPANY.PerformClick()
                ' Closes the company window if it is still open after the save, so the modal call
                ' behind Menu_NewCompany returns.
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.Menu_NewCompany)
        Assert.Equal("", String.Join(vbLf, Faults))
        Dim db = "SLJNew" & FinancialYear()
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("PROCESS COMPLETED"))
        Assert.Equal("Sri Lakshmi Jewellers", SqlStandIn.Scalar(db, "Select Name From Master_Company Where ID=1"))
        Assert.Equal("Madurai", SqlStandIn.Scalar(db, "Select City From Master_Company Where ID=1"))
        Assert.Equal("SLJNew", SqlStandIn.Scalar(db, "Select Shortname From Master_Company Where ID=1"))
        ' A template table came with it: the ADMIN user.
        Assert.Equal("admin", SqlStandIn.Scalar(db, "Select Password From Master_User Where Name='ADMIN'"))
        ' Exactly one server is listed, the one from the profile saved at the start of this test.
        Assert.Equal({"127.0.0.1"}, listed.ToArray())
        ' The new company takes a login as ADMIN on the trial path, shows its pages and logs out.
        LoginTo(db)
        Assert.Equal("ADMIN", main.Username.Caption)
        Assert.True(main.RBN_SALES.Visible)
        Assert.True(main.RBN_ACCOUNT.Visible)
        App.Click(main.Menu_Logout)
        ' After logout the Logout item is hidden again, the state the next test's App.Main check
        ' relies on.
        Assert.Equal(BarItemVisibility.Never, main.Menu_Logout.Visibility)
    End Sub

    ''' <summary>
    ''' Each case leaves one field empty. An empty short name must give the database-name message,
    ''' and an empty name must give the name message.
    ''' </summary>
    <Theory>
    <InlineData("", "Sri Lakshmi Jewellers", "Please need databasename")>
    <InlineData("SLJ", "", "Please need name")>
    Public Sub New_company_needs_a_short_name_and_a_name(shortName As String, name As String, message As String)
        Dim main = App.Main()
        If main.Menu_Logout.Visibility = BarItemVisibility.Always Then App.Click(main.Menu_Logout)
        Dialogs.Clear()
        Dim searched = False
        ' This handler only sets the flag, so searched is true only if the server list was opened
        ' at all.
        OnForm(Of SelnoNix.Logon_Search)(Sub(s) searched = True)
        OnForm(Of SelnoNix.frmCOMPANY)(
            Sub(f)
                f.NameTxt.Text = name
                f.ShortNameTxt.Text = shortName
                ' After the refusal the company window stays open; the Finally in OnForm closes it
                ' because it is visible and modal.
                f.BTN_COMPANY.PerformClick()
            End Sub)
        App.Click(main.Menu_NewCompany)
        Assert.Equal("", String.Join(vbLf, Faults))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains(message))
        ' Refused before any server is asked for.
        Assert.False(searched)
        Dialogs.Clear()
    End Sub

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        ' Depth-first and lazy: each child control comes first, then all of its descendants, down
        ' to any depth.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    <Fact>
    Public Sub Company_details_are_saved_to_company_1()
        Dim db = SqlStandIn.NewCompany("CH_EDIT")
        Dim main = LoginTo(db)
        Dialogs.Clear()
        ' The company's logo is picked in its window and saved; the edit below of its other details keeps it.
        Dim logo = IO.Path.Combine(IO.Path.GetTempPath(), "logo-" & Guid.NewGuid().ToString("N") & ".png")
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        OnForm(Of SelnoNix.frmCOMPANY)(
            Sub(f)
                ' The file-dialog answer is registered before TImage is clicked, because that
                ' click opens the dialog. TImage is clicked through the protected OnClick, as
                ' ClickControl does.
                TaxBackupPrintTests.AnswerFileDialog(logo)
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.TImage, {EventArgs.Empty})
                f.BTN_COMPANY.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.Menu_Company)
        Dim loadedName = ""
        OnForm(Of SelnoNix.frmCOMPANY)(
            Sub(f)
                loadedName = f.NameTxt.Text
                f.Address1Txt.Text = "12 East Masi Street"
                f.CityTxt.Text = "O'Madurai"
                f.Prefixtxt.Text = "EM"
                f.BTN_COMPANY.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.Menu_Company)
        Assert.Equal("", String.Join(vbLf, Faults))
        Assert.Equal(CStr(SqlStandIn.Scalar(db, "Select Name From Master_Company Where ID=1")), loadedName)
        Assert.Equal("12 East Masi Street", SqlStandIn.Scalar(db, "Select Address1 From Master_Company Where ID=1"))
        Assert.Equal("O'Madurai", SqlStandIn.Scalar(db, "Select City From Master_Company Where ID=1"))
        Assert.Equal("EM", SqlStandIn.Scalar(db, "Select Prefix From Master_Company Where ID=1"))
        ' TryCast gives Nothing if the column does not hold a byte array, and the assertion then
        ' fails instead of throwing.
        Assert.Equal(IO.File.ReadAllBytes(logo), TryCast(SqlStandIn.Scalar(db, "Select Image From Master_Company Where ID=1"), Byte()))
        IO.File.Delete(logo)
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("PROCESS COMPLETED"))
    End Sub

    <Fact>
    Public Sub User_type_with_fewer_rights_sees_only_the_granted_page_group_and_item()
        Dim db = SqlStandIn.NewCompany("CH_RIGHTS")
        Dim main = LoginTo(db)
        Dialogs.Clear()
        ' Two replies are registered ahead of time, one for the user-type save and one for the
        ' rights save, since both boxes appear during the same Menu_Users click.
        Dialogs.Answer("User Updated", "OK")
        Dialogs.Answer("Stored successfully", "OK")
        Dim granted As New List(Of String)
        OnForm(Of SelnoNix.frmUsers)(
            Sub(users)
                ' A new user type through the type dialog.
                OnForm(Of SelnoNix.MASTER_USERRIGHTS)(
                    Sub(t)
                        t.NameTxt.Text = "CASHIER"
                        t.DescriptionTxt.Text = "Counter"
                        t.OK_Button.PerformClick()
                    End Sub)
                users.TabControl1.SelectedTab = users.USERTYPETAB
                users.BTN_USERTYPE.PerformClick()
                ' Finds the grid row of the new type by its UR_USERTYPE value. First throws if the
                ' type was not added, and that ends up in Faults.
                Dim row = users.UR_DGV.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("UR_USERTYPE").Value) = "CASHIER").Index
                ' Its rights: the Sales page, its invoice group and the Sales Invoice item only.
                OnForm(Of SelnoNix.USERRIGHTS)(
                    Sub(r)
                        ' The type is chosen in the combo before any node is checked, so the
                        ' checks belong to CASHIER.
                        r.TXTUSERTYPE.SelectedIndex = r.TXTUSERTYPE.Items.IndexOf("CASHIER")
                        For Each key In {"05", "05_1", "05_1_01"}
                            Dim node = r.TreeView1.Nodes.Find(key, True).First()
                            node.Checked = True
                            granted.Add(node.Text)
                        Next
                        r.BTN_OK.PerformClick()
                        r.Close()
                    End Sub)
                ' Clicking the UR_RIGHTS cell of the CASHIER row opens the USERRIGHTS dialog whose
                ' handler is registered above.
                ClickCell(users.UR_DGV, row, "UR_RIGHTS")
                users.Close()
            End Sub)
        App.Click(main.Menu_Users)
        Assert.Equal("", String.Join(vbLf, Faults))
        ' One User_Rights row for each checked node, three in all. CLng is used because the Count
        ' value may not come back as a Long.
        Assert.Equal(3L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From User_Rights Where USERTYPE=(Select ID From Master_UserRights Where Name='CASHIER') And Company=1")))
        Assert.Equal({"RBN_SALES", "RPG_SALES_INVOICE", "SI_SALES_INVOICE"}, granted.ToArray())
        ' The user itself, as frmUserinfo inserts it (no menu reaches that dialog).
        SqlStandIn.Scalar(db, "Insert Into Master_User(Name,UserType,Account,Password,Menuoption,Userprefix) Values('RAVI','CASHIER','0','ravi1','0','')")

        ' Logs out of ADMIN and back in as RAVI, so the ribbon below is built from the CASHIER
        ' rights.
        LoginTo(db, "RAVI", "ravi1")
        Assert.Equal("RAVI", main.Username.Caption)
        Assert.True(main.RBN_SALES.Visible)
        Assert.False(main.RBN_ACCOUNT.Visible)
        Assert.False(main.RBN_PRODUCT.Visible)
        Assert.True(main.RPG_SALES_INVOICE.Visible)
        Assert.False(main.RPG_SALES_INFO.Visible)
        Assert.Equal(BarItemVisibility.Always, main.SI_SALES_INVOICE.Visibility)
        Assert.Equal(BarItemVisibility.Never, main.SI_SALESRETURN_INVOICE.Visibility)
        App.Click(main.Menu_Logout)
    End Sub

    <Fact>
    Public Sub Home_tiles_show_todays_sales_credit_and_receivable()
        Dim db = SqlStandIn.NewCompany("CH_HOME")
        ' Formatted as yyyy-MM-dd so the date can go straight into the SQL literal.
        Dim today = Format(Date.Today, "yyyy-MM-dd")
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,Phone1,Debit_OLD) Values('Kumar',3,'Customers','9000000001',500)")
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,Phone1,Credit_OLD) Values('Supplier A',4,'Suppliers','9000000002',200)")
        Dim kumar = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='Kumar'"))
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount,Credit) Values('S1','" & today & "'," & kumar & ",1250.50,250)")
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount) Values('S2','" & today & "',37,100)")
        ' Bill S0 is dated in the past, so its 999 must not appear in today's tiles.
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount) Values('S0','2020-01-01',37,999)")
        Dim main = LoginTo(db)
        Dim h = Home(main)
        ' Elements(1) is the tile's value text, and Val reads its leading number. Today's sales
        ' are 1250.50 plus 100, giving 1350.5; S0 is excluded.
        Assert.Equal(1350.5, Val(h.TI_Sales.Elements(1).Text))
        Assert.Equal(1250.5, Val(h.TI_Credit.Elements(1).Text))
        Assert.Equal(750.0, Val(h.TI_Receivable.Elements(1).Text))
        Assert.Equal(200.0, Val(h.TI_Payable.Elements(1).Text))
    End Sub

    <Fact>
    Public Sub Receivable_tile_lists_balances_and_opens_the_ledger()
        Dim db = SqlStandIn.NewCompany("CH_RECV")
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Parent,Phone1,Debit_OLD) Values('Kumar',3,'Customers','9000000001',500)")
        Dim kumar = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='Kumar'"))
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount,Credit) Values('S1','" & Format(Date.Today, "yyyy-MM-dd") & "'," & kumar & ",300,300)")
        Dim main = LoginTo(db)
        Dim rows As New List(Of String)
        Dim ledger As New List(Of String), lastMonth As New List(Of String), printed As New List(Of String)
        OnForm(Of SelnoNix.TELVIRIX_Balance_Dashboard)(
            Sub(d)
                For Each r As DataGridViewRow In d.DGV.Rows
                    rows.Add(r.Cells(d.CustomerName.Name).Value & "|" & r.Cells(d.Balance.Name).Value)
                Next
                ' Kumar's row index is taken before the ledger handler is registered, so the cell
                ' click below can target it.
                Dim kr = d.DGV.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(d.CustomerName.Name).Value) = "Kumar").Index
                OnForm(Of SelnoNix.frmLedger)(
                    Sub(l)
                        Dim t = DirectCast(l.GRID.DataSource, DataTable)
                        For Each r As DataRow In t.Rows
                            ' Appending "" turns a DBNull Debit or Balance into an empty string,
                            ' which Val reads as 0.
                            ledger.Add(r("Description") & "|" & Val(r("Debit") & "") & "|" & Val(r("Balance") & ""))
                        Next
                        ' Last month only: the opening balance line alone; then printed to the preview.
                        l.tfromdate.Value = Today.AddDays(1 - Today.Day).AddMonths(-1)
                        l.ttodate.Value = Today.AddDays(-Today.Day)
                        ClickControl(l.Button1)
                        For Each r As DataRow In DirectCast(l.GRID.DataSource, DataTable).Rows
                            lastMonth.Add(r("Description") & "|" & Val(r("Balance") & ""))
                        Next
                        ClickControl(l.BTN_Print)
                        ' The preview is found by its title. Its Lines property is read late-bound
                        ' through CallByName, since the form is held only as a Form.
                        Dim p = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Text = "Print Preview")
                        printed.AddRange(DirectCast(CallByName(p, "Lines", CallType.Get), String()))
                        p.Close()
                        l.Close()
                    End Sub)
                ' A click on the View cell of Kumar's row is what opens the ledger for him.
                ClickCell(d.DGV, kr, d.View.Name)
                d.Close()
            End Sub)
        ' The tile's item click opens the balance dashboard, whose handler was registered above.
        Home(main).TI_Receivable.PerformItemClick()
        Assert.Equal("", String.Join(vbLf, Faults))
        ' A Customers group row appears with an empty balance, since a Nothing cell value
        ' concatenates as an empty string.
        Assert.Contains("Customers|", rows)
        Assert.Contains(rows, Function(r) r.StartsWith("Kumar|") AndAlso Val(r.Split("|"c)(1)) = 800)
        ' Opening balance line, then this month's credit sale.
        Assert.Equal(2, ledger.Count)
        Assert.StartsWith("OPENING BALANCE", ledger(0))
        Assert.Equal(500.0, Val(ledger(0).Split("|"c)(2)))
        Assert.Equal(300.0, Val(ledger(1).Split("|"c)(1)))
        ' The balance runs on: 500 brought forward and the 300 sale make 800.
        Assert.Equal(800.0, Val(ledger(1).Split("|"c)(2)))
        Assert.Equal({"OPENING BALANCE : RS.|500"}, lastMonth.ToArray())
        Assert.Contains(printed, Function(x) x.Contains("OPENING BALANCE") AndAlso x.Contains("500"))
    End Sub

    ''' <summary>Raises a control's Click as the mouse does (labels used as buttons).</summary>
    Private Shared Sub ClickControl(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Credit_tile_lists_todays_credit_bills()
        Dim db = SqlStandIn.NewCompany("CH_SHORT")
        SqlStandIn.Scalar(db, "Insert Into Master_Account(Name,AccountType,Phone1) Values('Kumar',3,'9000000001')")
        Dim kumar = CLng(SqlStandIn.Scalar(db, "Select ID From Master_Account Where Name='Kumar'"))
        ' S7 has no Credit value set, yet the next assertions expect it listed with its 450 net
        ' amount.
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount) Values('S7','" & Format(Date.Today, "yyyy-MM-dd") & "'," & kumar & ",450)")
        Dim main = LoginTo(db)
        Dim rows As New List(Of String)
        OnForm(Of SelnoNix.TELVIRIX_Short_Report)(
            Sub(d)
                For Each r As DataGridViewRow In d.DGV.Rows
                    rows.Add(r.Cells(d.CustomerName.Name).Value & "|" & r.Cells(d.Contact.Name).Value & "|" & r.Cells(d.VNo.Name).Value & "|" & Val(r.Cells(d.Amount.Name).Value & ""))
                Next
                d.Close()
            End Sub)
        Home(main).TI_Credit.PerformItemClick()
        Assert.Equal("", String.Join(vbLf, Faults))
        ' Exactly one row is expected, combining the account name, phone, bill number and amount.
        Assert.Equal({"Kumar|9000000001|S7|450"}, rows.ToArray())
    End Sub

    <Fact>
    Public Sub Sales_chart_tile_draws_sales_by_month()
        Dim db = SqlStandIn.NewCompany("CH_CHART")
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount) Values('S1','2026-03-05',37,100)")
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount) Values('S2','2026-03-20',37,50)")
        SqlStandIn.Scalar(db, "Insert Into Sales_Header(VNo,Date,Account,NetAmount) Values('S3','2026-04-02',37,70)")
        Dim main = LoginTo(db)
        Dim points As New List(Of String)
        OnForm(Of SelnoNix.frmChart)(
            Sub(c)
                c.ComboBoxEdit1.SelectedItem = "Yearly"
                ' Choosing Yearly first makes Monthly a real change whatever the starting
                ' selection, so the monthly series is drawn.
                c.ComboBoxEdit1.SelectedItem = "Monthly"
                For Each s As DevExpress.XtraCharts.Series In c.ChartControl1.Series
                    For Each p As DevExpress.XtraCharts.SeriesPoint In s.Points
                        points.Add(p.Argument & "=" & p.Values(0))
                    Next
                Next
                c.Close()
            End Sub)
        Home(main).TI_SalesChart.PerformItemClick()
        Assert.Equal("", String.Join(vbLf, Faults))
        ' The two March bills add up to 100 + 50 = 150, and April holds the single 70.
        Assert.Equal({"March=150", "April=70"}, points.ToArray())
    End Sub

    <Fact>
    Public Sub Gold_rate_is_updated_from_the_home_tile()
        Dim db = SqlStandIn.NewCompany("CH_GOLD")
        Dim main = LoginTo(db)
        Dim h = Home(main)
        OnForm(Of SelnoNix.frmGOLD_Update)(
            Sub(g)
                g.LGOLD.Text = "6850.50"
                g.Gold22.Text = "7200"
                g.LSilver.Text = "92 per g"
                g.PAWN_MONTHLY_INTEREST.Text = "1.5"
                g.Button1.PerformClick()
            End Sub)
        h.Ornament.PerformItemClick()
        Assert.Equal("", String.Join(vbLf, Faults))
        Assert.Equal(6850.5, Val(SqlStandIn.Scalar(db, "Select Value1 From General_Settings Where DESCRIPTION='Gold'")))
        Assert.Equal(7200.0, Val(SqlStandIn.Scalar(db, "Select Value2 From General_Settings Where DESCRIPTION='Gold'")))
        Assert.Equal(92.0, Val(SqlStandIn.Scalar(db, "Select Value1 From General_Settings Where DESCRIPTION='Silver'")))
        Assert.Equal(1.5, Val(SqlStandIn.Scalar(db, "Select Value1 From General_Settings Where DESCRIPTION='PAWN_INTEREST'")))
        ' The tile shows the Value1 gold rate as a number, so "6850.50" appears as 6850.5 after
        ' the "22 Ct:" label.
        Assert.Equal("22 Ct:6850.5", h.Ornament.Elements(0).Text)
    End Sub

End Class
