Imports System.Reflection
Imports SelnoNix

''' <summary>Pawn loans, chit schemes and payroll, run from the ribbon as a user runs them.</summary>
Public Class PawnChitPayrollTests

    ''' <summary>
    ''' The company's database name, made by the first Start call and kept in this shared field, so
    ''' every test in the class works on one database and sees the rows earlier tests wrote; names
    ''' and loan numbers are kept distinct for that reason.
    ''' </summary>
    Private Shared db As String
    ' Loan numbers of the rule tests: the loan-number counter reads their digits.
    Private Shared serial As Integer = 100

    ''' <summary>
    ''' Every test begins here: the company is made on first use, the main window is logged in again
    ''' only when it shows no Logout item or its connection string does not contain the database
    ''' name, and answers and handlers a previous test registered in Dialogs are dropped.
    ''' </summary>
    Private Shared Function Start() As MAINFORM
        If db Is Nothing Then
            Try
                db = SqlStandIn.NewCompany("PAWNCHIT8")
            Catch ex As Exception When ex.Message.Contains("did not start")
                ' Another stand-in already answers on the port: use it.
                db = SqlStandIn.NewCompany("PAWNCHIT8")
            End Try
        End If
        Dim main = App.Main()
        ' IndexOf below zero means the settings point at another database, so a login to this
        ' company is needed even when a user is logged in.
        If main.Menu_Logout.Visibility <> DevExpress.XtraBars.BarItemVisibility.Always OrElse SelnoNix.My.MySettings.Default.ConnectionString.IndexOf(db, StringComparison.OrdinalIgnoreCase) < 0 Then
            main = Session.Login(db, "ADMIN", "admin")
        End If
        Dialogs.Clear()
        ' Answer calls the private Start of Dialogs, so this registration also starts its timer
        ' when none runs yet; Clear on the line before drops answers, handlers and messages but
        ' leaves the timer.
        Dialogs.Answer(ChrW(1), "OK")
        Return main
    End Function

    ''' <summary>
    ''' Runs one statement on the test company through SqlStandIn.Scalar and returns its single
    ''' value; inserts and updates go through it too, with the result ignored by their callers.
    ''' </summary>
    Private Shared Function Exec(sql As String) As Object
        Return SqlStandIn.Scalar(db, sql)
    End Function

    ''' <summary>The job's window the menu item opened.</summary>
    Private Shared Function Child(Of T As Form)(main As MAINFORM) As T
        ' Last picks the most recently opened child of type T when earlier ones are still open; it
        ' throws when the menu item opened none.
        Return main.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>Clicks a control the form keeps private, as the user's mouse does.</summary>
    Private Shared Sub ClickOn(f As Control, name As String)
        ' Find searches the whole control tree by Name, so controls inside panels and group boxes
        ' are found; First throws when nothing has that name. Calling the protected OnClick raises
        ' the Click event the form handles, which also reaches labels that have no PerformClick.
        Dim c = f.Controls.Find(name, True).First()
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        App.Pump()
    End Sub

    ''' <summary>Types text in the search list and takes the first row with Enter, as the user does.</summary>
    Private Shared Sub Pick(s As frmSEARCHDIALOG, text As String)
        ' The search text is set first and the pump lets the list react to the change before Enter
        ' is raised through the protected OnKeyDown of the search box.
        s.SEARCHTXT.Text = text
        App.Pump()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(s.SEARCHTXT, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Sub Close(f As Form)
        ' Closing a child can raise a modal question, as in the unfinished loan test, so a handler
        ' for it must be registered before this call.
        f.Close()
        App.Pump()
    End Sub

    Private Shared Function NewAccount(name As String, type As Integer, Optional extra As String = "", Optional values As String = "") As Integer
        ' The extra and values arguments are appended to the column and value lists, so each must
        ' begin with a comma and list the same number of items, such as ",BasicSalary,Bata" with
        ' ",9000,50". Parent, Root and PartyType are fixed to CUSTOMER; type goes to AccountType,
        ' where these tests pass 3 for customers and members and 6 for staff.
        Exec("Insert Into Master_Account(Name,Parent,Root,Child,PartyType,IsGroup,AccountType,Shortname,Company,Phone1,Address1,Address2,City" & extra & ") Values(N'" & name & "','CUSTOMER','CUSTOMER',N'" & name & "','CUSTOMER',0," & type & ",'',1,'9000000000','STREET','','MADURAI'" & values & ")")
        ' Max(ID) returns the newest account of that name, so a name reused in the shared database
        ' still yields the row just inserted.
        Return CInt(Exec("Select Max(ID) from Master_Account Where Name=N'" & name & "'"))
    End Function

    Private Shared Function NewLoan(loanNo As String, account As Integer, status As String, loanDate As Date, amount As Decimal, rate As Decimal, interestType As String) As Integer
        ' ReturnDate is twelve months and PrincipalDate one month after the loan date: a loan of
        ' 10 Jan 2026 returns on 10 Jan 2027 and its interest counts from 10 Feb 2026. Weights,
        ' rates and booking fields are all zero.
        Exec("Insert Into Pawnbroker(LoanNo,Account,Date,ReturnDate,PrincipalDate,Mode,Status,Amount,Interest,InterestType,Weight,LessWeight,NetWeight,Rate,MaxValue,AdvanceInterest,AdvanceInterestRate,BookingRate,Booking) Values('" &
             loanNo & "'," & account & ",'" & Format(loanDate, "yyyy-MM-dd") & "','" & Format(loanDate.AddMonths(12), "yyyy-MM-dd") & "','" & Format(loanDate.AddMonths(1), "yyyy-MM-dd") & "','GOLD','" & status & "'," & amount & "," & rate & ",'" & interestType & "',0,0,0,0,0,0,0,0,0)")
        ' The ID is read back by LoanNo, so each loan number must be unique in the shared database
        ' or another loan's ID can come back.
        Return CInt(Exec("Select ID from Pawnbroker Where LoanNo='" & loanNo & "'"))
    End Function

    <Fact>
    Public Sub Chit_scheme_is_created_from_the_scheme_list()
        Dim main = Start()
        App.Click(main.CH_CHITSCHEME)
        Dim list = Child(Of frmGROUPMASTER)(main)
        ' The create question is a message box, so it is answered by its text; the frmGROUP
        ' handler fills and saves the scheme, and both are registered before BTN_New opens the
        ' window they answer.
        Dialogs.Answer("Confirm To Create Group?", "Yes")
        Dialogs.OnDialog(Of frmGROUP)(Sub(g)
                                          g.TName.Text = "GOLD 12"
                                          g.TAmount.Text = "12000"
                                          g.TMonth.Text = "12"
                                          ClickOn(g, "BTNSave")
                                      End Sub)
        ClickOn(list, "BTN_New")
        ' The name typed with a space is stored as GOLD12, and the monthly due is the amount over
        ' the months: 12000 / 12 = 1000.
        Assert.Equal(1000D, CDec(Exec("Select Due from ChitGroup Where Name='GOLD12'")))
        Assert.Equal(12D, CDec(Exec("Select Months from ChitGroup Where Name='GOLD12'")))
        Assert.Contains(list.DGV.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(list.Groupname.Name).Value) = "GOLD12")
        Close(list)
    End Sub

    <Fact>
    Public Sub Chit_member_is_enrolled_with_one_receipt_row_a_month()
        Dim main = Start()
        ' A six-month scheme is inserted directly, so the enrolment below must create one receipt
        ' row a month, six in all.
        Exec("Insert Into ChitGroup(Name,Months,Amount,Status,Date,Time,Type,Due,Scheme,Prefix) Values('SILVER6',6,6000,1,'2026-01-05','PM:06:00','(11+1) Gold',1000,'MONTHLY','')")
        Dim acc = NewAccount("CHIT MEMBER ONE", 3)
        ' The first frmSEARCH shown, from the member menu, picks the scheme; a handler is removed
        ' once used, so the later customer search needs a handler of its own.
        Dialogs.OnDialog(Of frmSEARCH)(Sub(s)
                                           s.SEARCHTXT.Text = "SILVER6"
                                           App.Pump()
                                           ClickOn(s, "BTN_OK")
                                       End Sub)
        App.Click(main.CH_CHITMEMBER)
        Dim members = Child(Of frmGROUPMEMBER)(main)
        Assert.Equal("SILVER6", members.BTN_Groupname.Text)
        Dialogs.OnDialog(Of frmSEARCH)(Sub(s)
                                           s.SEARCHTXT.Text = "CHIT MEMBER ONE"
                                           App.Pump()
                                           ClickOn(s, "BTN_OK")
                                       End Sub)
        ' Both handlers, for the customer search and the member window, are in place before
        ' BTN_Add is clicked; the member window is saved as soon as it is ready.
        Dialogs.OnDialog(Of frmChitMembers)(Sub(c) ClickOn(c, "BTNSave"))
        ClickOn(members, "BTN_Add")
        Dim memberId = Exec("Select ID from Chitmembers Where AccountID=" & acc)
        Assert.NotNull(memberId)
        Assert.Equal(6, CInt(Exec("Select Count(*) from ChitReceipt Where ChitMemberID=" & CInt(memberId))))
        Assert.Equal(1, members.DGV.Rows.Count)
        ' A cashback typed into the member's row is stored when the cell is left.
        members.DGV.CurrentCell = members.DGV.Rows(0).Cells(members.CashBack.Name)
        ' BeginEdit creates the editing control and the pump lets it appear before its text is
        ' set; EndEdit then commits the cell, after which the stored cashback is read.
        members.DGV.BeginEdit(True)
        App.Pump()
        members.DGV.EditingControl.Text = "250"
        members.DGV.EndEdit()
        App.Pump()
        Assert.Equal(250D, CDec(Exec("Select CashBack from Chitmembers Where ID=" & CInt(memberId))))
        Close(members)
        ' Delete on the scheme (Edit from the scheme list) is refused while it has a member: the scheme, the member and
        ' its receipt rows stay.
        App.Click(main.CH_CHITSCHEME)
        Dim list = Child(Of frmGROUPMASTER)(main)
        ' The scheme's row index is needed for the Edit cell click below; Single fails if SILVER6
        ' is listed twice or not at all.
        Dim row = list.DGV.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(list.Groupname.Name).Value) = "SILVER6").Index
        ' The delete confirmation is answered Yes by its text, and the frmGROUP handler presses
        ' delete and closes the window so the Edit click can return.
        Dialogs.Answer("Confirm to Delete this Chit?", "Yes")
        Dialogs.OnDialog(Of frmGROUP)(Sub(g)
                                          ClickOn(g, "BTN_Delete")
                                          g.Close()
                                      End Sub)
        ' The grid's protected OnCellClick is invoked with the Edit column and the scheme's row,
        ' as a mouse click on that cell raises CellClick.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(list.DGV, {New DataGridViewCellEventArgs(list.Edit.Index, row)})
        App.Pump()
        Close(list)
        ' The refusal is read from Dialogs.Messages, which keeps the text of every message box
        ' answered since Start cleared it.
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("1 Members Already Added"))
        Assert.Equal(1, CInt(Exec("Select Count(*) from ChitGroup Where Name='SILVER6'")))
        Assert.Equal(6, CInt(Exec("Select Count(*) from ChitReceipt Where ChitMemberID=" & CInt(memberId) & " And ChitGroup=(Select ID from ChitGroup Where Name='SILVER6')")))
    End Sub

    <Fact>
    Public Sub Holidays_of_the_month_are_stored()
        Dim main = Start()
        App.Click(main.PL_HOLIDAYS)
        Dim f = Child(Of frmHoliday)(main)
        ' The handler is registered for any Form, so its ready test narrows it to a window titled
        ' Holidays that has a text box; 4 is typed and the OK button pressed.
        Dialogs.OnDialog(Of Form)(Sub(ib)
                                      ib.Controls.OfType(Of TextBox)().First().Text = "4"
                                      ib.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
                                  End Sub, Function(x) x.Text = "Holidays" AndAlso x.Controls.OfType(Of TextBox)().Any())
        ClickOn(f, "LHolidays")
        ' Label4 saves the month, and its confirmation is answered OK by its text.
        Dialogs.Answer("Stored Successfully", "OK")
        ClickOn(f, "Label4")
        ' The stored row is named after the picker's month, such as Apr-2026-Salary, and its
        ' duties are that month's days less the holidays: 30 - 4 = 26 for April.
        Dim name = Format(f.DateTimePicker1.Value, "MMM-yyyy") & "-Salary"
        Assert.Equal(4D, CDec(Exec("Select Holidays from Staffholidays_Master Where Name='" & name & "'")))
        Assert.Equal(CDec(Date.DaysInMonth(f.DateTimePicker1.Value.Year, f.DateTimePicker1.Value.Month) - 4), CDec(Exec("Select Duties from Staffholidays_Master Where Name='" & name & "'")))
        Close(f)
    End Sub

    <Fact>
    Public Sub Staff_increment_is_saved()
        Dim main = Start()
        Dim staff = NewAccount("STAFF INC", 6)
        App.Click(main.Barbutton)
        Dim f = Child(Of frmIncrement)(main)
        Dialogs.OnDialog(Of INCREMENTform)(Sub(i)
                                               i.AccountTxt.Text = "STAFF INC"
                                               ' The account's ID is put in the text box's Tag
                                               ' beside its name, and the saved increment is read
                                               ' back by that ID.
                                               i.AccountTxt.Tag = staff
                                               i.Amounttxt.Text = "750"
                                               i.Reasontxt.Text = "YEARLY"
                                               i.BTN_Save.PerformClick()
                                           End Sub)
        ClickOn(f, "LADD")
        Assert.Equal(750D, CDec(Exec("Select Amount from Staffincrement_body Where Account=" & staff)))
        Assert.True(f.PGrid.Rows.Count >= 2)
        Close(f)
    End Sub

    <Fact>
    Public Sub Staff_attendance_is_saved_for_the_day()
        Dim main = Start()
        Dim staff = NewAccount("STAFF ATT", 6, ",DateofJoin,Jobtime1,Jobtime2,Jobtime3,Jobtime4,Bata", ",'2025-01-01','1989-04-16 09:00','1989-04-16 13:00','1989-04-16 14:00','1989-04-16 18:00',50")
        App.Click(main.PL_EMPLOYEEATTENDANCE)
        Dim f = Child(Of frmStaff_attendance)(main)
        ' BTNSearch loads the staff, LSetpresent marks them present, and BTNSave stores the day;
        ' its message is answered by text before the save that raises it.
        ClickOn(f, "BTNSearch")
        ClickOn(f, "LSetpresent")
        Dialogs.Answer("Stored Successfully", "OK")
        ClickOn(f, "BTNSave")
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored Successfully"))
        ' Morning holds 1 in the new staff member's row dated today.
        Assert.Equal(1D, CDec(Exec("Select Morning from Staffattendance_Body Where Account=" & staff & " And Date='" & Format(Now, "yyyy-MM-dd") & "'")))
        Close(f)
    End Sub

    <Fact>
    Public Sub Pawn_loan_is_paid_out_with_its_items()
        Dim main = Start()
        Dim acc = NewAccount("PAWN CUSTOMER", 3)
        ' The menu asks for the customer, then the loan's number, date, mode and interest type.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "PAWN CUSTOMER"))
        ' The loan this window saves is still OPEN, as checked below, with FULL MONTH typed as its
        ' interest type.
        Dialogs.OnDialog(Of frmPawnMember)(Sub(m)
                                               m.TInteresttype.Text = "FULL MONTH"
                                               ClickOn(m, "BTNSave")
                                           End Sub)
        App.Click(main.PB_PAWNPAYMENT)
        Dim f = Child(Of frmPawnPaymentform)(main)
        ' The new account has this one loan only, so its ID is found by account, and the payment
        ' window must be showing it.
        Dim id = CInt(Exec("Select ID from Pawnbroker Where Account=" & acc))
        Assert.Equal(id, f.ID)
        Assert.Equal("OPEN", CStr(Exec("Select Status from Pawnbroker Where ID=" & id)))
        Assert.Equal("FULL MONTH", CStr(Exec("Select InterestType from Pawnbroker Where ID=" & id)))
        Assert.Equal("PAWN CUSTOMER", f.LAccount.Text)
        Dialogs.OnDialog(Of frmPawnParticular)(Sub(p)
                                                   p.TParticular.Text = "CHAIN"
                                                   p.TWeight.Text = "10"
                                                   p.TQty.Text = "1"
                                                   ClickOn(p, "BTNSave")
                                               End Sub)
        ' LAddItems is made visible before it is clicked; the frmPawnParticular handler then adds
        ' one chain of 10 g.
        f.LAddItems.Visible = True
        ClickOn(f, "LAddItems")
        f.AInterestRate.Text = "2"
        f.LRate.Text = "4000"
        ' The amount is weight times rate, 10 x 4000 = 40000, and the total paid out is that less
        ' 2% of it taken in advance: 40000 - 800 = 39200.
        Assert.Equal(40000D, CDec(f.LAmount.Text))
        Assert.Equal(39200D, CDec(f.TotalAmount.Text))
        ' Less weight lowers the net weight and so the amount; the typed rate stays.
        f.LessWeight.Text = "1"
        ' With 1 g less the net weight is 9, so 9 x 4000 = 36000.
        Assert.Equal(4000D, CDec(f.LRate.Text))
        Assert.Equal(36000D, CDec(f.LAmount.Text))
        ' Less weight goes back to 0 so the saved loan is the full 40000.
        f.LessWeight.Text = "0"
        ClickOn(f, "BTNSave")
        ' Saving moves the loan from OPEN to ACTIVE and writes a cash payment of 39200 with 800 of
        ' interest paid.
        Assert.Equal("ACTIVE", CStr(Exec("Select Status from Pawnbroker Where ID=" & id)))
        Assert.Equal(39200D, CDec(Exec("Select Credit from Cash_Header Where PBID=" & id & " And Type='PAWN PAYMENT'")))
        Assert.Equal(800D, CDec(Exec("Select Interestpaid from Cash_Body Where PBID=" & id)))
        ' The loan is paid out of the cash account.
        Assert.Equal("CASH", CStr(Exec("Select Name from Master_Account Where ID=(Select Account from Cash_Header Where PBID=" & id & ")")))
        Close(f)
    End Sub

    <Fact>
    Public Sub Unfinished_pawn_loan_deleted_on_close_takes_its_items()
        Dim main = Start()
        Dim acc = NewAccount("PAWN UNFINISHED", 3)
        ' The loan is inserted OPEN with no amount, and the payment window is opened for it by ID
        ' rather than from the menu.
        Dim id = NewLoan("PB-U" & Threading.Interlocked.Increment(serial), acc, "OPEN", Now.Date, 0, 2, "FULL MONTH")
        Dim f As New frmPawnPaymentform With {.ID = id}
        main.OpenChild(f)
        App.Pump()
        Dialogs.OnDialog(Of frmPawnParticular)(Sub(p)
                                                   p.TParticular.Text = "RING"
                                                   p.TWeight.Text = "4"
                                                   p.TQty.Text = "1"
                                                   ClickOn(p, "BTNSave")
                                               End Sub)
        f.LAddItems.Visible = True
        ClickOn(f, "LAddItems")
        ' One item row exists before the close, so the zero count after it shows the items went
        ' with the loan.
        Assert.Equal(1, CInt(Exec("Select Count(*) from PawnBroker_Body Where PBID=" & id)))
        ' Closed unsaved, the loan is deleted when the user agrees, and its items with it.
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.DialogResult = DialogResult.Yes, Function(m) CStr(m.Tag) = "YESNO")
        ' The handler takes only a Message_Box whose Tag is YESNO; setting DialogResult on a modal
        ' form ends its loop with Yes.
        Close(f)
        Assert.Equal(0, CInt(Exec("Select Count(*) from Pawnbroker Where ID=" & id)))
        Assert.Equal(0, CInt(Exec("Select Count(*) from PawnBroker_Body Where PBID=" & id)))
    End Sub

    <Fact>
    Public Sub Chit_instalment_is_received_in_cash()
        Dim main = Start()
        Dim acc = NewAccount("CHIT PAYER", 3)
        Exec("Insert Into ChitGroup(Name,Months,Amount,Status,Date,Time,Type,Due,Scheme,Prefix) Values('RECV3',3,3000,1,'2026-01-05','PM:06:00','(11+1) Gold',1000,'MONTHLY','')")
        Dim grp = CInt(Exec("Select ID from ChitGroup Where Name='RECV3'"))
        Exec("Insert Into Chitmembers(ChitGroup,ChitNo,AccountID,SNo,Date,Status) Values(" & grp & ",'R3-1'," & acc & ",1,'2026-01-05','ACTIVE')")
        Dim member = CInt(Exec("Select ID from Chitmembers Where ChitNo='R3-1'"))
        ' Three unpaid monthly rows are made, dated two months ago, one month ago and today (i - 3
        ' gives -2, -1 and 0 months).
        For i = 1 To 3
            Exec("Insert Into ChitReceipt(SNo,Name,ChitSNo,ChitMemberID,ChitGroup,ChitValue,Due,NetPay,Paymentdate,AccountID) Values(" & i & ",'RECV3/1/" & i & "',1," & member & "," & grp & ",3000,1000,0,'" & Format(Now.Date.AddMonths(i - 3), "yyyy-MM-dd") & "'," & acc & ")")
        Next
        ' The GOLD setting is set to 5000, which turns the payment into gold: 1000 / 5000 = 0.2,
        ' the GoldGain checked below.
        Exec("Update General_Settings Set Value1='5000' Where Description='GOLD'")
        ' The menu asks for the member by chit number, name or phone.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "R3-1"))
        App.Click(main.CH_CHITRECEIPT)
        Dim f = Child(Of frmChitreceptform2)(main)
        ' The window keeps the member and account IDs in the Tags of its labels.
        Assert.Equal(member, CInt(f.LChitNo.Tag))
        Assert.Equal(acc, CInt(f.LAccount.Tag))
        Assert.Equal(3, f.DGV.Rows.Count)
        ' 1000 is put in the first row's amount cell, and Summary is called so the totals take it
        ' in.
        f.DGV.Rows(0).Cells(f.Amount.Name).Value = 1000
        f.Summary()
        ' The tender handler is registered before F9 is sent to the form through its protected
        ' OnKeyDown; it pays the 1000 in cash.
        Dialogs.OnDialog(Of frmTENDER)(Sub(t)
                                           t.TMode.Text = "Cash"
                                           t.TCash.Text = "1000"
                                           ClickOn(t, "Ok_btn")
                                       End Sub)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {New KeyEventArgs(Keys.F9)})
        App.Pump()
        ClickOn(f, "BTNSave")
        ' The earliest receipt row is the one paid: 1000 paid, no balance, 0.2 of gold.
        Dim first = CInt(Exec("Select Min(ID) from ChitReceipt Where ChitMemberID=" & member))
        Assert.Equal(1000D, CDec(Exec("Select Paid from ChitReceipt Where ID=" & first)))
        Assert.Equal(0D, CDec(Exec("Select Balance from ChitReceipt Where ID=" & first)))
        Assert.Equal(0.2D, CDec(Exec("Select GoldGain from ChitReceipt Where ID=" & first)))
        ' The voucher is found by its type and the member's account as contra.
        Assert.Equal(1000D, CDec(Exec("Select Debit from Cash_Header Where Type='Chitreceipt' And Contra=" & acc)))
        Assert.Equal("CASH", CStr(Exec("Select Name from Master_Account Where ID=(Select Account from Cash_Header Where Type='Chitreceipt' And Contra=" & acc & ")")))
        Close(f)
    End Sub

    <Fact>
    Public Sub Loan_master_lists_active_loans_and_their_customers()
        Dim main = Start()
        Dim acc = NewAccount("LOAN HOLDER", 3)
        ' An ACTIVE loan is inserted so the Active loans button of the master list has it to show.
        NewLoan("PB-M1", acc, "ACTIVE", #2026-02-01#, 5000, 2, "FULL MONTH")
        App.Click(main.PB_LOANMASTER)
        Dim f = Child(Of Master_PawnMEMBER)(main)
        f.Activeloan.PerformClick()
        App.Pump()
        ' The address cell joins Address1, Address2 and City with commas, so the empty Address2
        ' leaves two commas together.
        Dim row = f.DGV.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(f.A_SNo.Name).Value) = "PB-M1")
        Assert.Equal("LOAN HOLDER", CStr(row.Cells(f.A_Name.Name).Value))
        Assert.Equal("STREET,,MADURAI", CStr(row.Cells(f.A_Address.Name).Value))
        Close(f)
    End Sub

    <Fact>
    Public Sub Chit_gift_terms_are_set_for_the_members_group()
        Dim main = Start()
        Dim acc = NewAccount("GIFT MEMBER", 3)
        Exec("Insert Into ChitGroup(Name,Months,Amount,Status,Date,Time,Type,Due,Scheme,Prefix) Values('GIFT11',11,11000,1,'2026-01-05','PM:06:00','(11+1) Gold',1000,'MONTHLY','')")
        Dim grp = CInt(Exec("Select ID from ChitGroup Where Name='GIFT11'"))
        Exec("Insert Into Chitmembers(ChitGroup,ChitNo,AccountID,SNo,Date,Status) Values(" & grp & ",'G-1'," & acc & ",1,'2026-01-05','ACTIVE')")
        Dim member = CInt(Exec("Select ID from Chitmembers Where ChitNo='G-1'"))
        ' The menu asks for the member by chit number, name or phone.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "G-1"))
        App.Click(main.CH_CHITGIFT)
        Dim f = Child(Of frmChitGift)(main)
        Assert.Equal("GIFT11", f.LChitGroup.Text)
        ' A new term answered No leaves the window on the group's saved term.
        Dim term = f.LTerm.Text
        ' The two Message_Box handlers are told apart by Tag: the OK one takes the typed term, the
        ' YESNO one confirms it. This first pair declines 900+100, so the term label keeps its
        ' earlier text.
        Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                             m.TxtBOX.Text = "900+100"
                                             m.DialogResult = DialogResult.OK
                                         End Sub, Function(m) CStr(m.Tag) = "OK")
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.DialogResult = DialogResult.No, Function(m) CStr(m.Tag) = "YESNO")
        ClickOn(f, "LGiftValue")
        Assert.Equal(term, f.LTerm.Text)
        ' The second pair accepts 300+200, stored as the term text, with a gift value of 300 + 200
        ' = 500 and a count of two parts.
        Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                             m.TxtBOX.Text = "300+200"
                                             m.DialogResult = DialogResult.OK
                                         End Sub, Function(m) CStr(m.Tag) = "OK")
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.DialogResult = DialogResult.Yes, Function(m) CStr(m.Tag) = "YESNO")
        ClickOn(f, "LGiftValue")
        Assert.Equal(500, CInt(Exec("Select GiftValue from ChitGroup Where ID=" & grp)))
        Assert.Equal(2, CInt(Exec("Select GiftCount from ChitGroup Where ID=" & grp)))
        Assert.Equal("300+200", CStr(Exec("Select GiftTerm from ChitGroup Where ID=" & grp)))
        Close(f)
    End Sub

    ''' <summary>The petrol bunk windows no menu reaches open and close without a failed statement.</summary>
    <Theory>
    <InlineData(GetType(Pumpreading))>
    <InlineData(GetType(Pumpreading_2))>
    <InlineData(GetType(MASTER_Tank))>
    <InlineData(GetType(Tank_Measurement))>
    <InlineData(GetType(Master_Nosil))>
    <InlineData(GetType(Punk_Sales_DashBoard))>
    Public Sub Petrol_bunk_window_opens(form As Type)
        Dim main = Start()
        ' The length of the error file before the window opens marks where any text written while
        ' it is open would start.
        Dim errors = IO.Path.Combine(Application.StartupPath, "errorfile.txt")
        Dim before = If(IO.File.Exists(errors), IO.File.ReadAllText(errors).Length, 0)
        ' The window type comes from the theory data and is made with its parameterless
        ' constructor, then shown as an MDI child.
        Dim f = DirectCast(Activator.CreateInstance(form), Form)
        main.OpenChild(f)
        App.Pump()
        Close(f)
        Dim after = If(IO.File.Exists(errors), IO.File.ReadAllText(errors), "")
        ' Only text after the recorded length must be empty; Math.Min keeps Substring in range
        ' when the file has become shorter or was absent.
        Assert.Equal("", after.Substring(Math.Min(before, after.Length)))
    End Sub

    ''' <summary>The receipt window as a loan's caller fills it: the loan, its customer and the day of receipt.</summary>
    Private Shared Function OpenReceipt(main As MAINFORM, loanNo As String, account As Integer, day As Date) As frmPawn_Receptform
        ' The menu asks for the loan by number, name or phone; it is received today.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, loanNo))
        ' The loan search handler is registered before the menu click that shows it.
        App.Click(main.PB_PAWNRECEIPT)
        Dim f = Child(Of frmPawn_Receptform)(main)
        Assert.Equal(account, CInt(f.LAccount.Tag))
        Assert.Equal(loanNo, f.LoanNo.Text)
        ' Received on another day: the day the receipt is dated, as the caller sets it.
        f.LDate.Tag = Format(day, "yyyy-MM-dd")
        f.LDate.Text = Format(day, "dd/MM/yyyy")
        ' The rows loaded for today are cleared and GetData loads them again for the account, so
        ' the interest is worked out to the date set above.
        f.DGV.Rows.Clear()
        f.GetData(account)
        Return f
    End Function

    <Fact>
    Public Sub Pawn_loan_is_received_back_with_interest_and_closed()
        Dim main = Start()
        Dim acc = NewAccount("PAWN RECEIVER", 3)
        Dim id = NewLoan("PB-R1", acc, "ACTIVE", #2026-01-10#, 10000, 2, "HALF MONTH(UPTO 15)")
        ' Principal date 10 Feb; received 10 May: three months at 2% on 10000.
        Dim f = OpenReceipt(main, "PB-R1", acc, #2026-05-10#)
        Assert.Equal(600D, CDec(f.InterestAmount.Text))
        ' A total receipt of 10600 is split by the window into 600 of interest and 10000 of
        ' principal.
        f.Totalreceipt.Text = "10600"
        App.Pump()
        Assert.Equal(600D, CDec(f.InterestReceipt.Text))
        Assert.Equal(10000D, CDec(f.LoanReceipt.Text))
        ' The tender text is set to the invoice value, both found by name, so the receipt is fully
        ' paid before Summary and the save.
        f.Controls.Find("LTender", True)(0).Text = f.Controls.Find("LInvoicevalue", True)(0).Text
        f.Summary()
        ' The handler answers Yes to any visible Message_Box the save raises.
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.DialogResult = DialogResult.Yes, Function(m) m.Visible)
        ClickOn(f, "BTNSave")
        ' With all the principal paid the loan closes; AmountPaid holds the principal and the cash
        ' row the whole 10600.
        Assert.Equal("CLOSED", CStr(Exec("Select Status from Pawnbroker Where ID=" & id)))
        Assert.Equal(10000D, CDec(Exec("Select AmountPaid from Pawnbroker Where ID=" & id)))
        Assert.Equal(10600D, CDec(Exec("Select Credit from Cash_Body Where PBID=" & id)))
        Close(f)
    End Sub

    ''' <summary>Months of interest by the loan's interest type, from the principal date (day 10) to the day of receipt.</summary>
    <Theory>
    <InlineData("HALF MONTH(UPTO 15)", "2026-04-10", 2.0, 400.0)>
    <InlineData("HALF MONTH(UPTO 15)", "2026-04-15", 2.5, 500.0)>
    <InlineData("HALF MONTH(UPTO 15)", "2026-04-28", 3.0, 600.0)>
    <InlineData("FULL MONTH", "2026-04-11", 3.0, 600.0)>
    <InlineData("DAILY", "2026-04-26", 2.5, 500.0)>
    Public Sub Pawn_interest_counts_months_by_interest_type(interestType As String, day As String, months As Double, interest As Double)
        Dim main = Start()
        ' The interest type and day are in the account name, so each case has a customer of its
        ' own.
        Dim acc = NewAccount("PAWN RULE " & interestType & day, 3)
        ' Each case takes a new loan number from the shared counter, as all tests of the class
        ' share one database.
        Dim loanNo = "PB-T" & Threading.Interlocked.Increment(serial)
        ' Every case lends 10000 at 2% on 10 Jan, so interest counts from 10 Feb at 200 a month:
        ' HALF MONTH gives 2 months to 10 Apr, 2.5 to 15 Apr and 3 to 28 Apr, FULL MONTH gives 3
        ' already on 11 Apr, and DAILY gives 2.5 on 26 Apr.
        NewLoan(loanNo, acc, "ACTIVE", #2026-01-10#, 10000, 2, interestType)
        Dim f = OpenReceipt(main, loanNo, acc, Date.Parse(day))
        ' Val reads the leading number of the label text.
        Assert.Equal(CDec(months), CDec(Val(f.Months.Text)))
        Assert.Equal(CDec(interest), CDec(Val(f.InterestAmount.Text)))
        Close(f)
    End Sub

    <Fact>
    Public Sub Pawn_interest_counts_whole_months_when_received_early_in_a_later_month()
        Dim main = Start()
        Dim acc = NewAccount("PAWN MONTH END", 3)
        ' Lent on 28 December, so the principal date is 28 January.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "PAWN MONTH END"))
        ' The date window opened by clicking LDate sets the loan date to 28 Dec 2025 before the
        ' loan is saved.
        Dialogs.OnDialog(Of DATESEARCH)(Sub(d)
                                            d.MCalender.SetDate(#2025-12-28#)
                                            d.btnOk.PerformClick()
                                        End Sub)
        Dialogs.OnDialog(Of frmPawnMember)(Sub(m)
                                               ClickOn(m, "LDate")
                                               ClickOn(m, "BTNSave")
                                           End Sub)
        App.Click(main.PB_PAWNPAYMENT)
        Dim f = Child(Of frmPawnPaymentform)(main)
        Dialogs.OnDialog(Of frmPawnParticular)(Sub(p)
                                                   p.TParticular.Text = "CHAIN"
                                                   p.TWeight.Text = "10"
                                                   p.TQty.Text = "1"
                                                   ClickOn(p, "BTNSave")
                                               End Sub)
        f.LAddItems.Visible = True
        ClickOn(f, "LAddItems")
        ' LInterest of 2 and a rate of 4000 on 10 g lend 40000, so one month's interest is 800.
        f.LInterest.Text = "2"
        f.LRate.Text = "4000"
        ClickOn(f, "BTNSave")
        ' The receipt below finds this loan's number by account, since the window numbered it.
        Close(f)
        ' Received 3 March: one whole month to 28 February and 3 days more, so half a month more at 800 a month.
        Dim r = OpenReceipt(main, CStr(Exec("Select LoanNo from Pawnbroker Where Account=" & acc)), acc, #2026-03-03#)
        Assert.Equal(1.5D, CDec(Val(r.Months.Text)))
        Assert.Equal(1200D, CDec(Val(r.InterestAmount.Text)))
        Close(r)
    End Sub

    ''' <summary>Clicks a report item, takes the default options (today) with OK and returns the rows it lists.</summary>
    Private Shared Function Report(main As MAINFORM, item As DevExpress.XtraBars.BarItem, Optional todate As Date = Nothing) As DataTable
        App.Click(item)
        Dim rep = main.MdiChildren.OfType(Of MASTER_REPORT2)().Last()
        ' An omitted date is Nothing, the default date, so the to-date is changed only when the
        ' caller passes one.
        If todate <> Nothing Then rep.Ttodate.Value = todate
        rep.OK_BUTTON.PerformClick()
        App.Pump()
        ' The grid's DataSource is taken before the window closes, and the table is returned after
        ' Close.
        Dim rows = DirectCast(rep.DGV.DataSource, DataTable)
        Close(rep)
        Return rows
    End Function

    <Fact>
    Public Sub Loan_summary_lists_the_days_loans_with_their_customer()
        Dim main = Start()
        Dim acc = NewAccount("SUMMARY HOLDER", 3)
        ' Dated today, the loan falls within the report's default of today.
        NewLoan("PB-S1", acc, "ACTIVE", Now.Date, 7500, 1.5D, "FULL MONTH")
        Dim r = Report(main, main.PB_LOANSUMMARY).Rows.Cast(Of DataRow)().Single(Function(x) CStr(x("LoanNo")) = "PB-S1")
        Assert.Equal("SUMMARY HOLDER", CStr(r("Customer")))
        Assert.Equal(7500D, CDec(r("Amount")))
        Assert.Equal("ACTIVE", CStr(r("Status")))
    End Sub

    <Fact>
    Public Sub Chit_receipts_and_members_reports_list_the_members_instalment()
        Dim main = Start()
        Dim acc = NewAccount("REPORT MEMBER", 3)
        Exec("Insert Into ChitGroup(Name,Months,Amount,Status,Date,Time,Type,Due,Scheme,Prefix) Values('REP5',5,5000,1,'" & Format(Now.Date, "yyyy-MM-dd") & "','PM:06:00','(11+1) Gold',1000,'MONTHLY','')")
        Dim grp = CInt(Exec("Select ID from ChitGroup Where Name='REP5'"))
        Exec("Insert Into Chitmembers(ChitGroup,ChitNo,AccountID,SNo,Date,Status) Values(" & grp & ",'RP-1'," & acc & ",1,'" & Format(Now.Date, "yyyy-MM-dd") & "','ACTIVE')")
        Dim member = CInt(Exec("Select ID from Chitmembers Where ChitNo='RP-1'"))
        Exec("Insert Into ChitReceipt(SNo,Name,ChitSNo,ChitMemberID,ChitGroup,ChitValue,Due,NetPay,Paymentdate,AccountID,Paid) Values(1,'REP5/1/1',1," & member & "," & grp & ",5000,1000,0,'" & Format(Now.Date, "yyyy-MM-dd") & "'," & acc & ",1000)")
        Dim rid = CInt(Exec("Select ID from ChitReceipt Where ChitMemberID=" & member))
        ' A cash row dated today ties the receipt, group and member to voucher CRV-900, the row
        ' the receipts report must list.
        Exec("Insert Into Cash_Body(VNo,Type,Date,Contra,Account,ChitReceiptID,ChitGroupID,ChitMemberID,Credit,Debit,GoldGain) Values('CRV-900','Cash','" & Format(Now.Date, "yyyy-MM-dd") & "',37," & acc & "," & rid & "," & grp & "," & member & ",1000,0,'0.2')")
        ' No column name is assumed: a row counts when any of its columns reads CRV-900, and & ""
        ' turns DBNull into an empty string so CStr does not fail.
        Dim receipts = Report(main, main.CH_CHITRECEIPTS).Rows.Cast(Of DataRow)().Where(Function(x) x.Table.Columns.Cast(Of DataColumn)().Any(Function(c) CStr(x(c) & "") = "CRV-900")).ToList()
        Assert.Single(receipts)
        Assert.Equal(1000D, CDec(receipts(0)("Amount")))
        Dim members = Report(main, main.CH_CHITMEMBERS).Rows.Cast(Of DataRow)().Single(Function(x) CStr(x("ChitNo")) = "RP-1")
        Assert.Equal("REPORT MEMBER", CStr(members("Member")))
        Assert.Equal("REP5", CStr(members("ChitGroup")))
    End Sub

    <Fact>
    Public Sub Loan_expired_and_loan_closed_list_their_loans()
        Dim main = Start()
        Dim acc = NewAccount("EXPIRY HOLDER", 3)
        ' Lent a year ago: its return date is today.
        NewLoan("PB-E1", acc, "ACTIVE", Now.Date.AddMonths(-12), 4000, 2, "FULL MONTH")
        ' A closed loan is added so that the expired list must leave it out and the closed list
        ' must show only it.
        NewLoan("PB-C1", acc, "CLOSED", Now.Date.AddMonths(-3), 3000, 2, "FULL MONTH")
        App.Click(main.PB_LOANEXPIRED)
        Dim f = Child(Of Master_PawnMEMBER)(main)
        Dim loans = f.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(f.A_SNo.Name).Value)).ToList()
        Assert.Contains("PB-E1", loans)
        Assert.DoesNotContain("PB-C1", loans)
        Close(f)
        App.Click(main.PB_LOANCLOSED)
        f = Child(Of Master_PawnMEMBER)(main)
        loans = f.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(f.A_SNo.Name).Value)).ToList()
        Assert.Contains("PB-C1", loans)
        Assert.DoesNotContain("PB-E1", loans)
        Close(f)
    End Sub

    <Fact>
    Public Sub Attendance_and_salary_reports_list_the_days_attendance()
        Dim main = Start()
        Dim staff = NewAccount("STAFF REPORT", 6, ",BasicSalary,Bata", ",9000,50")
        Exec("Insert Into Staffattendance_Body(Account,Date,Morning,Evening,Permission) Values(" & staff & ",'" & Format(Now.Date, "yyyy-MM-dd") & "',1,0.5,'LATE')")
        Dim r = Report(main, main.PL_DAILYATTENDANCE).Rows.Cast(Of DataRow)().Single(Function(x) CStr(x("Employee")) = "STAFF REPORT")
        Assert.Equal(1D, CDec(r("Morning")))
        Assert.Equal(0.5D, CDec(r("Evening")))
        Assert.Equal("LATE", CStr(r("Permission")))
        ' Three quarters of a day: 9000 / 30 x 0.75 + 50 x 0.75.
        Dim pay = Report(main, main.PL_SALARYSTATEMENT).Rows.Cast(Of DataRow)().Single(Function(x) CStr(x("Employee")) = "STAFF REPORT")
        ' Days of 0.75 round to 0.8, since Math.Round takes a half to the even digit; the salary
        ' is 225 + 37.5 = 262.5.
        Assert.Equal(0.8D, Math.Round(CDec(pay("Days")), 1))
        Assert.Equal(262.5D, CDec(pay("Salary")))
    End Sub

    ''' <summary>A receipt that pays more interest or principal than is due, or a discount above what is paid, is refused and writes nothing.</summary>
    <Theory>
    <InlineData("500", "0", "0", "Excess interest not allowed")>
    <InlineData("400", "10001", "0", "Excess loan not allowed")>
    <InlineData("0", "0", "50", "Invalid discount")>
    Public Sub Pawn_receipt_refuses_amounts_beyond_the_dues(interest As String, principal As String, discount As String, message As String)
        Dim main = Start()
        Dim acc = NewAccount("PAWN EXCESS " & message, 3)
        Dim loanNo = "PB-X" & Threading.Interlocked.Increment(serial)
        ' Each case has its own loan and account, so the cash rows counted below are its own.
        Dim id = NewLoan(loanNo, acc, "ACTIVE", #2026-01-10#, 10000, 2, "HALF MONTH(UPTO 15)")
        ' Two months' interest is due on 10 April: 400.
        Dim f = OpenReceipt(main, loanNo, acc, #2026-04-10#)
        ' The typed amounts go past the dues: 500 interest against 400 due, 10001 principal
        ' against 10000, or a discount of 50 when nothing is paid.
        f.InterestReceipt.Text = interest
        f.LoanReceipt.Text = principal
        f.Discount.Text = discount
        f.Summary()
        Assert.Contains(message, f.LError.Text)
        ' The message box the refused save raises is answered OK; no cash row and the unchanged
        ' status then show nothing was written.
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.DialogResult = DialogResult.OK, Function(m) m.Visible)
        ClickOn(f, "BTNSave")
        Assert.Equal(0, CInt(Exec("Select Count(*) from Cash_Body Where PBID=" & id)))
        Assert.Equal("ACTIVE", CStr(Exec("Select Status from Pawnbroker Where ID=" & id)))
        Close(f)
    End Sub

    <Fact>
    Public Sub Chit_payment_shows_the_members_paid_and_pending_dues()
        Dim main = Start()
        Dim acc = NewAccount("PAYOUT MEMBER", 3)
        Exec("Insert Into ChitGroup(Name,Months,Amount,Status,Date,Time,Type,Due,Scheme,Prefix) Values('PAY2',2,2000,1,'2026-01-05','PM:06:00','(11+1) Gold',1000,'MONTHLY','')")
        Dim grp = CInt(Exec("Select ID from ChitGroup Where Name='PAY2'"))
        Exec("Insert Into Chitmembers(ChitGroup,ChitNo,AccountID,SNo,Date,Status) Values(" & grp & ",'PY-1'," & acc & ",1,'2026-01-05','ACTIVE')")
        Dim member = CInt(Exec("Select ID from Chitmembers Where ChitNo='PY-1'"))
        Exec("Insert Into ChitReceipt(SNo,Name,ChitSNo,ChitMemberID,ChitGroup,ChitValue,Due,NetPay,Paymentdate,AccountID,Paid) Values(1,'PAY2/1/1',1," & member & "," & grp & ",2000,1000,0,'2026-01-05'," & acc & ",1000)")
        ' Of two monthly dues the first is paid 1000 and the second nothing, giving 2 dues, 1
        ' paid, 1 left and 1000 paid; with a due unpaid the matured label stays hidden.
        Exec("Insert Into ChitReceipt(SNo,Name,ChitSNo,ChitMemberID,ChitGroup,ChitValue,Due,NetPay,Paymentdate,AccountID,Paid) Values(2,'PAY2/1/2',1," & member & "," & grp & ",2000,1000,0,'2026-02-05'," & acc & ",0)")
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "PY-1"))
        App.Click(main.CH_CHITPAYMENT)
        Dim f = Child(Of frmChitPaymentform)(main)
        Assert.Equal("PAYOUT MEMBER", f.LAccount.Text)
        Assert.Equal("PAY2", f.LChitGroup.Text)
        Assert.Equal(2D, CDec(Val(f.LDues.Text)))
        Assert.Equal(1D, CDec(Val(f.LPaidDues.Text)))
        Assert.Equal(1D, CDec(Val(f.LBalanceDues.Text)))
        Assert.Equal(1000D, CDec(Val(f.LPaid.Text)))
        Assert.False(f.LMatured.Visible)
        Close(f)
    End Sub

    ''' <summary>Picks the first row the search text gives in a frmSEARCH list.</summary>
    Private Shared Sub Choose(s As frmSEARCH, text As String)
        s.SEARCHTXT.Text = text
        App.Pump()
        ' frmSEARCH is confirmed with BTN_OK, where frmSEARCHDIALOG in Pick takes Enter.
        ClickOn(s, "BTN_OK")
    End Sub

    ''' <summary>A customer, a chit scheme and the customer enrolled in it, made through their windows; returns the member's ID.</summary>
    Private Shared Function Enrol(main As MAINFORM, customer As String, scheme As String, amount As String, months As String) As Integer
        App.Click(main.AC_CUSTOMER)
        ' The customer handler fills the full name and presses OK; it is in place before
        ' BTN_Newaccount opens the add-customer window.
        Dialogs.OnDialog(Of frmAddCustomer)(Sub(c)
                                                c.Fullnametxt.Text = customer
                                                c.OK_Button.PerformClick()
                                            End Sub)
        ClickOn(Child(Of frmMastercustomer)(main), "BTN_Newaccount")
        Close(Child(Of frmMastercustomer)(main))
        App.Click(main.CH_CHITSCHEME)
        Dialogs.Answer("Confirm To Create Group?", "Yes")
        Dialogs.OnDialog(Of frmGROUP)(Sub(g)
                                          g.TName.Text = scheme
                                          g.TAmount.Text = amount
                                          g.TMonth.Text = months
                                          ClickOn(g, "BTNSave")
                                      End Sub)
        ClickOn(Child(Of frmGROUPMASTER)(main), "BTN_New")
        Close(Child(Of frmGROUPMASTER)(main))
        ' The scheme search is answered as the member menu opens, and the customer search and
        ' member window as BTN_Add runs.
        Dialogs.OnDialog(Of frmSEARCH)(Sub(s) Choose(s, scheme))
        App.Click(main.CH_CHITMEMBER)
        Dialogs.OnDialog(Of frmSEARCH)(Sub(s) Choose(s, customer))
        Dialogs.OnDialog(Of frmChitMembers)(Sub(c) ClickOn(c, "BTNSave"))
        ClickOn(Child(Of frmGROUPMEMBER)(main), "BTN_Add")
        Close(Child(Of frmGROUPMEMBER)(main))
        ' The member is found through the account's Fullname, as typed in the add-customer window.
        Return CInt(Exec("Select ID from Chitmembers Where AccountID=(Select ID from Master_Account Where Fullname='" & customer & "')"))
    End Function

    <Fact>
    Public Sub Chit_payout_of_a_matured_member_is_reported_and_leaves_the_payable_list()
        Dim main = Start()
        ' A one-month scheme of 5000, so its one instalment matures the member.
        Dim member = Enrol(main, "PAYOUT TAKER", "PAYOUT1", "5000", "1")
        ' The day's gold rate, by which the receipt turns the instalment into grams.
        Dialogs.OnDialog(Of frmGOLD_Update)(Sub(g)
                                                g.LGOLD.Text = "5000"
                                                g.Button1.PerformClick()
                                            End Sub)
        ' The home panel's Ornament item opens the gold rate window, which the handler above sets
        ' to 5000.
        main.MainPanel.Controls.OfType(Of frmHome)().Last().Ornament.PerformItemClick()
        ' The one instalment, received in cash.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "PAYOUT TAKER"))
        App.Click(main.CH_CHITRECEIPT)
        Dim r = Child(Of frmChitreceptform2)(main)
        ' The whole 5000 is received in cash through the tender window raised by F9.
        r.DGV.Rows(0).Cells(r.Amount.Name).Value = 5000
        r.Summary()
        Dialogs.OnDialog(Of frmTENDER)(Sub(t)
                                           t.TMode.Text = "Cash"
                                           t.TCash.Text = "5000"
                                           ClickOn(t, "Ok_btn")
                                       End Sub)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(r, {New KeyEventArgs(Keys.F9)})
        App.Pump()
        ClickOn(r, "BTNSave")
        Close(r)
        ' Matured in a month: payable as on then, until paid out.
        Dim payable = Function() Report(main, main.CH_CHITPAYABLE, Now.Date.AddMonths(2)).Rows.Cast(Of DataRow)().Count(Function(x) CStr(x("Member")).StartsWith("PAYOUT TAKER"))
        ' Payable counts rows whose member starts with the customer name, with the report's
        ' to-date two months ahead, past the maturity.
        Assert.Equal(1, payable())
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "PAYOUT TAKER"))
        App.Click(main.CH_CHITPAYMENT)
        Dim f = Child(Of frmChitPaymentform)(main)
        ' The paid instalment makes the member matured, with 5000 credited.
        Assert.True(f.LMatured.Visible)
        Assert.Equal(5000D, CDec(Val(f.LCreditedAmount.Text)))
        ' Save and print: the payout is stored and its bill printed to the PDF queue.
        Dim t0 = Date.Now
        ' The time taken before printing is passed with voucher CPV-1 to Printer.Printed, which
        ' must return one bill.
        ClickOn(f, "BTNPrint")
        Close(f)
        ' The pattern allows line breaks between the name and the amount in the printed text.
        Assert.Matches("PAYOUT TAKER(.|\n)*5000", Printer.Printed(t0, "CPV-1").Single())
        Dim paid = Report(main, main.CH_CHITPAYMENTS).Rows.Cast(Of DataRow)().Single(Function(x) CStr(x("Member")).StartsWith("PAYOUT TAKER"))
        Assert.Equal(5000D, CDec(paid("Amount")))
        Assert.Equal("PAYOUT1", CStr(paid("ChitGroup")))
        ' After the payout the member no longer counts as payable.
        Assert.Equal(0, payable())
        Assert.Equal(-5000D, CDec(Exec("Select Sum(Debit)-Sum(Credit) From S_B_Accountledger Where AccountID=37 And VNo Like 'CPV-%'")))
    End Sub

    ''' <summary>A one-piece tag of a new product, made through the location, unit, product and tag windows.</summary>
    Private Shared Sub MakeTag(main As MAINFORM, product As String, tagNo As String, weight As String, rate As String)
        App.Click(main.PR_LOCATION_UPDATE)
        Dim loc = Child(Of frmLocation)(main)
        Dialogs.OnDialog(Of MASTER_SECTION)(Sub(f)
                                                f.Typetxt.Text = "GOLD"
                                                f.NameTxt.Text = "GIFT SHELF"
                                                ClickOn(f, "BTNSave")
                                                f.Close()
                                            End Sub)
        ' The section and counter handlers are each registered before the button click that opens
        ' their window.
        loc.BTNSECTION.PerformClick()
        Dialogs.OnDialog(Of MASTER_LOCATION)(Sub(f)
                                                 f.Sectiontxt.Text = "GIFT SHELF"
                                                 f.NameTxt.Text = "GIFT COUNTER"
                                                 f.Shortnametxt.Text = "GC"
                                                 ClickOn(f, "BTNSave")
                                                 f.Close()
                                             End Sub)
        loc.BTNCOUNTER.PerformClick()
        Close(loc)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = Child(Of Master_Product)(main)
        Dialogs.OnDialog(Of MASTER_Unit)(Sub(f)
                                             f.NameTxt.Text = "GMS"
                                             f.RateTxt.Text = "1"
                                             ClickOn(f, "BTNSave")
                                             f.Close()
                                         End Sub)
        pm.SimpleButton1.PerformClick()
        Dialogs.OnDialog(Of frmProduct)(Sub(f)
                                            f.TypeTxt.Text = "Gold"
                                            f.NameTxt.Text = product
                                            f.UnitTxt.Text = "GMS"
                                            f.TaxTxt.Text = "GST 3%"
                                            f.Stocklocationtxt.Text = "GIFT COUNTER"
                                            ClickOn(f, "BTNSave")
                                        End Sub)
        pm.MPGroup.PerformClick()
        Close(pm)
        App.Click(main.PR_TAG_ENTRY)
        Dim tag = Child(Of frmTagEntry_II)(main)
        tag.Productname.Text = product
        tag.Purity.Text = "22K"
        tag.TagNo.Text = tagNo
        tag.Pieces.Text = "1"
        tag.GrsWeight.Text = weight
        ' The sales rate of the tag is the coin's price in the gift test.
        tag.SalesRate.Text = rate
        ' The tag's confirmation Message_Box is answered by pressing its OK button.
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.OK.PerformClick())
        ClickOn(tag, "BTNSave")
        Close(tag)
    End Sub

    <Fact>
    Public Sub Chit_gift_issued_by_tag_is_listed_when_the_members_gift_window_opens_again()
        Dim main = Start()
        Enrol(main, "GIFT TAKER", "GIFTPLAN", "12000", "12")
        ' A 2.5 g coin tagged GC1 and priced at 1500.
        MakeTag(main, "GIFT COIN", "GC1", "2.5", "1500")
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "GIFT TAKER"))
        App.Click(main.CH_CHITGIFT)
        Dim f = Child(Of frmChitGift)(main)
        ' The group's gift is worth 1000; the member pays the rest of the coin's 1500.
        Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                             m.TxtBOX.Text = "1000"
                                             m.DialogResult = DialogResult.OK
                                         End Sub, Function(m) CStr(m.Tag) = "OK")
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.DialogResult = DialogResult.Yes, Function(m) CStr(m.Tag) = "YESNO")
        ClickOn(f, "LGiftValue")
        ' The barcode is typed and Enter raised through OnKeyDown, loading the tagged product; the
        ' excess is the coin's 1500 less the 1000 gift: 500.
        f.TBarcode.Text = "GC1"
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.TBarcode, {New KeyEventArgs(Keys.Enter)})
        App.Pump()
        Assert.Equal("GIFT COIN", f.LParticular.Text)
        Assert.Equal(500D, CDec(Val(f.LExcess.Text)))
        ClickOn(f, "BTNSave")
        Close(f)
        ' Opened again for the member, the gift window lists the issued gift as product.tag at the
        ' gift's 1000.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s) Pick(s, "GIFT TAKER"))
        App.Click(main.CH_CHITGIFT)
        f = Child(Of frmChitGift)(main)
        Dim gift = f.GV.Rows.Cast(Of DataGridViewRow)().Single()
        Assert.Equal("GIFT COIN.GC1", CStr(gift.Cells(f.Particular.Name).Value))
        Assert.Equal(1000D, CDec(gift.Cells(f.Amount.Name).Value))
        Assert.Equal(1000D, CDec(Val(f.IssuedValue.Text)))
        Close(f)
        ' The coin has left stock.
        Assert.Equal(0D, CDec(Exec("Select Sum(RQty)-Sum(IQty) From Torlarel_Stock Where TagNo='GC1'")))
    End Sub

End Class
