' Records a receipt against a pawn loan. The save handler validates the form and asks the user to
' confirm any renewal, first-month or closing outcome. It then writes a Cash_Header row and a
' matching Cash_Body row under a new PR- voucher and recomputes the Pawnbroker loan totals from
' the Cash_Body rows. The print button runs the same save with printing turned on. Typing a total
' receipt splits it between interest and principal before Summary recalculates the form. State
' passes between methods through form controls and members such as LoanID, Term, Bank and the
' payment details.
Partial Public Class frmPawn_Receptform
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Save clicked"

    Private Sub BTNSave_Click(sender As Object, e As EventArgs, Optional PRINT As Boolean = False) Handles BTNSave.Click
        Dim XNew As Boolean
        ' CheckError writes its findings into LError, and any text there blocks the save.
        Call CheckError()
        If LError.Text <> "" Then
            General_Class.Cus_Msg_Box("Clear Notification!", LError.Text, False, "", "OK")
            Exit Sub
        End If
        ' When Label13 shows a balance and the refund is nonzero, the save stops without any
        ' message.
        If Label13.Text.Contains("BALANCE") And Val(LRefund.Text) <> 0 Then Exit Sub
        If Val(LAccount.Tag) = 0 Then
            LStatus.Text = "Invalid Account"
            Exit Sub
        End If

        Dim LExactdate As String = ""
        Dim FirstMonth As String = ""
        Dim Newdate As String = ""
        Dim CloseDate As String = ""
        Dim Firstmonthdate As String = ""
        ' On the compound-interest path the next principal date is one month after the receipt
        ' date. An empty reply from Cus_Msg_Box counts as a refusal and aborts the save.
        If CHKCompoundInterest.CheckState = CheckState.Checked Then
            Dim NewDate1 = CDate(LDate.Tag).AddMonths(1)
            Firstmonthdate = Format(NewDate1, "yyyy-MM-dd")

            Dim returndate1 As String = (General_Class.Cus_Msg_Box("Pawn 1st Month Interest Received!", "Completely Interest Received!," & vbCrLf & "So No need to pay interest until " & Firstmonthdate & vbCrLf, False, "", "YESNO"))

            If returndate1 = "" Then
                Exit Sub
            End If
        ElseIf Val(InterestBalance.Text) = 0 And Val(TotalBalance.Text) <> 0 And Val(LoanReceipt.Text) = 0 Or Val(LoanReceipt.Text) <> 0 And Val(PrincipalBalance.Text) <> 0 Then
            Dim MonthNo = General_Class.SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_RETURN_MONTH'")
            ' Daily-interest loans keep the receipt date for all three dates. Other loans set the
            ' return date MonthNo months ahead and push the principal date forward by the day
            ' count in ExactDate.Tag, so a tag of 15 adds 15 days.
            If LInteresttype.Text.Contains("DAILY") Then
                LExactdate = Format(CDate(LDate.Tag), "yyyy-MM-dd")
                Newdate = Format(CDate(LDate.Tag), "yyyy-MM-dd")
                FirstMonth = Format(CDate(LDate.Tag), "dd-MM-yyyy")
            Else
                LExactdate = Format(CDate(LDate.Tag).AddMonths(MonthNo), "yyyy-MM-dd")
                Newdate = Format(CDate(LDate.Tag).AddDays(Val(ExactDate.Tag)), "yyyy-MM-dd")
                FirstMonth = Format(CDate(LDate.Tag).AddDays(Val(ExactDate.Tag)), "dd-MM-yyyy")
            End If
            ' With no interest amount due, the principal date shown to the user and stored on the
            ' loan comes from PrincipleDate rather than the computed date.
            If Val(InterestAmount.Text) = 0 Then
                Newdate = PrincipleDate.Tag
                FirstMonth = PrincipleDate.Text
            End If
            Dim renews As String = (General_Class.Cus_Msg_Box("Pawn Chit Renewed!", "Completely Interest Paid," & vbCrLf & "So Pawn Chit Renewed" & vbCrLf & " New Principal Amount :" & Val(TotalBalance.Text) & vbCrLf &
" New Principal Date :" & FirstMonth & vbCrLf &
" Returndate:" & Format(CDate(LDate.Tag).AddMonths(MonthNo), "dd-MM-yyyy"), False, "", "YESNO"))

            If renews = "" Then
                Exit Sub
            End If

        End If
        ' A zero total balance means the loan is being closed, and the receipt date becomes its
        ' close date.
        If Val(TotalBalance.Text) = 0 Then
            CloseDate = LDate.Tag
            Dim MonthNo = General_Class.SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_RETURN_MONTH'")
            Dim ClosedReply As String = (General_Class.Cus_Msg_Box("Chit Closed!", "Completely Interest,Principal Paid,Closed Date :" & LDate.Text, False, "", "YESNO"))

            If ClosedReply = "" Then
                Exit Sub
            End If

        End If

        XNew = False
        Dim DT As String = LDate.AccessibleName


        ' The next voucher takes the largest numeric suffix among PR- vouchers plus one, so PR-41
        ' leads to PR-42. With no PR- rows, Max gives NULL, IsNull turns it into 0, and the result
        ' is PR-1.
        LVNo.Text = "PR-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'PR-',''))) as ID from Cash_Header Where VNo Like 'PR-%')T", False)
        Dim LRemarks As String = ""
        Dim LAccountID As Integer = 37
        ' Non-cash terms post against the Bank account instead of the fixed cash account.
        If Term <> "Cash" Then LAccountID = Bank
        Dim LChequedate As String = "NULL"
        ' LChequedate is spliced into the SQL unquoted, so without a cheque date the keyword NULL
        ' is inserted. A real date is quoted and escaped.
        If (Chequedate <> "" And Chequedate <> "NULL") Then
            LChequedate = "'" & SqlText(Chequedate) & "'"
        End If

        ' Due numbers this receipt among the loan's receipts, so three earlier Cash_Body rows give
        ' 4.
        If General_Class.Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Contra,Account,AccountType,Debit,Remarks,Username,Company,CardType,UPI,ChequeNo,ChequeDate,LastPrincipaldate,LastInterestpaid,Pbid,Due)" &
          "Select '" & LDate.Tag & "','Pawnreceipt','" & LVNo.Text & "','" & Val(LAccount.Tag) & "','" & LAccountID & "',(Select AccountType from Master_Account Where ID='" & Val(LAccountID) & "'),'" & Val(LInvoicevalue.Text) & "','','" & Val(MAINFORM.Username.Tag) & "','1','" & SqlText(UPIService) & "','" & SqlText(CardType) & "','" & SqlText(Chequeno) & "'," & LChequedate & ",(Select Principaldate from Pawnbroker where id='" & Val(LoanID) & "'),(Select Interestpaid from Pawnbroker where id=" & Val(LoanID) & "),'" & Val(LoanID) & "',isnull((Select Count(*) from Cash_body Where pbid=" & Val(LoanID) & "),0)+1") Then

            XNew = General_Class.Cmd_Execute("Insert Into Cash_Body ( VNo,Type,DATE,Accounttype,billingTime,Contra,PBID,Credit,Debit,Account,Username,CardType,UPI,ChequeNo,ChequeDate,InterestPaid,PrincipalPaid,Discount,Charges)Select '" & LVNo.Text & "' as VNo,'" & SqlText(Term) & "' as Type,'" & LDate.Tag & "' as DATE,(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),'" & LDate.AccessibleDescription & "' as Time,'" & Val(LAccountID) & "' as AccountID,'" & Val(LoanID) & "' as PBID,'" & Val(LInvoicevalue.Text) & "' as Amount,0 as Debit,'" & Val(LAccount.Tag) & "','" & Val(MAINFORM.Username.Tag) & "','" & SqlText(UPIService) & "','" & SqlText(CardType) & "','" & SqlText(Chequeno) & "'," & LChequedate & ",'" & Val(InterestReceipt.Text) & "','" & Val(LoanReceipt.Text) & "','" & Val(Discount.Text) & "','" & Val(Charges.Text) & "'")
            ' If the body insert fails, the header just written is deleted so that no voucher is
            ' left without a body row.
            If XNew = False Then
                General_Class.Cmd_ExecuteParameter("delete from Cash_header where vno=@VNo", New Hashtable From {{"@VNo", LVNo.Text}})
                Exit Sub
            End If
            Dim LID As Integer = General_Class.SingleInteger("Select ID from Cash_Body Where VNo='" & LVNo.Text & "'", False)
            ' Loan totals are rebuilt from every Cash_Body row. InterestPaid sums only rows dated
            ' on or after the current principal date, and Dueno counts all the loan's rows.
            General_Class.Cmd_Execute("Update  Pawnbroker Set Interestamount=(Select Sum(Interestpaid) from Cash_body where Pawnbroker.ID =PBID ),InterestPaid=(Select Sum(Interestpaid) from Cash_body where Pawnbroker.ID =PBID And Pawnbroker.Principaldate<=Date),Dueno=(Select Count(*) from Cash_body Where pbid=" & Val(LoanID) & ") where id='" & LoanID & "'")
            ' LExactdate is set only in the renewal branch. Renewal resets InterestPaid, moves the
            ' principal and return dates, and tags rows up to the return date as Renewed.
            If LExactdate <> "" Then
                General_Class.Cmd_Execute("Update  Pawnbroker Set Interestamount=(Select Sum(Interestpaid) from Cash_body where Pawnbroker.ID =PBID ),InterestPaid=0,PrincipalDate='" & Newdate & "',ReturnDate='" & LExactdate & "',AmountPaid=(Select Sum(Principalpaid) from Cash_body where Pawnbroker.ID =PBID )  where id='" & LoanID & "'")
                General_Class.Cmd_Execute("Update Cash_Body set Comment1='Renewed' Where Id In (Select ID from Cash_body where " & LoanID & " =PBID And '" & LExactdate & "'>=Date)")
            End If
            ' Firstmonthdate is set only on the compound-interest path. It moves the principal
            ' date one month ahead and tags rows up to that date as First Month.
            If Firstmonthdate <> "" Then
                General_Class.Cmd_Execute("Update  Pawnbroker Set Interestamount=(Select Sum(Interestpaid) from Cash_body where Pawnbroker.ID =PBID ),InterestPaid=0,PrincipalDate='" & Firstmonthdate & "',AmountPaid=(Select Sum(Principalpaid) from Cash_body where Pawnbroker.ID =PBID )  where id='" & LoanID & "'")
                General_Class.Cmd_Execute("Update Cash_Body set Comment1='First Month' Where Id In (Select ID from Cash_body where " & LoanID & " =PBID And '" & Firstmonthdate & "'>=Date)")
            End If
            ' Closing stamps the close date and CLOSED status and tags the loan's rows up to that
            ' date as Closed.
            If CloseDate <> "" Then
                General_Class.Cmd_Execute("Update  Pawnbroker Set Interestamount=(Select Sum(Interestpaid) from Cash_body where Pawnbroker.ID =PBID ),InterestPaid=0,Closeddate='" & CloseDate & "',AmountPaid=(Select Sum(Principalpaid) from Cash_body where Pawnbroker.ID =PBID ),Status='CLOSED'  where id='" & LoanID & "'")
                General_Class.Cmd_Execute("Update Cash_Body set Comment1='Closed' Where Id In (Select ID from Cash_body where " & LoanID & " =PBID And '" & CloseDate & "'>=Date)")

            End If
            ' The receipt is printed by the ID of the Cash_Body row, looked up from the new
            ' voucher number.
            If PRINT = True Then General_Class.Set_PrintInfo("CHITRECEIPT", LID, False, "")
        Else
            ' The header insert failed, so any header row under this voucher number is removed.
            General_Class.Cmd_Execute("delete from Cash_header where vno='" & LVNo.Text & "'")
        End If

        ' The form returns OK only when the body row was written, so the caller can tell a saved
        ' receipt from an abandoned one.
        If XNew = True Then Me.DialogResult = Windows.Forms.DialogResult.OK


    End Sub

