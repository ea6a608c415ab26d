Imports DevExpress.XtraEditors

Partial Public Class frmChitMembers
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Handlers behind a chit member card, where most labels work as buttons: each prompts for a
    ''' value and, for a saved member (ChitMemberID not 0), writes the change straight into
    ''' Chitmembers, ChitReceipt or the Cash tables, while a new card only changes the label. Load
    ''' decides Mode (NEW or EDIT), which the status and save buttons check, and fills the labels
    ''' that the other handlers read back, such as LDate.Tag, LDueAmount and LChitCategory. Account,
    ''' group and status changes first ask for a password matched against Master_User. After a
    ''' write, most handlers set DialogResult to OK so the caller can tell the card changed.
    ''' </summary>
    Public WithEvents LStatus As DevExpress.XtraEditors.LabelControl
    Public WithEvents GV As MyDataGridView

    Private Sub LChitNo_Click(sender As Object, e As EventArgs) Handles LChitNo.Click
        ' The current number is offered as the default text of the prompt.
        Dim ChitNo As String = General_Class.Cus_Msg_Box("ChitNo?", "Enter ChitNo?", True, LChitNo.Text, "INPUTOKCANCEL")
        ' A number held by any member row, in any group, is refused, and the group of the member
        ' who holds it is shown.
        If General_Class.SingleInteger("Select Count(*) from Chitmembers M Where ChitNo ='" & ChitNo.Replace("'", "''") & "'", False) <> 0 Then
            ' The correlated subquery turns the clashing member's ChitGroup ID into that group's
            ' name.
            Dim OtherGroup As String = General_Class.SingleString("Select (Select Name from Chitgroup Where M.ChitGroup =id) from Chitmembers M Where ChitNo  ='" & ChitNo.Replace("'", "''") & "'")
            General_Class.Cus_Msg_Box("ChitNo Exist!", OtherGroup & " ChitNo Already Exist", False, "", "OK")
            Exit Sub
        End If

        ' Load reads Prefix inside a Try, so it can still be Nothing here; it is made empty before
        ' use.
        If Prefix Is Nothing Then
            Prefix = ""
        End If
        ' Every occurrence of the prefix is removed and one prefix is put back in front, so with
        ' prefix CH, typing either 25 or CH25 gives CH25.
        Dim negativeSub As String = ChitNo
        If Prefix <> "" Then
            negativeSub = negativeSub.Replace(Prefix, "")
        End If
        Dim Val1 As String = negativeSub
        Dim result As String = Prefix & Val1
        LChitNo.Text = result
        ' Only a saved member is written at once; on a new card the label alone holds the number
        ' until the caller stores it.
        If ChitMemberID <> 0 Then
            General_Class.Cmd_Execute("UPDATE CHITMEMBERS SET CHITNO='" & LChitNo.Text.Replace("'", "''") & "' WHERE ID='" & ChitMemberID & "'")
        End If

    End Sub

    Private Sub LChitGroup_Click(sender As Object, e As EventArgs) Handles LChitGroup.Click
        Dim CF As New frmSEARCH
        ' Only the label and ChitGroupId change here; nothing is written to the database, unlike
        ' BTNChangeGroup_Click.
        CF.Query = "Select ID,Name,Amount from ChitGroup Where Name Like '%#values#%'"
        If CF.ShowDialog = Windows.Forms.DialogResult.OK Then
            LChitGroup.Text = CF.Quota
            ChitGroupId = CF.QuotaID
        End If
    End Sub

    Private Sub BTN_Changeaccount_Click(sender As Object, e As EventArgs) Handles BTN_Changeaccount.Click
        Using PF As New PASSWORDFORM
            If PF.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The password passes if it matches any user row of type ADMIN or MANAGER; the
                ' check counts matching rows and asks for no user name.
                If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & PF.TextBox1.Text.Replace("'", "''") & "'", False) Then
                    Dim Af As New frmSEARCHDIALOG
                    Af.Tag = "ACCOUNT"
                    ' The extra clause handed to the search dialog limits the list to accounts of
                    ' AccountType 3, the type frmAddCustomer gives the C short-code prefix.
                    Af.AccessibleDescription = " and AccountType in (3)"
                    If Af.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The chosen account's ID is read from the search box's Tag; Val gives 0
                        ' when it is empty.
                        Dim ID As Decimal = Val(Af.SEARCHTXT.Tag)

                        ' On this member's cash lines, debit lines take the new account as Contra
                        ' and credit lines take it as Account.
                        General_Class.Cmd_Execute("Update Cash_body set Contra='" & ID & "' Where ChitMemberID =" & ChitMemberID & " and Debit <>0")
                        General_Class.Cmd_Execute("Update Cash_body set Account='" & ID & "' Where ChitMemberID =" & ChitMemberID & " and Credit <>0")
                        ' This must follow the two updates above: the header of the member's
                        ' highest VNo takes the highest Account on the member's lines as its
                        ' Contra, which now reflects the new account.
                        General_Class.Cmd_Execute("Update Cash_Header Set Contra=(Select Max(Account) from Cash_body Where  ChitMemberID =" & ChitMemberID & "   ) Where VNo=(Select Max(VNo) from Cash_body Where  ChitMemberID =" & ChitMemberID & "   )")

                        ' The member row and all its receipts then point at the new account.
                        General_Class.Cmd_Execute("Update  Chitmembers Set AccountID='" & ID & "' Where ID= " & ChitMemberID & "")
                        General_Class.Cmd_Execute("Update  Chitreceipt Set AccountID='" & ID & "' Where ChitMemberID= " & ChitMemberID & "")
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    End If
                End If
            End If
        End Using
    End Sub

    Private Sub BTNChangeGroup_Click(sender As Object, e As EventArgs) Handles BTNChangeGroup.Click
        Using PF As New PASSWORDFORM
            If PF.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Changing the group is stricter than changing the account: only an ADMIN password
                ' passes.
                If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN') And Password='" & PF.TextBox1.Text.Replace("'", "''") & "'", False) Then
                    Dim CF As New frmSEARCH
                    CF.Query = "Select ID,Name,Amount from ChitGroup Where Name Like '%#values#%'"
                    Dim ChitGroup As Integer = 0
                    If CF.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ChitGroup = Val(CF.QuotaID)
                        ' Receipts and cash lines are moved only when the member row update
                        ' succeeds.
                        If General_Class.Cmd_Execute("Update  Chitmembers SEt ChitGroup='" & ChitGroup & "' Where ID='" & ChitMemberID & "'") Then
                            ' Each receipt is renamed as group name/ChitSNo/SNo and repriced from
                            ' the new group; a receipt with chitsno 2 and sno 5 in group Gold
                            ' becomes Gold/2/5.
                            General_Class.Cmd_Execute("Update  ChitReceipt SEt name= (Select Name  from Chitgroup Where '" & ChitGroup & "' =ID)+'/'+convert(nvarchar(20),chitsno)+'/'+convert(nvarchar(20),sno), ChitGroup='" & ChitGroup & "',ChitValue =(Select Amount  from Chitgroup Where '" & ChitGroup & "' =ID) ,Due =(Select Due  from Chitgroup Where '" & ChitGroup & "' =ID) Where ChitMemberID='" & ChitMemberID & "'")

                            General_Class.Cmd_Execute("Update  Cash_Body SEt ChitGroup='" & ChitGroup & "' Where ChitMemberID='" & ChitMemberID & "'")

                            Dim CM As New DataTable
                            ' After the update above, all of the member's receipts share one
                            ' group, so the first row holds the receipt count (CC) and that
                            ' group's Months (GC).
                            CM = General_Class.Get_Datatable("Select Count(*) as CC,(Select Months  from Chitgroup Where M.ChitGroup=ID) as GC  from ChitReceipt M Where ChitMemberID ='" & ChitMemberID & "' Group By ChitGroup")
                            If Not CM.Rows.Count = 0 Then
                                Dim CG As Integer = CM.Rows(0).Item(1)
                                Dim CMe As Integer = CM.Rows(0).Item(0)
                                ' Receipts are added only when the new group has more months than
                                ' the member has receipts; with 10 receipts and 12 months, SNo 11
                                ' and 12 are inserted, and with fewer months the loop runs zero
                                ' times.
                                If Not CG = CMe Then
                                    Dim CHI As Integer = ChitMemberID
                                    Dim TM As Integer = General_Class.SingleInteger("Select Months from Chitgroup Where id='" & Val(ChitGroup) & "'", False)
                                    Dim value As Integer = General_Class.SingleInteger("Select amount from Chitgroup Where id='" & Val(ChitGroup) & "'", False)
                                    Dim GName As String = General_Class.SingleString("Select Name from Chitgroup Where id='" & Val(ChitGroup) & "'")
                                    Dim SNO As Integer = CMe + 1
                                    ' Every inserted receipt reuses the member's highest ChitSNo,
                                    ' or 0 when there is none.
                                    Dim ChitSerial As Integer = General_Class.SingleInteger("Select IsNull(Max(ChitSNo),0) from ChitReceipt Where ChitMemberID='" & CHI & "'", False)

                                    For i = SNO To CG
                                        ' A FLEXI CASH card uses its own due amount as both
                                        ' ChitValue and Due, while other schemes take the group's
                                        ' Amount and Due; Paymentdate is the member's Date plus
                                        ' i-1 months, so SNo 11 falls ten months after joining.
                                        General_Class.Cmd_Execute("Insert Into ChitReceipt( SNo,Name,ChitSNo,ChitmemberID,ChitGroup,ChitValue,Due,NetPay,Paymentdate,AccountID) select " & i & " as SNo,'" & GName.Replace("'", "''") & "/" & ChitSerial & "/" & i & "' as Name," & ChitSerial & " as  ChitSNo," & CHI & " as ChitmemberID,ID as Chitgroup,Case When '" & LChitCategory.Text.Replace("'", "''") & "'='FLEXI CASH' THEN '" & Val(LDueAmount.Text) & "' ELSE  Amount END as ChitValue,Case When '" & LChitCategory.Text.Replace("'", "''") & "'='FLEXI CASH' THEN '" & Val(LDueAmount.Text) & "' ELSE  Due END Due,0 as NetPay,(Select DATEADD(MONTH ," & i - 1 & ",Date) FROM Chitmembers Where ID=" & CHI & ") as Paymentdate,'" & AccountID & "' from chitgroup c Where ID='" & Val(ChitGroup) & "'")
                                    Next
                                End If
                                ' This pass covers all of the member's receipts, including those
                                ' just inserted, and sets name, ChitValue and Due from each
                                ' receipt's group whatever the scheme.
                                General_Class.Cmd_Execute("Update ChitReceipt Set  Name=(Select Name from Chitgroup Where ChitReceipt.ChitGroup =ID) +'/'+Convert(nvarchar(10),ChitSNo) +'/'+Convert(nvarchar(10),SNo)  ,ChitValue=(Select Amount  from Chitgroup Where ChitReceipt.ChitGroup =ID) ,Due=(Select Due   from Chitgroup Where ChitReceipt.ChitGroup =ID) Where ChitmemberID='" & ChitMemberID & "'")

                                Me.DialogResult = Windows.Forms.DialogResult.OK
                            End If
                        End If

                    End If
                End If
            End If
        End Using
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
    End Sub

    ''' <summary>
    ''' Lists this member's Cash_Body lines whose voucher starts with Cg- as grid rows and totals
    ''' their Amount into IssuedValue and their Quantity into LGift; IssuedValue is reset first, but
    ''' LGift adds to whatever it already shows.
    ''' </summary>
    Sub ChitLoad(ByVal ID As Integer)
        Try
            IssuedValue.Text = 0
            Dim A As New DataTable
            ' Particular joins Comment1 and the batch number from Master_Batchlist with a dot, and
            ' a missing part becomes empty text, so a line with no batch shows its comment
            ' followed by a dot.
            A = General_Class.Get_Datatable("Select IsNull(Comment1,'') +'.'+IsNull((Select BatchNo from Master_Batchlist where ID=M.BatchNo),'') as BatchNo,Rate,Amount,IsNull(Quantity,0) as Qty from Cash_Body m Where VNo Like 'Cg-%' And IsNull(ChitMemberID,0)='" & ID & "'")
            For i = 0 To A.Rows.Count - 1
                GV.Rows.Add()
                GV.Rows.Item(i).Cells.Item(Particular.Name).Value = A.Rows(i).Item("Batchno")
                GV.Rows.Item(i).Cells.Item(Rate.Name).Value = A.Rows(i).Item("Rate")
                GV.Rows.Item(i).Cells.Item(Amount.Name).Value = A.Rows(i).Item("Amount")
                GV.Rows.Item(i).Cells.Item(Qty.Name).Value = A.Rows(i).Item("Qty")
                IssuedValue.Text = Val(IssuedValue.Text) + Val(A.Rows(i).Item("Amount"))
                LGift.Text = Val(LGift.Text) + Val(A.Rows(i).Item("Qty"))
            Next
        Catch ex As Exception
            ' Any failure while reading or filling is shown in a message box, and the rows added
            ' so far stay.
            General_Class.Cus_Msg_Box("Error", ex.Message, False, "", "OK")
        End Try

    End Sub

    ''' <summary>
    ''' Status can change only on a saved card, and only between ACTIVE and APPLICATION.
    ''' </summary>
    Private Sub BTN_STATUS_Click(sender As Object, e As EventArgs) Handles BTN_STATUS.Click
        If Mode = "EDIT" Then
            Dim data As String = ""
            ' The opposite status is offered; any other current status leaves data empty, so the
            ' dialog offers an empty value.
            If LStatus.Text.ToUpper = "ACTIVE" Then
                data = "APPLICATION"
            ElseIf LStatus.Text.ToUpper = "APPLICATION" Then
                data = "ACTIVE"
            End If
            Using PF As New PASSWORDFORM
                If PF.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & PF.TextBox1.Text.Replace("'", "''") & "'", False) Then
                        Dim CF As New frmSEARCH
                        ' The search dialog gets a one-row query, so its only choice is the status
                        ' picked above.
                        CF.Query = "Select 0 AS ID,'" & data & "' AS DATA "
                        If CF.ShowDialog = Windows.Forms.DialogResult.OK Then
                            LStatus.Text = CF.Quota

                            ' The chosen text goes into the member row only after the dialog
                            ' returns OK.
                            General_Class.Cmd_Execute("Update  Chitmembers SEt STATUS='" & LStatus.Text.Replace("'", "''") & "' Where ID='" & ChitMemberID & "'")
                            Me.DialogResult = Windows.Forms.DialogResult.OK
                        End If
                    End If
                End If
            End Using
        End If

    End Sub

    Private Sub LGiftValue_Click(sender As Object, e As EventArgs) Handles LGiftValue.Click
        Dim GiftValue As Decimal = 0
        ' Val turns a non-numeric entry into 0.
        GiftValue = Val(General_Class.Cus_Msg_Box("Enter Gift Value:", "Enter Gift", True, "", "OK"))

        If ChitMemberID = 0 Then
            LGiftValue.Text = GiftValue
        Else
            ' The confirmation shows the old and new values, such as Update 500 To 750; only the
            ' answer YES writes.
            If General_Class.Cus_Msg_Box("Confirm to Update", "Update " & Val(LGiftValue.Text) & " To " & GiftValue, False, "", "YESNO") = "YES" Then
                LGiftValue.Text = GiftValue
                If General_Class.Cmd_Execute("Update  Chitmembers SEt Giftvalue='" & Val(LGiftValue.Text) & "' Where ID='" & ChitMemberID & "'") Then
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            End If
        End If
    End Sub

    Private Sub LGiftno_Click(sender As Object, e As EventArgs) Handles LGiftno.Click
        Dim giftno As Decimal = 0
        ' Works like the gift value, but stores the count in the Gift column.
        giftno = Val(General_Class.Cus_Msg_Box("Enter Gift Qty:", "Enter Gift", True, "", "OK"))

        If ChitMemberID = 0 Then
            LGiftno.Text = giftno
        Else
            If General_Class.Cus_Msg_Box("Confirm to Update", "Update " & Val(LGiftno.Text) & " To " & giftno, False, "", "YESNO") = "YES" Then
                LGiftno.Text = giftno
                If General_Class.Cmd_Execute("Update  Chitmembers SEt Gift='" & Val(LGiftno.Text) & "' Where ID='" & ChitMemberID & "'") Then
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            End If
        End If
    End Sub

    Private Sub LGift_Click(sender As Object, e As EventArgs) Handles LGift.Click

    End Sub

    Private Sub TOpeningBalance_Click(sender As Object, e As EventArgs) Handles TOpeningBalance.Click
        ' The entry takes one of two forms: a single amount written to SNo 1, or comma-separated
        ' entries, each an amount, a plus sign and a date, written to SNo 1, 2 and so on in order.
        Dim receipt As String = 0
        receipt = General_Class.Cus_Msg_Box("Enter Opening Recceipt:", "Enter Amount", True, "", "OK")
        ' On a new card nothing is stored, and the entered text is dropped.
        If ChitMemberID <> 0 Then
            If receipt.Contains("+") Then
                'Opening recceipt bind together
                If 0 = General_Class.SingleInteger("select Count(*) from Chit_AccountLedger Where chitno='" & LChitNo.Text.Replace("'", "''") & "' and (vno<>'' And vno<>'ob')", False) Then
                    If General_Class.Cus_Msg_Box("Confirm to Update", "Update " & TOpeningBalance.Text & " To " & receipt, False, "", "YESNO") = "YES" Then
                        Dim ampSplit() As String = receipt.ToString.Split(",")
                        ' If any comma-separated part lacks a plus sign, the whole entry is
                        ' refused before anything is written.
                        If ampSplit.Any(Function(s) Not s.Contains("+")) Then
                            General_Class.Cus_Msg_Box("Invalid Entry", "Each receipt must be entered as Amount+Date", False, "", "OK")
                            Exit Sub
                        End If
                        For k = 0 To ampSplit.Count - 1
                            ' The text before the plus goes through Val as the amount; the text
                            ' after it is written as the paid date unchanged.
                            Dim Receiptno As Decimal = Val(ampSplit(k).Split("+")(0))
                            Dim Receiptdate As String = ampSplit(k).Split("+")(1)
                            If General_Class.Cmd_Execute("Update Chitreceipt Set OpeningReceipt='" & Receiptno & "',ReceiptVNo ='OB',PaidDate='" & Receiptdate.Replace("'", "''") & "' Where ChitMemberID ='" & ChitMemberID & "' and SNo=" & k + 1 & " ") Then
                            End If
                        Next
                    End If
                    ' OK is set once the ledger check passes, whether or not the update was
                    ' confirmed.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            Else
                'Single Opening Recceipt 
                If General_Class.Cus_Msg_Box("Confirm to Update", "Update " & Val(TOpeningBalance.Text) & " To " & receipt, False, "", "YESNO") = "YES" Then
                    ' Val(TOpeningBalance.Text) below reads the entered amount, and the paid date
                    ' is the member's date in the yyyy-MM-dd form that Load keeps in LDate.Tag.
                    TOpeningBalance.Text = receipt
                    If General_Class.Cmd_Execute("Update Chitreceipt Set OpeningReceipt='" & Val(TOpeningBalance.Text) & "',ReceiptVNo ='OB',PaidDate='" & LDate.Tag & "' Where ChitMemberID ='" & ChitMemberID & "' and SNo=1 ") Then
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub LDueAmount_Click(sender As Object, e As EventArgs) Handles LDueAmount.Click

        ' Only FLEXI CASH cards let months and value be edited here; the value entered becomes
        ' both the scheme value and the due.
        If LChitCategory.Text = "FLEXI CASH" Then
            LMonths.Text = Val(General_Class.Cus_Msg_Box("Enter Months:", "Enter Months", True, Val(LMonths.Text), "OK"))
            Dim Schemevalue As Decimal = 0
            Schemevalue = Val(General_Class.Cus_Msg_Box("Enter ChitValue:", "Enter ChitValue", True, Val(LDueAmount.Text), "OK"))
            Dim OldDue As Decimal = Val(LDueAmount.Text)

            ' Labels change before the confirmation, so they show the new values even on a new
            ' card or when the update is declined.
            LDueAmount.Text = Schemevalue
            LSchemeValue.Text = Schemevalue
            If ChitMemberID <> 0 Then
                ' A value of 0 writes nothing.
                If Not Schemevalue = 0 Then
                    If General_Class.Cus_Msg_Box("Confirm to Update", "Update " & OldDue & " To " & Schemevalue, False, "", "YESNO") = "YES" Then
                        LDueAmount.Text = Schemevalue
                        ' All of the member's receipts get the same ChitValue, Months and Due.
                        If General_Class.Cmd_Execute("Update Chitreceipt Set ChitValue='" & Val(LSchemeValue.Text) & "',Months='" & Val(LMonths.Text) & "',Due='" & Val(LDueAmount.Text) & "' Where ChitMemberID ='" & ChitMemberID & "' ") Then
                            Me.DialogResult = Windows.Forms.DialogResult.OK
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the chit-number prefix and range, then fills the card: a new member (ChitMemberID 0) gets
    ''' today's date, the group's maturity date and the next chit number; a saved member gets its own
    ''' details, gifts and receipts.
    ''' </summary>
    Private Sub frmChitMembers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The three option lookups run inside a Try, so a failure leaves Prefix, Start and
            ' EndTo as they were; appending an empty string turns a missing value into empty text.
            Prefix = MAINFORM.GENERAL_OPTIONS_1("Chit_Member_ID_Prefix") & ""
            Start = Val(MAINFORM.GENERAL_OPTIONS_2("Chit_Member_ID_Prefix") & "")
            EndTo = Val(MAINFORM.GENERAL_OPTIONS_3("Chit_Member_ID_Prefix") & "")
        Catch ex As Exception
        End Try
        Dim MemberDate As Date = Now.Date
        If ChitMemberID <> 0 Then
            Mode = "EDIT"
            ' A missing member row leaves ChitGroupId and AccountID as they were, and the card
            ' falls back to today's date.
            Dim dt As DataTable = General_Class.Get_Datatable("Select ChitGroup,AccountID,ChitNo,Date,SNo,Status,IsNull(Gift,0) as Gift,IsNull(Giftvalue,0) as Giftvalue from Chitmembers Where ID='" & ChitMemberID & "'")
            If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then
                ChitGroupId = Val(dt.Rows(0)("ChitGroup") & "")
                AccountID = Val(dt.Rows(0)("AccountID") & "")
                Sno = Val(dt.Rows(0)("SNo") & "")
                LChitNo.Text = dt.Rows(0)("ChitNo") & ""
                LStatus.Text = dt.Rows(0)("Status") & ""
                LGiftno.Text = Val(dt.Rows(0)("Gift") & "")
                LGiftValue.Text = Val(dt.Rows(0)("Giftvalue") & "")
                ' A null Date keeps today as the member date.
                If Not IsDBNull(dt.Rows(0)("Date")) Then MemberDate = CDate(dt.Rows(0)("Date"))
            End If
        Else
            Mode = "NEW"
            LStatus.Text = "ACTIVE"
            ' The next number in the prefix's series, or the configured start for the first member.
            Dim LastNo As Integer = General_Class.SingleInteger("Select Max(Convert(Integer,Replace(ChitNo,'" & Prefix.Replace("'", "''") & "',''))) from Chitmembers Where ChitNo Like '" & Prefix.Replace("'", "''") & "%' And IsNumeric(Replace(ChitNo,'" & Prefix.Replace("'", "''") & "',''))=1", False)
            ' When the highest number found is below Start, numbering begins at Start: with Start
            ' 100 and a result of 0 the number is the prefix plus 100, and with 150 already used
            ' it is the prefix plus 151.
            If LastNo < Start Then LastNo = Start - 1
            LChitNo.Text = Prefix & (LastNo + 1)
        End If
        LDate.Text = Format(MemberDate, "dd/MM/yyyy")
        ' Text holds the displayed day/month/year form; Tag holds yyyy-MM-dd, which
        ' TOpeningBalance_Click writes into SQL.
        LDate.Tag = Format(MemberDate, "yyyy-MM-dd")
        Try
            ' On a new card this uses the ChitGroupId the form already holds.
            Dim G As DataTable = General_Class.Get_Datatable("Select Name,IsNull(Scheme,'') as Scheme,IsNull(Months,0) as Months,IsNull(Amount,0) as Amount,IsNull(Due,0) as Due,IsNull(Giftvalue,0) as Giftvalue,IsNull(GiftCount,0) as GiftCount from ChitGroup Where ID='" & ChitGroupId & "'")
            If G IsNot Nothing AndAlso G.Rows.Count <> 0 Then
                LChitGroup.Text = G.Rows(0)("Name") & ""
                LChitGroup.Tag = ChitGroupId
                LChitCategory.Text = G.Rows(0)("Scheme") & ""
                LMonths.Text = Val(G.Rows(0)("Months") & "")
                LSchemeValue.Text = Val(G.Rows(0)("Amount") & "")
                LDueAmount.Text = Val(G.Rows(0)("Due") & "")
                ' Gift defaults come from the group only on a new card; a saved card keeps the
                ' values read from its own row.
                If Mode = "NEW" Then
                    LGiftValue.Text = Val(G.Rows(0)("Giftvalue") & "")
                    LGiftno.Text = Val(G.Rows(0)("GiftCount") & "")
                End If
            End If
            ' Maturity is the member date plus the group's months; AddMonths moves a day that does
            ' not exist in the target month to that month's last day.
            Dim Maturity As Date = MemberDate.AddMonths(Val(LMonths.Text))
            LMaturityDate.Text = Format(Maturity, "dd/MM/yyyy")
            LMaturityDate.Tag = Format(Maturity, "yyyy-MM-dd")
            LAccount.Tag = AccountID
            ' The account's name, phone and address are each read with a separate query by
            ' AccountID.
            LAccount.Text = General_Class.SingleString("Select Name from Master_Account Where ID='" & AccountID & "'")
            LPhone.Text = General_Class.SingleString("Select IsNull(Phone1,'') from Master_Account Where ID='" & AccountID & "'")
            LAddress.Text = General_Class.SingleString("Select IsNull(Address1,'')+' '+IsNull(City,'') from Master_Account Where ID='" & AccountID & "'")
        Catch ex As Exception
        End Try
        If Mode = "EDIT" Then
            ChitLoad(ChitMemberID)
            Try
                ' Receipts of this membership: due date, voucher, due and what was paid on it.
                PGv.Rows.Clear()
                PPaid.Text = 0
                ' Paid counts the opening receipt together with later payments, so PPaid includes
                ' opening balances.
                Dim R As DataTable = General_Class.Get_Datatable("Select Paymentdate,IsNull(ReceiptVNo,'') as VNo,IsNull(Due,0) as Due,IsNull(Paid,0)+IsNull(Openingreceipt,0) as Paid,IsNull(Openingreceipt,0) as OB from ChitReceipt Where ChitMemberID='" & ChitMemberID & "' Order By SNo")
                For i As Integer = 0 To R.Rows.Count - 1
                    PGv.Rows.Add()
                    If Not IsDBNull(R.Rows(i)("Paymentdate")) Then PGv.Rows(i).Cells(PDate.Name).Value = Format(CDate(R.Rows(i)("Paymentdate")), "dd/MM/yyyy")
                    PGv.Rows(i).Cells(PVNo.Name).Value = R.Rows(i)("VNo")
                    PGv.Rows(i).Cells(PDue.Name).Value = R.Rows(i)("Due")
                    PGv.Rows(i).Cells(PAmount.Name).Value = R.Rows(i)("Paid")
                    PPaid.Text = Val(PPaid.Text) + Val(R.Rows(i)("Paid") & "")
                    ' TOpeningBalance adds each receipt's opening amount to whatever value the
                    ' label already holds.
                    TOpeningBalance.Text = Val(TOpeningBalance.Text) + Val(R.Rows(i)("OB") & "")
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A new member card is accepted as it stands; the caller (frmGROUPMEMBER) writes the member and
    ''' its receipts from the card. A saved card changes through its own labels.
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        If Mode = "NEW" Then
            ' A blank chit number leaves the card open with no result.
            If LChitNo.Text.Trim = "" Then Exit Sub
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
