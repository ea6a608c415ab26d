Imports DevExpress.XtraBars
Imports System.Reflection

''' <summary>Account masters, vouchers and settings, run from the main window as a user runs them.</summary>
Public Class AccountsTests
    Implements IDisposable

    ''' <summary>
    ''' Shared by every instance, so the company is created for the first test constructed in the
    ''' process and each later test of the class works in the same database; nothing here removes
    ''' rows between tests, which is why each test gives its accounts names of its own.
    ''' </summary>
    Private Shared db As String
    ''' <summary>
    ''' The application's main window, from App.Main(); the tests open every window through its
    ''' ribbon and menu items.
    ''' </summary>
    Private ReadOnly main As SelnoNix.MAINFORM

    ''' <summary>
    ''' A fresh instance is made for each test: it makes sure the shared company exists, logs in
    ''' again only when needed, and empties the dialog script so handlers or answers left by an
    ''' earlier test cannot fire.
    ''' </summary>
    Public Sub New()
        If db Is Nothing Then
            ' A stand-in left running by an earlier run answers on the port although ours did not start.
            Try
                db = SqlStandIn.NewCompany("ACCOUNTS5")
            Catch ex As Exception When ex.Message.Contains("did not start")
                ' This second attempt has no guard, so if it also fails the exception leaves the
                ' constructor and the test fails before it runs.
                db = SqlStandIn.NewCompany("ACCOUNTS5")
            End Try
        End If
        main = App.Main()
        ' The session counts as still usable only if the logout item is fully shown and the saved
        ' connection string contains this company's name; the user test logs into another company,
        ' and such a login fails the second condition.
        If main.Menu_Logout.Visibility <> BarItemVisibility.Always OrElse
           Not SelnoNix.My.MySettings.Default.ConnectionString.Contains(db) Then
            Session.Login(db, "ADMIN", "admin")
        End If
        Dialogs.Clear()
    End Sub

    ''' <summary>
    ''' Closes every open child window and pumps so the closing runs; each test then starts with an
    ''' empty document area, and Child cannot pick up a window left by an earlier test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
        ' iteration.
        For Each f In main.MdiChildren
            f.Close()
        Next
        App.Pump()
        Dialogs.Clear()
    End Sub

    ''' <summary>
    ''' Pumps first so a window opened by the preceding click has been created and attached; Last
    ''' throws InvalidOperationException when no child of type T is open, so a call whose result is
    ''' unused still checks that the window opened.
    ''' </summary>
    Private Function Child(Of T As Form)() As T
        App.Pump()
        Return main.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>A control of a form by its name, private or not.</summary>
    Private Shared Function Ctl(Of T)(f As Object, name As String) As T
        ' Looks for a property first, then for the field behind it: a WithEvents control in Visual
        ' Basic is a property backed by a field named with a leading underscore. If neither
        ' exists, GetField gives Nothing and the call fails with NullReferenceException; CType
        ' fails if the value is not a T.
        Dim fl = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p = f.GetType().GetProperty(name, fl)
        If p IsNot Nothing Then Return CType(p.GetValue(f), T)
        Return CType(f.GetType().GetField("_" & name, fl).GetValue(f), T)
    End Function

    ''' <summary>Clicks any control as the mouse does.</summary>
    Private Shared Sub Press(c As Object)
        ' Invoking the protected OnClick raises Click directly and skips the checks
        ' Button.PerformClick makes, so even a disabled or hidden control gets the click; anything
        ' that is neither a ToolStripItem nor a Control makes Invoke throw.
        If TypeOf c Is ToolStripItem Then
            DirectCast(c, ToolStripItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        End If
        App.Pump()
    End Sub

    ''' <summary>Types a value into a grid cell as the user does: edit, type, leave.</summary>
    Private Shared Sub TypeCell(g As DataGridView, row As Integer, col As Integer, text As String)
        ' Making the cell current first means BeginEdit opens that cell, and True selects its
        ' whole text so the typed text replaces it. EditingControl is Nothing for a read-only
        ' cell, which would fail the line after. EndEdit commits the text as the cell's value, and
        ' the pumps between the steps let the grid's handlers run in the order a user's edit would
        ' trigger them.
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        App.Pump()
        g.EditingControl.Text = text
        App.Pump()
        g.EndEdit()
        App.Pump()
    End Sub

    ''' <summary>
    ''' Runs one query against the shared company and returns what SqlStandIn.Scalar gives for it;
    ''' callers build the SQL by joining text and use it mostly to read back what the windows
    ''' stored.
    ''' </summary>
    Private Function Q(sql As String) As Object
        Return SqlStandIn.Scalar(db, sql)
    End Function

    ''' <summary>
    ''' Finds the method by name and by the exact runtime type of e, so OnKeyDown binds to its
    ''' KeyEventArgs overload; because NonPublic is given, protected methods inherited from Control
    ''' are found too. The method is called straight, so no message routing, key preview or enabled
    ''' check takes part.
    ''' </summary>
    Private Shared Sub Raise(c As Object, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        App.Pump()
    End Sub

    ''' <summary>
    ''' Raises only KeyDown, with no KeyPress, KeyUp or ProcessCmdKey step, so only a KeyDown
    ''' handler of this very control sees the key; called on a form, it reaches the form's own
    ''' handler whatever KeyPreview is set to.
    ''' </summary>
    Private Shared Sub Key(c As Control, k As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>Types text in the search dialog and takes the first row with Enter.</summary>
    Private Shared Sub Pick(search As SelnoNix.frmSEARCHDIALOG, text As String)
        search.SEARCHTXT.Text = text
        ' The pump lets whatever the text change started finish before Enter is raised, so Enter
        ' acts on the dialog as it stands for the full text.
        App.Pump()
        Key(search.SEARCHTXT, Keys.Enter)
    End Sub

    ''' <summary>Types the start of an account's name in a new line and takes it with Tab, or with Down into the
    ''' list and Enter on the listed account named choice; then types the amount in the given column.</summary>
    Private Shared Sub EntryLine(f As SelnoNix.MASTER_Accountentry, text As String, choice As String, col As Integer, amount As String)
        Dim g As DataGridView = f.PGrid
        ' NewRowIndex is read once, before typing: once the blank row is edited the grid appends
        ' another blank row below it, and the amount has to go into the row whose account was just
        ' chosen.
        Dim row = g.NewRowIndex
        g.CurrentCell = g.Rows(row).Cells(f.ACCOUNT.Index)
        g.BeginEdit(True)
        App.Pump()
        g.EditingControl.Text = text
        App.Pump()
        If choice = "" Then
            ' Tab is a dialog key: the editing box hands it to the grid.
            GetType(Control).GetMethod("ProcessDialogKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(g.EditingControl, {Keys.Tab})
            App.Pump()
        Else
            ' The grid asks the editing box whether it wants Down; the box moves into the list.
            DirectCast(g.EditingControl, IDataGridViewEditingControl).EditingControlWantsInputKey(Keys.Down, False)
            App.Pump()
            ' The row is matched on the exact text of its Name cell; First throws if the list does
            ' not hold that account, so the test fails at this step.
            f.CGRID.CurrentCell = f.CGRID.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("Name").Value) = choice).Cells("Name")
            Key(f.CGRID, Keys.Enter)
        End If
        ' The amount goes into the same captured row, in the Debit or Credit column the caller
        ' passes.
        TypeCell(g, row, col, amount)
    End Sub

    ''' <summary>An account of the given type, as the customer window stores one; returns its ID.</summary>
    Private Function Account(name As String, type As Integer) As Long
        ' Writes the row straight into Master_Account without the customer window, then reads its
        ' ID back by Name, which relies on the name being unique in the shared company.
        Q("Insert Into Master_Account(Name,Fullname,Parent,Root,Child,PartyType,AccountType,IsGroup,Company) Values(N'" & name & "',N'" & name & "','SUNDRY DEBTORS','CUSTOMER',N'" & name & "','CUSTOMER'," & type & ",0,1)")
        Return Convert.ToInt64(Q("Select ID From Master_Account Where Name=N'" & name & "'"))
    End Function

    <Fact>
    Public Sub Customer_is_saved_and_found_again_in_the_list()
        ' A new 4 by 4 PNG under a unique name stands for the picked photo; comparing the stored
        ' Image bytes with the file's bytes checks that the file is kept byte for byte, not
        ' redrawn or re-encoded.
        Dim photo = IO.Path.Combine(IO.Path.GetTempPath(), "ravi-" & Guid.NewGuid().ToString("N") & ".png")
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        App.Click(main.AC_CUSTOMER)
        Dim list = Child(Of SelnoNix.frmMastercustomer)()
        ' The handler is set before the click that opens the add window and fills that window in
        ' when it shows.
        Dialogs.OnDialog(Of SelnoNix.frmAddCustomer)(
            Sub(f)
                f.Fullnametxt.Text = "RAVI KUMAR"
                f.CityTxt.Text = "MADURAI"
                f.Phone1txt.Text = "9876543210"
                ' A photo, as the picker leaves it: shown from the file, whose path is in Tag.
                f.TImage.ImageLocation = photo
                f.TImage.Tag = photo
                f.OK_Button.PerformClick()
                ' If OK leaves the window open, for example because a field is refused, the window
                ' is closed so New returns and the asserts below report the failure.
                If f.Visible Then f.Close()
            End Sub)
        Press(list.BTN_Newaccount)
        Assert.Equal("MADURAI", CStr(Q("Select City From Master_Account Where Fullname='RAVI KUMAR' And AccountType=3")))
        Assert.Equal(IO.File.ReadAllBytes(photo), TryCast(Q("Select Image From Master_Account Where Fullname='RAVI KUMAR'"), Byte()))
        IO.File.Delete(photo)
        Assert.Equal("SUNDRY DEBTORS", CStr(Q("Select Parent From Master_Account Where Fullname='RAVI KUMAR'")))
        ' The first cell only has to start with the name, so text after the name in that cell
        ' still passes.
        Assert.Contains(Ctl(Of DataGridView)(list, "DGV").Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value).StartsWith("RAVI KUMAR"))
    End Sub

    ''' <summary>
    ''' The first frmAccount handler is set before the ribbon click and answers the type prompt; the
    ''' second is set only once the list window is open, so it serves the window that New opens.
    ''' </summary>
    <Fact>
    Public Sub General_account_is_added_under_the_chosen_type()
        ' The window asks first for the account type, then New adds an account of that type.
        Dialogs.OnDialog(Of SelnoNix.frmAccount)(
            Sub(f)
                f.Parenttxt.Text = "BANK"
                f.OK_Button.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.AC_GENERALACCOUNT)
        Dim list = Child(Of SelnoNix.frmMasteraccount)()
        Dialogs.OnDialog(Of SelnoNix.frmAccount)(
            Sub(f)
                f.Nametxt.Text = "SBI CURRENT"
                f.OK_Button.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        Press(list.BTN_Newaccount)
        ' With BANK chosen as the type, the account must be stored with AccountType 5, Root BANK
        ' and Parent BANK ACCOUNTS.
        Assert.Equal(5L, Convert.ToInt64(Q("Select AccountType From Master_Account Where Name='SBI CURRENT'")))
        Assert.Equal("BANK", CStr(Q("Select Root From Master_Account Where Name='SBI CURRENT'")))
        Assert.Equal("BANK ACCOUNTS", CStr(Q("Select Parent From Master_Account Where Name='SBI CURRENT'")))
    End Sub

    <Fact>
    Public Sub Daily_entry_is_saved_for_the_day()
        App.Click(main.AC_DAYBOOK_ENTRY)
        Dim f = Child(Of SelnoNix.DAYBOOKENTRY)()
        Press(f.BTNEdit)
        Dim g As DataGridView = f.Pgrid
        ' The account is taken from the lookup list of the typed start of its name.
        TypeCell(g, g.NewRowIndex, 0, "CAS")
        ' After the first cell the row is no longer the blank row, so the debit (column 1) and the
        ' text (column 3) go into row 0; this assumes no entry is already listed for today.
        TypeCell(g, 0, 1, "750")
        TypeCell(g, 0, 3, "TEA AND SNACKS")
        Press(f.BTNSave)
        ' The date is written as yyyy-MM-dd to match the Date column; the sum covers every entry
        ' dated today, so it is 750 only while no other test saves an entry for today's date.
        Dim day = Format(Date.Today, "yyyy-MM-dd")
        Assert.Equal(750.0, Convert.ToDouble(Q("Select Sum(Debit) From Daybook_Entry Where Date='" & day & "'")))
        ' The largest debit account of today's rows is CASH's ID only because this is the day's
        ' single entry; the typed CAS has to lead to CASH.
        Assert.Equal("CASH", CStr(Q("Select Name From Master_Account Where ID=(Select Max(Debitaccount) From Daybook_Entry Where Date='" & day & "')")))
    End Sub

    <Fact>
    Public Sub Typing_an_account_in_the_entry_grid_lists_matching_accounts()
        App.Click(main.AC_ACCOUNTSENTRY)
        Dim f = Child(Of SelnoNix.MASTER_Accountentry)()
        Dim g As DataGridView = f.PGrid
        g.CurrentCell = g.Rows(0).Cells(f.ACCOUNT.Index)
        g.BeginEdit(True)
        App.Pump()
        ' The account cell is edited through NoEnterEditingControl rather than the grid's default
        ' text box.
        Assert.IsType(Of SelnoNix.NoEnterEditingControl)(g.EditingControl)
        g.EditingControl.Text = "SALES"
        App.Pump()
        Assert.NotEmpty(f.CGRID.Rows)
        ' The edit is cancelled so the typed text is not committed as a row before Dispose closes
        ' the window.
        g.CancelEdit()
        App.Pump()
    End Sub

    <Fact>
    Public Sub Voucher_prefix_is_stored_for_a_sub_form()
        Dialogs.OnDialog(Of SelnoNix.VOUCHERPREFIX)(
            Sub(f)
                f.FormName.SelectedItem = "MELT RECEIPT"
                f.SUBFORM.SelectedIndex = 0
                f.DEFAULTPREFIX.Text = "MR"
                f.SUFFIX.Text = "/26"
                f.BTN_STORE.PerformClick()
                ' The window is closed whatever Store did, which lets the menu click that showed
                ' it return.
                f.Close()
            End Sub)
        App.Click(main.Menu_Voucherprefix)
        Assert.Equal("MR", CStr(Q("Select Defaultprefix From Settings_VoucherPrefix Where SubForm='MELT RECEIPT'")))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored successfully"))
    End Sub

    <Fact>
    Public Sub Printers_and_port_settings_are_stored()
        Dialogs.OnDialog(Of SelnoNix.PRINTERFORM)(
            Sub(f)
                f.PRINTER1.Text = "BILLPRINTER"
                f.BTNSAVE.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.BTNPrinters)
        ' Only the first comma-separated field of the printer file is checked: the typed printer
        ' name.
        Assert.StartsWith("BILLPRINTER,", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "PRINTER_NAME.TXT")))
        Dialogs.OnDialog(Of SelnoNix.PORT_SETTINGS)(
            Sub(f)
                f.OPTION1.Text = "9600"
                f.OPTION3.Text = "COM3"
                f.BTNSAVE.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.PortSettings)
        ' The port name goes to the application's settings, while the baud rate starts the line
        ' written to PORT_NAME.TXT.
        Assert.Equal("COM3", SelnoNix.My.MySettings.Default.PortName)
        Assert.StartsWith("9600,", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "PORT_NAME.TXT")))
    End Sub

    <Fact>
    Public Sub Other_account_windows_open_from_the_ribbon()
        App.Click(main.AC_OPENING_BALANCE)
        ' Child throws when the window is not open, so each call checks that its ribbon item
        ' opened the expected window.
        Child(Of SelnoNix.Form3)()
        App.Click(main.AC_Ornament_Stock_Accounts)
        Child(Of SelnoNix.Master_Ledgeraccount)()
        App.Click(main.AC_WHOLE_SALES)
        Child(Of SelnoNix.frmWholesale)()
        App.Click(main.AC_ACCOUNTSENTRY)
        Child(Of SelnoNix.MASTER_Accountentry)()
        Dialogs.OnDialog(Of SelnoNix.frmGENERALOPTION)(Sub(f) f.Close())
        App.Click(main.Menu_GeneralOption)
        ' Searching for rror catches both Error and error in any message shown while the windows
        ' opened.
        Assert.DoesNotContain(Dialogs.Messages, Function(m) m.Contains("Exception") OrElse m.Contains("rror"))
    End Sub

    <Fact>
    Public Sub Cash_receipt_from_a_customer_is_saved_and_deleted()
        Dim cust = Account("MURUGAN STORES", 3)
        App.Click(main.AC_ACCOUNTSENTRY)
        Dim f = Child(Of SelnoNix.MASTER_Accountentry)()
        Dim g As DataGridView = f.PGrid
        ' The account is picked from the search list beside the grid, as the user clicks it.
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
        App.Pump()
        Dim cg As DataGridView = f.CGRID
        Dim r = cg.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("Name").Value) = "MURUGAN STORES").Index
        ' Invoking the protected OnCellClick raises CellClick for column 1 of the account's row,
        ' as a mouse click on that cell would.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(cg, {New DataGridViewCellEventArgs(1, r)})
        App.Pump()
        ' Row 0 is the line the click filled; the amount typed in column 2 has to become the
        ' line's credit and the header's debit, as the asserts below require.
        TypeCell(g, 0, 2, "1500")
        Press(f.BTNSave)
        ' The voucher number is read back by the party's ID rather than taken from the form.
        Dim vno = CStr(Q("Select Max(VNo) From Cash_Body Where Account='" & cust & "'"))
        ' On failure the message shows the form's status text and every dialog message, so the
        ' reason nothing was saved can be seen.
        Assert.False(String.IsNullOrEmpty(vno), f.LStatus.Text & String.Join("|", Dialogs.Messages))
        Assert.Equal(1500.0, Convert.ToDouble(Q("Select Debit From Cash_Header Where VNo='" & vno & "'")))
        Assert.Equal(1500.0, Convert.ToDouble(Q("Select Sum(Credit) From Cash_Body Where VNo='" & vno & "'")))
        ' Delete: find the voucher, give the admin password, confirm.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
            Sub(s)
                s.SEARCHTXT.Text = vno
                ' Setting DialogResult on a modal form closes it, so the search returns OK with
                ' the typed voucher number.
                s.DialogResult = DialogResult.OK
            End Sub)
        Press(f.BTNSearch)
        Dialogs.OnDialog(Of SelnoNix.PASSWORDFORM)(
            Sub(p)
                p.TextBox1.Text = "admin"
                p.OK_Button.PerformClick()
            End Sub)
        ' All three replies are set before Delete is pressed, in the order the delete asks for
        ' them: the password, the confirmation, then the notice; the two message boxes are
        ' answered by their text.
        Dialogs.Answer("Confirm To Delete", "Yes")
        Dialogs.Answer("Deleted Successfully", "OK")
        Press(f.BTNDELETE)
        ' Both tables have to lose every row of the voucher.
        Assert.Equal(0L, Convert.ToInt64(Q("Select Count(*) From Cash_Header Where VNo='" & vno & "'")))
        Assert.Equal(0L, Convert.ToInt64(Q("Select Count(*) From Cash_Body Where VNo='" & vno & "'")))
    End Sub

    <Fact>
    Public Sub Receipt_and_payment_typed_with_the_keys_reach_the_books_on_their_sides()
        Dim sakthi = Account("SAKTHI STORES", 3)
        Dim selvam = Account("SELVAM AGENCIES", 4)
        App.Click(main.AC_ACCOUNTSENTRY)
        Dim f = Child(Of SelnoNix.MASTER_Accountentry)()
        ' A receipt credits the parties, a payment debits them; each first line is taken with Tab, each second
        ' from the list.
        EntryLine(f, "SAK", "", f.Credit.Index, "1500")
        EntryLine(f, "S", "SELVAM AGENCIES", f.Credit.Index, "500")
        ' The voucher number is read from the form before saving; the payment lines are then typed
        ' straight into the same form and its number is read the same way.
        Dim receipt = f.TVNo.Text
        Press(f.BTNSave)
        EntryLine(f, "SAK", "", f.Debit.Index, "300")
        EntryLine(f, "S", "SELVAM AGENCIES", f.Debit.Index, "200")
        Dim payment = f.TVNo.Text
        Press(f.BTNSave)
        Assert.StartsWith("CV-", receipt)
        ' Fetches the lines one at a time by ID with OFFSET i; the expected strings end in a bar,
        ' so the third fetch must give nothing and the voucher must have exactly two lines, as in
        ' 12:0:1500|13:0:500|.
        Dim lines = Function(v As String) String.Join("|", Enumerable.Range(0, 3).Select(Function(i) Q("Select Convert(varchar(20),Account)+':'+Convert(varchar(20),Convert(int,Debit))+':'+Convert(varchar(20),Convert(int,Credit)) From Cash_Body Where VNo='" & v & "' Order By ID Offset " & i & " Rows Fetch Next 1 Rows Only")))
        Assert.Equal(sakthi & ":0:1500|" & selvam & ":0:500|", lines(receipt))
        Assert.Equal(sakthi & ":300:0|" & selvam & ":200:0|", lines(payment))
        ' The cash takes the side opposite its lines.
        Dim head = Function(v As String) CStr(Q("Select Type+':'+Convert(varchar(20),Convert(int,Debit))+':'+Convert(varchar(20),Convert(int,Credit)) From Cash_Header Where VNo='" & v & "'"))
        ' The receipt's cash takes the debit of 1500 + 500 = 2000, and the payment's cash takes
        ' the credit of 300 + 200 = 500.
        Assert.Equal("Cash:2000:0|Cash:0:500", head(receipt) & "|" & head(payment))
        ' The cash book takes the receipt in and the payment out, the day book the party's lines, the ledger both.
        Dim cash = Report(main.AC_CASH_BOOK).Rows.Cast(Of DataRow)()
        ' Single requires exactly one cash book row per voucher; the amounts come formatted with
        ' two decimals, as 2000.00.
        Assert.Equal("2000.00:0.00|0.00:500.00", String.Join("|", {receipt, payment}.Select(Function(v) cash.Where(Function(r) r("VNo").ToString() = v).Select(Function(r) r("Receipt") & ":" & r("Payment")).Single())))
        Dim day = Report(main.AC_DAYBOOK_SUMMARY).Rows.Cast(Of DataRow)().Single(Function(r) r("Particulars").ToString().Contains("SAKTHI STORES"))
        ' One summary row names SAKTHI STORES and carries both of its vouchers: the payment's 300
        ' as debit and the receipt's 1500 as credit.
        Assert.Equal("300.00:1500.00", day("Debit") & ":" & day("Credit"))
        Dim ledger = Report(main.AC_ACCOUNTLEDGER_CASH, "SAKTHI STORES").Rows.Cast(Of DataRow)()
        ' In the party's cash ledger the receipt stands on the credit side and the payment on the
        ' debit side.
        Assert.Equal("0.00:1500.00|300.00:0.00", String.Join("|", {receipt, payment}.Select(Function(v) ledger.Where(Function(r) r("VNo").ToString() = v).Select(Function(r) r("Debit") & ":" & r("Credit")).Single())))
        ' The payment found again shows its lines on their side.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
            Sub(s)
                s.SEARCHTXT.Text = payment
                s.DialogResult = DialogResult.OK
            End Sub)
        Press(f.BTNSearch)
        ' An empty credit cell shows as nothing after the colon, so 300: means a debit of 300 and
        ' no credit.
        Assert.Equal("300:|200:", String.Join("|", f.PGrid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(f.Debit.Index).Value & ":" & r.Cells(f.Credit.Index).Value)))
        ' Its reprint shows the lines' amounts.
        Dim t0 = Date.Now
        Press(f.BTNReprint)
        ' In the pattern, + allows any run of spaces between name and amount, and (.|\n)* spans
        ' line breaks, which . alone does not match.
        Assert.Matches("SAKTHI STORES +300(.|\n)*SELVAM AGENCIES +200", Printer.Printed(t0, "Bill No: " & payment).Single())
    End Sub

    <Theory>
    <InlineData("Receipt", 2500.0, 0.0)>
    <InlineData("Payment", 0.0, 2500.0)>
    Public Sub Ledger_account_cash_receipt_and_payment_are_saved_on_their_sides(button As String, debit As Double, credit As Double)
        ' The button's name ends the party name, so each case gets an account of its own in the
        ' shared company, where Account looks names up.
        Dim party = "LAKSHMI JEWELS " & button.ToUpper()
        Dim acc = Account(party, 3)
        App.Click(main.AC_Ornament_Stock_Accounts)
        Dim f = Child(Of SelnoNix.Master_Ledgeraccount)()
        ' F5 picks the party from the search list.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, party))
        ' F5 is raised on the form itself; the search handler set just above picks the party.
        Key(f, Keys.F5)
        ' The account label keeps the picked account's ID in its Tag; Val and then CLng turn that
        ' text into a number to compare.
        Assert.Equal(acc, CLng(Val(Ctl(Of Control)(f, "LAccount").Tag)))
        Dim vno = ""
        Dialogs.OnDialog(Of SelnoNix.frmLedgeraccount)(
            Sub(d)
                d.TMode.Text = "Cash"
                d.TAmount.Text = "2500"
                ' The number is read while the dialog is still open, before OK saves the voucher
                ' under it.
                vno = Ctl(Of Control)(d, "LVNo").Text
                d.Ok_btn.PerformClick()
                If d.Visible Then d.Close()
            End Sub)
        ' The button whose name is the case's, Receipt or Payment, is clicked through its OnClick.
        Raise(Ctl(Of Control)(f, button), "OnClick", EventArgs.Empty)
        Assert.StartsWith("AV-", vno)
        Assert.Equal(Format(Date.Today, "yyyy-MM-dd"), Format(Convert.ToDateTime(Q("Select Date From Cash_Header Where VNo='" & vno & "'")), "yyyy-MM-dd"))
        ' For Receipt the header must have debit 2500 and credit 0, for Payment the reverse; the
        ' party's line checked next must show the mirror image.
        Assert.Equal(debit & "|" & credit, Convert.ToDouble(Q("Select Debit From Cash_Header Where VNo='" & vno & "' And Contra='" & acc & "'")) & "|" & Convert.ToDouble(Q("Select Credit From Cash_Header Where VNo='" & vno & "'")))
        ' The party's line takes the other side.
        Assert.Equal(credit & "|" & debit, Convert.ToDouble(Q("Select Debit From Cash_Body Where VNo='" & vno & "' And Account='" & acc & "'")) & "|" & Convert.ToDouble(Q("Select Credit From Cash_Body Where VNo='" & vno & "'")))
    End Sub

    <Fact>
    Public Sub Ledger_account_cash_receipt_is_opened_again_and_its_amount_updated()
        Dim acc = Account("VINAYAGA TRADERS", 3)
        App.Click(main.AC_Ornament_Stock_Accounts)
        Dim f = Child(Of SelnoNix.Master_Ledgeraccount)()
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "VINAYAGA TRADERS"))
        Key(f, Keys.F5)
        Dim vno = ""
        Dialogs.OnDialog(Of SelnoNix.frmLedgeraccount)(
            Sub(d)
                d.TMode.Text = "Cash"
                d.TAmount.Text = "2500"
                vno = Ctl(Of Control)(d, "LVNo").Text
                d.Ok_btn.PerformClick()
                If d.Visible Then d.Close()
            End Sub)
        Raise(Ctl(Of Control)(f, "Receipt"), "OnClick", EventArgs.Empty)
        ' Edit on the receipt's row opens it with its amount; a new amount is saved over it.
        Dim shown = ""
        ' Set only after the first dialog has been used, this handler serves the window Edit
        ' opens: it records the amount shown, then types a new one.
        Dialogs.OnDialog(Of SelnoNix.frmLedgeraccount)(
            Sub(d)
                shown = d.TAmount.Text
                d.TAmount.Text = "3000"
                d.Ok_btn.PerformClick()
                If d.Visible Then d.Close()
            End Sub)
        Dialogs.Answer("Want You Update Details?", "Yes")
        Dim said = ""
        ' If a message box shows during the update its text is kept; the assert expects none,
        ' which leaves said empty.
        Dialogs.OnDialog(Of SelnoNix.Message_Box)(Sub(m)
                                                      said = m.Label1.Text
                                                      m.OK.PerformClick()
                                                  End Sub)
        Dim g = Ctl(Of DataGridView)(f, "DGV")
        Dim r = g.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("VNo").Value) = vno).Index
        ' Raising CellClick in the Edit column of the receipt's row opens the receipt, as a click
        ' on that cell would.
        Raise(g, "OnCellClick", New DataGridViewCellEventArgs(g.Columns("Edit").Index, r))
        ' Val keeps the check independent of formatting: 2500.00 and 2500 both give 2500.
        Assert.Equal("2500|", Val(shown) & "|" & said)
        Assert.Equal(3000.0, Convert.ToDouble(Q("Select Credit From Cash_Body Where VNo='" & vno & "' And Account='" & acc & "'")))
    End Sub

    <Fact>
    Public Sub Ledger_account_metal_receipt_stores_the_pure_weight_of_its_touch()
        Dim acc = Account("GANESH GOLDSMITH", 3)
        ' A tax made in the Tax window (Product Master's Tax button), which the receipt takes with its rate.
        Dim taxWindow = Sub(act As Action(Of SelnoNix.MASTER_TAX))
                            App.Click(main.PR_PRODUCT_MASTER)
                            Dim pm = Child(Of SelnoNix.Master_Product)()
                            Dialogs.OnDialog(Of SelnoNix.MASTER_TAX)(Sub(t)
                                                                          act(t)
                                                                          t.Close()
                                                                      End Sub)
                            Press(pm.BTN_Tax)
                            pm.Close()
                        End Sub
        taxWindow(Sub(t)
                      t.NameTxt.Text = "GST 1%"
                      t.RateTxt.Text = "1"
                      Press(t.BTNSave)
                  End Sub)
        App.Click(main.AC_Ornament_Stock_Accounts)
        Dim f = Child(Of SelnoNix.Master_Ledgeraccount)()
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "GANESH GOLDSMITH"))
        Key(f, Keys.F5)
        Dim vno = ""
        Dialogs.OnDialog(Of SelnoNix.frmLedgeraccount)(
            Sub(d)
                ' 22K is the purity whose touch, 91.6, the asserts below expect on the line.
                d.TPurity.SelectedItem = "22K"
                d.TGrossweight.Text = "10"
                d.TMeltloss.Text = "0.2"
                d.TCopper.Text = "0.3"
                d.TTax.SelectedItem = "GST 1%"
                d.TRate.Text = "5000"
                vno = Ctl(Of Control)(d, "LVNo").Text
                d.Ok_btn.PerformClick()
                If d.Visible Then d.Close()
            End Sub)
        Raise(Ctl(Of Control)(f, "PureRec"), "OnClick", EventArgs.Empty)
        ' (10 gross - 0.2 melt - 0.3 copper) x 91.6 touch / 100.
        Assert.Equal("91.6|8.702", Convert.ToDouble(Q("Select Touch From Cash_Body Where VNo='" & vno & "' And Account=" & acc)) & "|" & Convert.ToDouble(Q("Select NetWeight From Cash_Body Where VNo='" & vno & "'")))
        ' The party's gold balance and its gold ledger take the pure weight received on the credit side.
        Assert.Equal("8.702.Cr", Ctl(Of Control)(f, "LGold").Text)
        Dim r = Report(main.AC_ACCOUNTLEDGER_GOLD, "GANESH GOLDSMITH").Select("VNo='" & vno & "'").Single()
        ' The ledger keeps the net weight as 8.702 but shows the running balance with two
        ' decimals, as 8.70.Cr.
        Assert.Equal("8.702|8.70.Cr", CDec(r("NetWeight")).ToString("0.###") & "|" & r("Balance").ToString())
        ' With its tax deleted in the Tax window, the receipt opened again and saved keeps its rate, melt loss,
        ' copper and pure weight.
        Dialogs.Answer("Can I Delete IT?", "Yes")
        taxWindow(Sub(t)
                      Dim tree = Ctl(Of TreeView)(t, "TreeView")
                      ' The tax is found among the root node's children by its text; Single fails
                      ' if there are none or several.
                      tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "GST 1%")
                      App.Pump()
                      Press(t.BTNDELETE)
                  End Sub)
        ' Edit opens the receipt, which is saved again unchanged now that its tax no longer
        ' exists.
        Dialogs.OnDialog(Of SelnoNix.frmLedgeraccount)(Sub(d) d.Ok_btn.PerformClick())
        Dialogs.Answer("Want You Update Details?", "Yes")
        Dim g = Ctl(Of DataGridView)(f, "DGV")
        Raise(g, "OnCellClick", New DataGridViewCellEventArgs(g.Columns("Edit").Index, g.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("VNo").Value) = vno).Index))
        ' Reads each column back from the voucher's line: rate 5000, melt loss 0.2, copper 0.3 and
        ' pure weight 8.702 must all remain.
        Assert.Equal("5000|0.2|0.3|8.702", String.Join("|", {"Rate", "MeltLoss", "Copper", "NetWeight"}.Select(Function(c) Convert.ToDouble(Q("Select " & c & " From Cash_Body Where VNo='" & vno & "'")))))
    End Sub

    <Fact>
    Public Sub Whole_sales_settlement_is_saved_with_its_lines_and_keeps_the_trial_balance()
        Dim acc = Account("SRI BALAJI GOLD", 3)
        App.Click(main.AC_WHOLE_SALES)
        Dim f = Child(Of SelnoNix.frmWholesale)()
        ' F5 picks the party from the search list; the date is today's.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "SRI BALAJI GOLD"))
        Key(f, Keys.F5)
        Assert.Equal(acc, CLng(Val(Ctl(Of Control)(f, "LAccount").Tag)))
        ' The label shows the party's name and keeps its ID in the Tag.
        Assert.Equal("SRI BALAJI GOLD", Ctl(Of Control)(f, "LAccount").Text)
        Dim g = Ctl(Of DataGridView)(f, "DGV")
        ' Whichever typing step below opens the product search gets CHAIN as its answer.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
            Sub(s)
                s.SEARCHTXT.Text = "CHAIN"
                s.DialogResult = DialogResult.OK
            End Sub)
        ' Mono raises the new row's CellEndEdit before it stores the typed value, so the window reads the mode
        ' only when it is typed again in the stored row.
        TypeCell(g, g.NewRowIndex, 0, "r")
        TypeCell(g, 0, 0, "r")
        TypeCell(g, 0, g.Columns("Weight").Index, "10")
        TypeCell(g, 0, g.Columns("Touch").Index, "91.6")
        TypeCell(g, 0, g.Columns("Rate").Index, "5000")
        ' With weight 10, touch 91.6 and rate 5000 the row must show pure 10 × 91.6 / 100 = 9.16
        ' and amount 9.16 × 5000 = 45800, and the mode typed as r must show as Pure Rec.
        Assert.Equal("Pure Rec|CHAIN|9.16|45800", String.Join("|", g.Rows(0).Cells(0).Value, g.Rows(0).Cells("Product").Value, g.Rows(0).Cells("Pure").Value, g.Rows(0).Cells("Amount").Value))
        ' Save is clicked where the user sees it: whole, inside the main window's document area.
        Dim save = Ctl(Of Control)(f, "BTNSave")
        Dim area = main.Controls.OfType(Of MdiClient)().Single()
        ' Screen rectangles are compared, so the button must lie wholly inside the visible
        ' document area; on failure the button's rectangle is shown.
        Assert.True(area.RectangleToScreen(area.ClientRectangle).Contains(save.RectangleToScreen(save.ClientRectangle)), save.RectangleToScreen(save.ClientRectangle).ToString())
        ' TrialDifference opens and closes the trial balance report before the save.
        Dim before = TrialDifference()
        Raise(save, "OnClick", EventArgs.Empty)
        ' The voucher's two sides are booked on opposite sides, so the trial balance's difference stays as it was.
        Assert.Equal(before, TrialDifference())
        Dim vno = CStr(Q("Select Max(VNo) From Cash_Header Where Type='WHOLE SALES' And Contra='" & acc & "'"))
        ' WS-1 is expected as the first automatic whole-sales number, which holds only while no
        ' other test in the shared company has saved a whole-sales voucher with an automatic
        ' number; the other saving test types its own KB-1.
        Assert.Equal("WS-1", vno)
        Assert.Equal(Format(Date.Today, "yyyy-MM-dd"), Format(Convert.ToDateTime(Q("Select Date From Cash_Header Where VNo='" & vno & "'")), "yyyy-MM-dd"))
        ' The party's line is credited the row's amount, 45800, and carries the pure weight 9.16.
        Assert.Equal(45800.0, Convert.ToDouble(Q("Select Credit From Cash_Body Where VNo='" & vno & "' And Account='" & acc & "'")))
        Assert.Equal(9.16, Convert.ToDouble(Q("Select NetWeight From Cash_Body Where VNo='" & vno & "'")))
        ' The type box is left as a new company has it, and the pure weight received reaches the party's gold ledger.
        Dim r = Report(main.AC_ACCOUNTLEDGER_GOLD, "SRI BALAJI GOLD").Select("VNo='" & vno & "'").Single()
        Assert.Equal("9.16|9.16.Cr", CDec(r("NetWeight")).ToString("0.###") & "|" & r("Balance").ToString())
    End Sub

    <Fact>
    Public Sub Whole_sales_lines_saved_together_keep_their_own_amounts_when_saved_again()
        Dim acc = Account("KUBERAN BULLION", 3)
        App.Click(main.AC_WHOLE_SALES)
        Dim f = Child(Of SelnoNix.frmWholesale)()
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "KUBERAN BULLION"))
        Key(f, Keys.F5)
        ' The voucher takes a number typed on its number label.
        Dialogs.OnDialog(Of SelnoNix.Message_Box)(Sub(m)
                                                      m.TxtBOX.Text = "KB-1"
                                                      m.DialogResult = DialogResult.OK
                                                  End Sub)
        ' Clicking the number label opens a message box, and the number typed there, KB-1, becomes
        ' the voucher's number.
        Raise(Ctl(Of Control)(f, "LVNo"), "OnClick", EventArgs.Empty)
        Dim g = Ctl(Of DataGridView)(f, "DGV")
        ' Each pass starts a row with weight 1 in the blank row, then types rate and amount into
        ' the stored row r; the amounts are 10000 × (r + 1), so 10000 and 20000.
        For Each r In {0, 1}
            TypeCell(g, g.NewRowIndex, g.Columns("Weight").Index, "1")
            TypeCell(g, r, g.Columns("Rate").Index, "5000")
            TypeCell(g, r, g.Columns("Amount").Index, CStr(10000 * (r + 1)))
        Next
        Dim save = Ctl(Of Control)(f, "BTNSave")
        Raise(save, "OnClick", EventArgs.Empty)
        ' The second line's amount is changed and the voucher saved again: each line updates its own row.
        TypeCell(g, 1, g.Columns("Amount").Index, "30000")
        Raise(save, "OnClick", EventArgs.Empty)
        ' The voucher keeps the typed number through the second save.
        Assert.Equal("KB-1", CStr(Q("Select VNo From Cash_Header Where Type='WHOLE SALES' And Contra='" & acc & "'")))
        Dim amount = Function(m As String) Convert.ToDouble(Q("Select Amount From Cash_Body Where ID=(Select " & m & "(ID) From Cash_Body Where VNo='KB-1')"))
        ' The lines are told apart by ID: the lower ID must keep 10000 and the higher one take
        ' 30000, so each line updated its own row rather than both taking one amount.
        Assert.Equal("10000|30000", amount("Min") & "|" & amount("Max"))
    End Sub

    <Fact>
    Public Sub Whole_sales_without_a_party_is_not_saved()
        App.Click(main.AC_WHOLE_SALES)
        Dim f = Child(Of SelnoNix.frmWholesale)()
        Dim g = Ctl(Of DataGridView)(f, "DGV")
        TypeCell(g, g.NewRowIndex, g.Columns("Weight").Index, "5")
        TypeCell(g, 0, g.Columns("Touch").Index, "91.6")
        TypeCell(g, 0, g.Columns("Rate").Index, "5000")
        Dim before = Convert.ToInt64(Q("Select Count(*) From Cash_Header Where Type='WHOLE SALES'"))
        Raise(Ctl(Of Control)(f, "BTNSave"), "OnClick", EventArgs.Empty)
        ' The status label gives the reason, and the header count taken just before the save shows
        ' nothing was added.
        Assert.Equal("Invalid Account", Ctl(Of Control)(f, "LStatus").Text)
        Assert.Equal(before, Convert.ToInt64(Q("Select Count(*) From Cash_Header Where Type='WHOLE SALES'")))
    End Sub

    ''' <summary>The opening balance window with its grid: the view, and the grid the user types in.</summary>
    Private Function OpeningBalance() As Tuple(Of SelnoNix.Form3, DevExpress.XtraGrid.Views.Grid.GridView, DataGridView)
        ' Item2, the DevExpress view, is read for row counts and cell values; Item3, the
        ' DataGridView found among GridControl1's child controls, is the one typed into. First
        ' throws if that control holds no DataGridView.
        App.Click(main.AC_OPENING_BALANCE)
        Dim f = Child(Of SelnoNix.Form3)()
        Dim g = Ctl(Of Control)(f, "GridControl1").Controls.OfType(Of DataGridView)().First()
        Return Tuple.Create(f, Ctl(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "GridView1"), g)
    End Function

    ''' <summary>Runs a report item with its default options (and an account, if given) and returns its rows.</summary>
    Private Function Report(item As BarItem, Optional account As String = "") As DataTable
        ' Fills in the account box, runs the report with OK and takes the DataTable bound to its
        ' grid before closing the window; DirectCast throws if the grid is bound to anything else.
        ' Child finds this report window because every earlier one is closed here or by Dispose.
        App.Click(item)
        Dim rep = Child(Of SelnoNix.MASTER_REPORT2)()
        rep.Ttextname1.Text = account
        rep.OK_BUTTON.PerformClick()
        App.Pump()
        Dim t = DirectCast(rep.DGV.DataSource, DataTable)
        rep.Close()
        App.Pump()
        Return t
    End Function

    ''' <summary>The trial balance's debit total less its credit total.</summary>
    Private Function TrialDifference() As Decimal
        ' Adds Debit minus Credit over every row, so a voucher booked evenly on both sides leaves
        ' the result unchanged.
        Return Report(main.AC_TRIAL_BALANCE).Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("Debit")) - CDec(r("Credit")))
    End Function

    <Fact>
    Public Sub Opening_balance_is_stored_reloaded_and_shows_in_the_trial_balance()
        Dim acc = Account("KANNAN TRADERS", 3)
        Dim w = OpeningBalance()
        ' The grid lies below the window's top panel.
        Assert.True(Ctl(Of Control)(w.Item1, "GridControl1").Top >= Ctl(Of Control)(w.Item1, "TopPanel").Bottom)
        ' The account is typed by the start of its name in the starting row, the amount beside it.
        TypeCell(w.Item3, w.Item2.RowCount - 1, w.Item3.Columns("Account").Index, "KANNAN")
        TypeCell(w.Item3, w.Item2.RowCount - 1, w.Item3.Columns("Debit").Index, "5000")
        Press(Ctl(Of Control)(w.Item1, "BTNSave"))
        Assert.Equal("5000|0", Convert.ToDouble(Q("Select Debit_OLD From Master_Account Where ID=" & acc)) & "|" & Convert.ToDouble(Q("Select Credit_OLD From Master_Account Where ID=" & acc)))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Saved Successfully"))
        w.Item1.Close()
        ' Opened again, the window lists the account by its name with its balance.
        w = OpeningBalance()
        ' FormattedValue is compared because the cell's value is the account's ID, as the next
        ' test reads it, while the grid displays the name.
        Dim row = w.Item3.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells("Account").FormattedValue) = "KANNAN TRADERS")
        ' Appending an empty string lets Val take a cell value of Nothing.
        Assert.Equal(5000.0, Val(row.Cells("Debit").Value & ""))
        w.Item1.Close()
        Dim tb = Report(main.AC_TRIAL_BALANCE)
        ' The trial balance shows the opening debit of 5000 on the account's row.
        Assert.Equal(5000D, CDec(tb.Rows.Cast(Of DataRow)().Single(Function(r) r("Account").ToString() = "KANNAN TRADERS")("Debit")))
    End Sub

    <Fact>
    Public Sub Opening_balance_shown_again_is_replaced_on_its_side_when_saved()
        Dim acc = Account("VELAN AGENCIES", 4)
        ' The balance is written straight into the table before the window opens, so the window
        ' has to load it.
        Q("Update Master_Account Set Debit_OLD=1200,Credit_OLD=0 Where ID=" & acc)
        Dim w = OpeningBalance()
        ' The window lists the stored balance with a blank row after it.
        Dim r = Enumerable.Range(0, w.Item2.RowCount).Single(Function(i) Val(w.Item2.GetRowCellValue(i, "Account") & "") = acc)
        Assert.Equal(1200.0, Val(w.Item2.GetRowCellValue(r, "Debit") & ""))
        ' Debit is cleared before credit is typed, so the stored balance moves from a debit of
        ' 1200 to a credit of 800.
        TypeCell(w.Item3, r, w.Item3.Columns("Debit").Index, "0")
        TypeCell(w.Item3, r, w.Item3.Columns("Credit").Index, "800")
        Press(Ctl(Of Control)(w.Item1, "BTNSave"))
        Assert.Equal("0|800", Convert.ToDouble(Q("Select Debit_OLD From Master_Account Where ID=" & acc)) & "|" & Convert.ToDouble(Q("Select Credit_OLD From Master_Account Where ID=" & acc)))
        ' The ledger's opening line takes the credit side.
        Assert.Equal(-800.0, Convert.ToDouble(Q("Select Sum(Amount) From S_B_Accountledger Where Type='OPENING' And AccountID=" & acc)))
    End Sub

    <Fact>
    Public Sub New_user_of_a_new_type_sees_only_the_granted_items_at_his_next_login()
        ' A separate company keeps the new user and user type out of the shared one; the Finally
        ' below logs back into the shared company as ADMIN for the tests that follow.
        Dim udb = SqlStandIn.NewCompany("ACC_USERS")
        Dim fault = ""
        Try
            Session.Login(udb, "ADMIN", "admin")
            Dialogs.Clear()
            ' Both notices are answered before any window opens.
            Dialogs.Answer("User Updated", "OK")
            Dialogs.Answer("Stored successfully", "OK")
            ' Users: a new user, then his user type.
            Dialogs.OnDialog(Of SelnoNix.frmUsers)(
                Sub(users)
                    Try
                        ' The user window's handler is set inside the users window's handler,
                        ' before New User opens the user window.
                        Dialogs.OnDialog(Of SelnoNix.frmUserinfo)(
                            Sub(u)
                                Try
                                    u.NameTxt.Text = "MEENA"
                                    u.UserTypeTxt.Text = "ACCOUNTANT"
                                    u.NewPasswordTxt.Text = "meena1"
                                    u.ConfirmPasswordTxt.Text = "meena1"
                                    Raise(u.OK_Button, "OnClick", EventArgs.Empty)
                                Finally
                                    If u.Visible Then u.Close()
                                End Try
                            End Sub)
                        users.BTN_NEWUSER.PerformClick()
                        Dialogs.OnDialog(Of SelnoNix.MASTER_USERRIGHTS)(
                            Sub(t)
                                Try
                                    t.NameTxt.Text = "ACCOUNTANT"
                                    t.DescriptionTxt.Text = "Books"
                                    t.OK_Button.PerformClick()
                                Finally
                                    If t.Visible Then t.Close()
                                End Try
                            End Sub)
                        ' The user type tab is selected before its button is pressed.
                        users.TabControl1.SelectedTab = users.USERTYPETAB
                        users.BTN_USERTYPE.PerformClick()
                    Finally
                        users.Close()
                    End Try
                End Sub)
            App.Click(main.Menu_Users)
            Assert.Equal("ACCOUNTANT|meena1", CStr(SqlStandIn.Scalar(udb, "Select UserType+'|'+Password From Master_User Where Name='MEENA'")))
            ' User Settings: the type gets the Account page, its entry group and the Accounts Entry item.
            Dialogs.OnDialog(Of SelnoNix.USERRIGHTS)(
                Sub(r)
                    Try
                        r.TXTUSERTYPE.SelectedIndex = r.TXTUSERTYPE.Items.IndexOf("ACCOUNTANT")
                        ' Nodes are found by key through the whole tree; First throws if a key is
                        ' missing, and the Catch records that.
                        For Each k In {"02", "02_2", "02_2_01"}
                            r.TreeView1.Nodes.Find(k, True).First().Checked = True
                        Next
                        r.BTN_OK.PerformClick()
                    Catch ex As Exception
                        ' The message is kept and checked after the menu click returns, so a
                        ' failure inside the dialog shows up as the assert's text.
                        fault = ex.Message
                    Finally
                        If r.Visible Then r.Close()
                    End Try
                End Sub)
            App.Click(main.Menu_Usersettings)
            Assert.Equal("", fault)
            ' Logging in as the new user applies the rights just granted.
            Session.Login(udb, "MEENA", "meena1")
            Assert.Equal("MEENA", main.Username.Caption)
            Assert.True(main.RBN_ACCOUNT.Visible)
            Assert.False(main.RBN_SALES.Visible)
            Assert.False(main.RPG_ACCOUNT.Visible)
            Assert.Equal(BarItemVisibility.Always, main.AC_ACCOUNTSENTRY.Visibility)
            Assert.Equal(BarItemVisibility.Never, main.AC_WHOLE_SALES.Visibility)
        Finally
            Session.Login(db, "ADMIN", "admin")
            Dialogs.Clear()
        End Try
    End Sub

    <Fact>
    Public Sub General_option_is_stored_and_taken_at_once()
        Dialogs.Answer("Stored Successfully", "OK")
        Dialogs.OnDialog(Of SelnoNix.frmGENERALOPTION)(
            Sub(f)
                Try
                    Ctl(Of Control)(f, "TXT_TOPSEARCH").Text = "75"
                    Raise(Ctl(Of Control)(f, "BTN_TOPSEARCH"), "OnClick", EventArgs.Empty)
                Finally
                    f.Close()
                End Try
            End Sub)
        App.Click(main.Menu_GeneralOption)
        Assert.Equal("75", CStr(Q("Select Value1 From General_Settings Where Description='TOPSEARCH'")))
        ' Exactly one TOPSEARCH row may exist after storing.
        Assert.Equal(1L, Convert.ToInt64(Q("Select Count(*) From General_Settings Where Description='TOPSEARCH'")))
        ' The main window's option table already holds the new value, without a new login.
        Assert.Equal("75", CStr(main.GENERAL_OPTIONS_1("TOPSEARCH")))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored Successfully"))
    End Sub

    <Fact>
    Public Sub Hallmark_charges_option_shows_as_stored_beside_companywise()
        Dialogs.Answer("Stored Successfully", "OK")
        Dialogs.OnDialog(Of SelnoNix.frmGENERALOPTION)(
            Sub(f)
                Try
                    Ctl(Of CheckBox)(f, "CHK_Hallmark_Charges").Checked = True
                    Raise(Ctl(Of Control)(f, "BTN_Hallmark_Charges"), "OnClick", EventArgs.Empty)
                Finally
                    f.Close()
                End Try
            End Sub)
        App.Click(main.Menu_GeneralOption)
        Dim shown = ""
        ' A second handler opens the window again after storing and reads both boxes as the window
        ' loads them.
        Dialogs.OnDialog(Of SelnoNix.frmGENERALOPTION)(
            Sub(f)
                shown = Ctl(Of CheckBox)(f, "CHK_Hallmark_Charges").Checked & "|" & Ctl(Of CheckBox)(f, "CHK_Companywise").Checked
                f.Close()
            End Sub)
        App.Click(main.Menu_GeneralOption)
        ' Hallmark charges must show checked and Companywise unchecked.
        Assert.Equal("True|False", shown)
    End Sub

    <Fact>
    Public Sub New_user_takes_a_user_type_from_the_search()
        Dim picked = ""
        Dialogs.OnDialog(Of SelnoNix.frmUsers)(
            Sub(users)
                Try
                    Dialogs.OnDialog(Of SelnoNix.frmUserinfo)(
                        Sub(u)
                            Try
                                Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(Sub(s) Pick(s, "ADM"))
                                ' Ctrl+T in the user type box, with Ctrl down in Mono's keyboard state as a key press leaves it.
                                Dim kb = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
                                ' These are Mono's private X11 keyboard fields, reached by
                                ' reflection; where that type does not exist, GetType gives
                                ' Nothing and the lookup fails with NullReferenceException.
                                Dim down = CType(kb.GetType().GetField("key_state_table", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(kb), Byte())
                                ' The table is indexed by key code, Keys.ControlKey being 17.
                                down(Keys.ControlKey) = &H80
                                Try
                                    ' Keys.Control Or Keys.T raises a single KeyDown whose KeyData
                                    ' carries both the modifier and the key.
                                    Key(u.UserTypeTxt, Keys.Control Or Keys.T)
                                Finally
                                    ' Reset in Finally so that later key events never see Ctrl
                                    ' held down.
                                    down(Keys.ControlKey) = 0
                                End Try
                                picked = u.UserTypeTxt.Text
                            Finally
                                u.Close()
                            End Try
                        End Sub)
                    users.BTN_NEWUSER.PerformClick()
                Finally
                    users.Close()
                End Try
            End Sub)
        App.Click(main.Menu_Users)
        ' The search for ADM has to fill the box with the ADMIN user type.
        Assert.Equal("ADMIN", picked)
    End Sub

    ''' <summary>A daily entry row with no amount, or with no account picked, is refused: nothing is saved and the cell is marked.</summary>
    <Theory>
    <InlineData(5, 0, "CAS", 3, "NO AMOUNT", 1, "Invalid Debit")>
    <InlineData(7, 3, "NO ACCOUNT", 1, "500", 0, "Invalid DEBITACCOUNT")>
    Public Sub Daily_entry_row_without_an_amount_or_an_account_is_not_saved(day As Integer, firstColumn As Integer, firstText As String, secondColumn As Integer, secondText As String, markedColumn As Integer, mark As String)
        App.Click(main.AC_DAYBOOK_ENTRY)
        Dim f = Child(Of SelnoNix.DAYBOOKENTRY)()
        ' Each case uses a January day of its own (5 and 7, with 6 used by another test), so the
        ' count below sees only what this case might have saved.
        Ctl(Of DateTimePicker)(f, "TDate").Value = New Date(2026, 1, day)
        App.Pump()
        Press(Ctl(Of Control)(f, "BTNEdit"))
        Dim g As DataGridView = f.Pgrid
        ' The first value goes into the blank row, which becomes row 0 only if the date lists no
        ' rows; the second value then goes into row 0.
        TypeCell(g, g.NewRowIndex, firstColumn, firstText)
        TypeCell(g, 0, secondColumn, secondText)
        Press(Ctl(Of Control)(f, "BTNSave"))
        Assert.Equal(0L, Convert.ToInt64(Q("Select Count(*) From Daybook_Entry Where Date='" & Format(New Date(2026, 1, day), "yyyy-MM-dd") & "'")))
        ' The refused cell carries the reason in its ErrorText: column 1 for a missing debit,
        ' column 0 for a missing debit account.
        Assert.Equal(mark, g.Rows(0).Cells(markedColumn).ErrorText)
    End Sub

    ''' <summary>
    ''' First case: 60000 / 6000 = 10 pure and 10 / 0.916 ≈ 10.917 gross; second case, with no
    ''' touch, 45000 / 5000 = 9 is both the pure and the gross weight.
    ''' </summary>
    <Theory>
    <InlineData("91.6", "6000", "60000", 10.0, 10.917)>
    <InlineData("", "5000", "45000", 9.0, 9.0)>
    Public Sub Whole_sales_amount_is_turned_into_pure_and_gross_weight(touch As String, rate As String, amount As String, pure As Double, weight As Double)
        App.Click(main.AC_WHOLE_SALES)
        Dim f = Child(Of SelnoNix.frmWholesale)()
        Dim g = Ctl(Of DataGridView)(f, "DGV")
        ' Mono commits the first cell of the new row after its CellEndEdit, so a weight starts the row and the
        ' values read by the window are typed in the committed row.
        TypeCell(g, g.NewRowIndex, g.Columns("Weight").Index, "1")
        TypeCell(g, 0, g.Columns("Rate").Index, rate)
        TypeCell(g, 0, g.Columns("Touch").Index, touch)
        TypeCell(g, 0, g.Columns("Amount").Index, amount)
        ' Both weights are compared after rounding to 3 decimals; the weight of 1 typed first must
        ' have been replaced by the computed one.
        Assert.Equal(pure, Val(g.Rows(0).Cells("Pure").Value), 3)
        Assert.Equal(weight, Val(g.Rows(0).Cells("Weight").Value), 3)
        ' The amount must stay as typed.
        Assert.Equal(Val(amount), Val(g.Rows(0).Cells("Amount").Value))
    End Sub

    <Fact>
    Public Sub Daily_entry_account_is_picked_from_the_lookup_list_with_the_keys()
        App.Click(main.AC_DAYBOOK_ENTRY)
        Dim f = Child(Of SelnoNix.DAYBOOKENTRY)()
        ' January 6 is this test's own date in the shared company.
        Ctl(Of DateTimePicker)(f, "TDate").Value = New Date(2026, 1, 6)
        App.Pump()
        Press(Ctl(Of Control)(f, "BTNEdit"))
        Dim g As DataGridView = f.Pgrid
        Dim s = Ctl(Of DataGridView)(f, "dgvsearch")
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
        g.BeginEdit(True)
        App.Pump()
        g.EditingControl.Text = "C"
        App.Pump()
        ' The list holds CASH and Creditcard while the cell is still being typed in.
        Assert.True(g.IsCurrentCellInEditMode)
        Assert.Equal(2, s.Rows.Count)
        ' Down moves into the list, the second account is chosen and Enter takes it.
        Key(g.EditingControl, Keys.Down)
        App.Pump()
        ' The choice is matched on the text of column 1.
        s.CurrentCell = s.Rows(s.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells(1).Value) = "Creditcard").Index).Cells(1)
        Key(s, Keys.Enter)
        TypeCell(g, 0, 1, "300")
        Press(Ctl(Of Control)(f, "BTNSave"))
        ' The saved entry is read back as the debit account's name and the debit as a whole
        ' number, Creditcard|300.
        Assert.Equal("Creditcard|300", CStr(Q("Select (Select Name From Master_Account Where ID=D.Debitaccount)+'|'+Convert(Varchar(20),Convert(Int,D.Debit)) From Daybook_Entry D Where Date='2026-01-06'")))
    End Sub

End Class