#End Region

    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        ' Printing has no separate write path: it saves first and then prints the new receipt.
        BTNSave_Click(sender, e, True)
    End Sub

    ''' <summary>
    ''' Doubles single quotes so that text can sit inside a quoted SQL literal. Nothing becomes an
    ''' empty string.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

#Region "Keydown"

    ''' <summary>
    ''' Editing a discount or a charge recomputes the totals through Summary.
    ''' </summary>
    Private Sub InterestReceipt_TextChanged(sender As Object, e As EventArgs) Handles Discount.TextChanged, Charges.TextChanged
        Call Summary()
    End Sub

    Private Sub InterestReceipt_KeyDown(sender As Object, e As KeyEventArgs) Handles InterestReceipt.KeyDown, LoanReceipt.KeyDown, Totalreceipt.KeyDown, TextEdit1.KeyDown, Discount.KeyDown, Charges.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter sends a Tab, so the user can step through the amount fields with Enter.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub InterestReceipt_Enter(sender As Object, e As EventArgs) Handles InterestReceipt.Enter, LoanReceipt.Enter, TextEdit1.Enter, Discount.Enter, Charges.Enter
        ' Entering any of these fields refreshes the error notice, so it reflects the current
        ' values.
        Call CheckError()
    End Sub

#End Region


#Region "InterestReceipt,LoanAmount"

    ''' <summary>
    ''' Interest is paid first, up to NetInterest, and any remainder goes to principal. With
    ''' NetInterest 500, a receipt of 1200 gives 500 interest and 700 principal, and a receipt of
    ''' 300 gives 300 interest and 0 principal.
    ''' </summary>
    Private Sub Totalreceipt_TextChanged(sender As Object, e As EventArgs) Handles Totalreceipt.TextChanged
        Dim Nint As Decimal = Val(NetInterest.Text)
        InterestReceipt.Text = 0
        LoanReceipt.Text = 0
        If Nint >= Val(Totalreceipt.Text) Then
            InterestReceipt.Text = Val(Totalreceipt.Text)
        ElseIf Nint < Val(Totalreceipt.Text) Then
            InterestReceipt.Text = Nint
            LoanReceipt.Text = Val(Totalreceipt.Text) - Nint
        End If
        Call Summary()
    End Sub

#End Region


End Class
