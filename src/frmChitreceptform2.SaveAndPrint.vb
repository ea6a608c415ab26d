' Saves a chit receipt voucher built from the grid of chit instalments, either rewriting an
' existing voucher (nonzero ID) or inserting a new one, and can queue each saved row for printing.
' The save handler checks the account, bank and amounts, writes one Cash_Header row for the
' voucher and a Cash_Body row per grid row, then recomputes each linked ChitReceipt's Paid and
' GoldGain from all of its Cash_Body rows. The print button runs the same handler with the print
' flag set. Clicking the voucher number lets the user pick one unused in Cash_Header; setting its
' Tag stops the save from generating a new number.
Partial Public Class frmChitreceptform2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal Value As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace("'", "''")
    End Function

    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal PRINT As Boolean = False) Handles BTNSave.Click
        ' When Label13 shows BALANCE and LRefund is nonzero, this branch is empty, so the click
        ' does nothing at all.
        If Label13.Text.Contains("BALANCE") And Not Val(LRefund.Text) = 0 Then

        ElseIf Val(LAccount.Tag) = 0 Then
            LStatus.Text = "Invalid Account"
        Else
            ' D holds the result of the most recent database step only, so its final value alone
            ' decides whether the form closes with OK.
            Dim D As Boolean = False
            Dim ADate As String = LDate.AccessibleName
            ' A new number is generated only for a new voucher with no user-chosen number: the
            ' CRV- prefix is stripped, the rest taken as a number and the maximum plus one used,
            ' e.g. CRV-7 and CRV-41 give CRV-42; with no CRV rows, MAX is NULL and IsNull makes it
            ' CRV-1.
            If LVNo.Tag = "" And ID = 0 Then
                LVNo.Text = "CRV-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'CRV-',''))) as ID from Cash_Header Where VNo Like 'CRV-%')T", False)
            End If
            Dim STR As String = ""
            ' The Cash term posts against account 37; any other term uses the selected Bank, and a
            ' zero bank is rejected below.
            Dim BankID As Integer = 37
            If Not Term = "Cash" Then
                BankID = Bank
            End If
            If Val(BankID) = 0 Then
                LStatus.Text = "Invalid Bank"
            Else
                ' An empty or literal NULL cheque date is written as an unquoted SQL NULL;
                ' anything else becomes a quoted, escaped string.
                Dim SQLChequedate As String = "NULL"
                If Not Chequedate = "" And Not Chequedate = "NULL" Then
                    SQLChequedate = "'" & SqlText(Chequedate) & "'"
                End If
                Dim E1 As Integer = 0
                ' At least one grid row must carry a nonzero amount, or nothing is saved.
                For j As Integer = 0 To DGV.Rows.Count - 1
                    If Not Val(DGV.Rows(j).Cells(Amount.Name).Value) = 0 Then
                        E1 = 1
                    End If
                Next
                If E1 = 0 Then
                    LStatus.Text = "Invalid Entries"
                Else

                    If Not ID = 0 Then
                        If Cmd_Execute("Update Cash_Header set Date='" & LDate.Tag & "',Type='Chitreceipt',VNo='" & SqlText(LVNo.Text) & "',Contra='" & Val(LAccount.Tag) & "',Account='" & BankID & "',AccountType=(Select AccountType from Master_Account Where ID='" & Val(BankID) & "'),Debit='" & Val(LInvoicevalue.Text) & "',Remarks='',Username='" & Val(MAINFORM.Username.Tag) & "',Company='1',CardType='" & SqlText(CardType) & "',UPI='" & SqlText(UPIService) & "',ChequeNo='" & SqlText(Chequeno) & "',ChequeDate=" & SQLChequedate & " where id='" & ID & "'") Then
                            Dim A As Decimal
                            For i As Integer = 0 To DGV.Rows.Count - 1
                                ' GoldGain is the amount divided by the gold rate held in
                                ' GOLDRATE.Tag, rounded to three decimals, e.g. 5000 at a rate of
                                ' 6250 gives 0.8.
                                A = Math.Round(Val(DGV.Rows(i).Cells(Amount.Name).Value) / (Val(GOLDRATE.Tag) * 1), 3)
                                ' Each existing body row is matched by the ID kept in the grid
                                ' row's Tag; unlike the insert path, rows with a zero amount are
                                ' updated too.
                                D = Cmd_Execute("Update Cash_Body Set VNo='" & SqlText(LVNo.Text) & "',Type='" & SqlText(Term) & "',DATE='" & LDate.Tag & "',Accounttype=(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),billingTime='" & LDate.AccessibleDescription & "',Contra='" & Val(BankID) & "',ChitReceiptID='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "',ChitGroupID='" & Val(DGV.Rows(i).Cells(Groupname.Name).Tag) & "',ChitMemberID='" & Val(DGV.Rows(i).Cells(ChitValue.Name).Tag) & "',Credit='" & Val(DGV.Rows(i).Cells(Amount.Name).Value) & "',Debit=0,Account='" & Val(LAccount.Tag) & "',Username='" & Val(MAINFORM.Username.Tag) & "',GoldGain='" & A & "',CardType='" & SqlText(UPIService) & "',UPI='" & SqlText(CardType) & "',ChequeNo='" & SqlText(Chequeno) & "',ChequeDate=" & SQLChequedate & ",Comment1='" & SqlText(VRemarks) & "' Where Id='" & DGV.Rows(i).Tag & "'")
                                If D = True Then
                                    ' The body row's ID is looked up by voucher number and chit
                                    ' receipt so it can be passed to the print step.
                                    Dim STRID As String() = {"Select ID from Cash_Body Where VNo='", SqlText(LVNo.Text), "'and ChitReceiptID='", Val(DGV.Rows(i).Cells(Paid.Name).Tag), "'"}
                                    Dim BodyID As Integer = SingleInteger(String.Concat(STRID), False)

                                    ' Paid and GoldGain are re-summed over every Cash_Body row for
                                    ' the receipt, so totals stay correct across several vouchers
                                    ' and repeated edits.
                                    D = Cmd_Execute("Update ChitReceipt Set Paid=(Select Sum(Credit) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "'),GoldGain=(Select Sum(GoldGain) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "'),PaidDate='" & LDate.Tag & "',ReceiptVNo='" & SqlText(LVNo.Text) & "'  Where id='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "'")
                                    If PRINT = True Then
                                        Set_PrintInfo("CHITRECEIPT", BodyID, False, "")
                                    End If
                                Else
                                    ' Rows handled before the failure stay written; the loop goes
                                    ' on with the rest.
                                    Cus_Msg_Box("Could not Update", "Partially Updated, Please check and clear", False, "", "OK")
                                End If

                            Next
                        End If
                    Else
                        If Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Contra,Account,AccountType,Debit,Remarks,Username,Company,CardType,UPI,ChequeNo,ChequeDate)VALUES ('" & LDate.Tag & "','Chitreceipt','" & SqlText(LVNo.Text) & "','" & Val(LAccount.Tag) & "','" & BankID & "',(Select AccountType from Master_Account Where ID='" & Val(BankID) & "'),'" & Val(LInvoicevalue.Text) & "','','" & Val(MAINFORM.Username.Tag) & "','1','" & SqlText(UPIService) & "','" & SqlText(CardType) & "','" & SqlText(Chequeno) & "'," & SQLChequedate & ")") Then
                            For i As Integer = 0 To DGV.Rows.Count - 1
                                ' Zero-amount rows are skipped entirely and leave D unchanged.
                                If Val(DGV.Rows(i).Cells(Amount.Name).Value) = 0 Then
                                Else
                                    Dim A As Decimal
                                    A = Math.Round(Val(DGV.Rows(i).Cells(Amount.Name).Value) / (Val(GOLDRATE.Tag) * 1), 3)
                                    ' INSERT ... SELECT lets the AccountType subquery sit beside
                                    ' literal values.
                                    D = Cmd_Execute("Insert Into Cash_Body ( VNo,Type,DATE,Accounttype,billingTime,Contra,ChitReceiptID,ChitGroupID,ChitMemberID,Credit,Debit,Account,Username,GoldGain,CardType,UPI,ChequeNo,ChequeDate,Comment1)Select '" & SqlText(LVNo.Text) & "' as VNo,'" & SqlText(Term) & "' as Type,'" & LDate.Tag & "' as DATE,(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),'" & LDate.AccessibleDescription & "' as Time,'" & Val(BankID) & "' as AccountID,'" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "' as ChitReceiptID,'" & Val(DGV.Rows(i).Cells(Groupname.Name).Tag) & "' as ChitGroupID,'" & Val(DGV.Rows(i).Cells(ChitValue.Name).Tag) & "' as ChitMemberID,'" & Val(DGV.Rows(i).Cells(Amount.Name).Value) & "' as Amount,0 as Debit,'" & Val(LAccount.Tag) & "','" & Val(MAINFORM.Username.Tag) & "','" & A & "','" & SqlText(UPIService) & "','" & SqlText(CardType) & "','" & SqlText(Chequeno) & "'," & SQLChequedate & ",'" & SqlText(VRemarks) & "'")
                                    If D = True Then
                                        Dim BodyID As Integer = SingleInteger("Select ID from Cash_Body Where VNo='" & SqlText(LVNo.Text) & "' and ChitReceiptID='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "'", False)

                                        D = Cmd_Execute("Update ChitReceipt Set Paid=(Select Sum(Credit) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "'),GoldGain=(Select Sum(GoldGain) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "'),PaidDate='" & LDate.Tag & "',ReceiptVNo='" & SqlText(LVNo.Text) & "'  Where id='" & Val(DGV.Rows(i).Cells(Paid.Name).Tag) & "'")
                                        If PRINT = True Then
                                            Set_PrintInfo("CHITRECEIPT", BodyID, False, "")
                                        End If
                                    Else
                                        ' A failed body insert deletes the header with this
                                        ' voucher number, but the loop continues with later rows.
                                        Cmd_Execute("delete from Cash_header where vno='" & SqlText(LVNo.Text) & "'")
                                    End If
                                End If
                            Next
                        Else
                            ' If the header insert fails, any header already under this number is
                            ' removed.
                            Cmd_Execute("delete from Cash_header where vno='" & SqlText(LVNo.Text) & "'")
                        End If
                    End If
                    If D = True Then
                        Me.DialogResult = DialogResult.OK
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        ' Printing is a save with PRINT set, so each saved row is passed to Set_PrintInfo.
        BTNSave_Click(sender, e, True)
    End Sub

    Private Sub LVNo_Click(sender As Object, e As EventArgs) Handles LVNo.Click
        Dim NewVno As String = ""
        NewVno = Cus_Msg_Box("Enter VNo:", "Enter VNo", True, "", "OK")
        ' The entered number is taken only if it is non-empty and no Cash_Header row already uses
        ' it; otherwise the click changes nothing.
        If Not NewVno = "" And SingleInteger("Select Count(*) from Cash_Header Where VNo='" & SqlText(NewVno) & "'", False) = 0 Then
            LVNo.Tag = NewVno
            LVNo.Text = NewVno
        End If
    End Sub

End Class
