Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class frmChitreceptform
    Inherits DevExpress.XtraEditors.XtraForm

    '*****************************************************************************************
    Private Function SqlText(ByVal Value As String) As String
        ' Doubles every single quote so the value can sit inside the quoted SQL literals that this
        ' form builds by concatenation; for example, O'Neil becomes O''Neil.
        Return Replace(Value, "'", "''")
    End Function
    '*****************************************************************************************
    Private Sub LVNo_Click(sender As Object, e As EventArgs) Handles LVNo.Click
        Dim VNo As String = ""
        VNo = Cus_Msg_Box("Enter VNo:", "Enter VNo", True, "", "OK")
        ' The typed number is kept only when it is non-empty and no Cash_Header row already uses
        ' it; otherwise the label keeps its previous number.
        If VNo <> "" And SingleInteger("Select Count(*) from Cash_Header Where VNo='" & SqlText(VNo) & "'", False) = 0 Then
            ' A non-empty Tag tells BTNSave_Click to keep this number and not generate the next
            ' CRV- number.
            LVNo.Tag = VNo
            LVNo.Text = VNo
        End If
    End Sub
    '*****************************************************************************************
    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        ' Printing runs the full save with PRINT set to True, so each saved body line is also
        ' passed to Set_PrintInfo.
        BTNSave_Click(sender, e, True)
    End Sub
    '*****************************************************************************************
    Private Sub BTNSave_Click(sender As Object, e As EventArgs, Optional PRINT As Boolean = False) Handles BTNSave.Click
        ' Saving stops without any status message while Label13 shows a balance and the refund
        ' amount is non-zero.
        If Label13.Text.Contains("BALANCE") And Val(LRefund.Text) <> 0 Then Exit Sub
        ' Val of an empty or non-numeric Tag is 0, so an unselected account is rejected here.
        If Val(LAccount.Tag) = 0 Then LStatus.Text = "Invalid Account" : Exit Sub
        Dim Result As Boolean = False
        Dim DDate As String = LDate.AccessibleName
        If LVNo.Tag = "" And ID = 0 Then
            ' Strips the CRV- prefix, takes the highest numeric part and adds one; with CRV-41 as
            ' the highest, this gives CRV-42, and with no CRV- rows, IsNull turns the missing
            ' maximum into 0, giving CRV-1.
            LVNo.Text = "CRV-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'CRV-',''))) as ID from Cash_Header Where VNo Like 'CRV-%')T", False)
        End If
        Dim Remarks As String = ""
        ' For the Cash term, the contra account is the fixed ID 37; any other term takes the
        ' form's Bank value, which must be non-zero.
        Dim Bank As Integer = 37
        If Term <> "Cash" Then Bank = Me.Bank
        If Val(Bank) = 0 Then LStatus.Text = "Invalid Bank" : Exit Sub
        ' The cheque date is written unquoted as SQL NULL unless a real value exists, in which
        ' case it is escaped and quoted.
        Dim Chequedate As String = "NULL"
        If Me.Chequedate <> "" And Me.Chequedate <> "NULL" Then Chequedate = "'" & SqlText(Me.Chequedate) & "'"
        Dim WCon As Integer = 0
        ' At least one grid row must carry a non-zero amount before anything is written.
        For i = 0 To DGV.Rows.Count - 1
            If Val(DGV.Rows(i).Cells(Amount.Name).Value) <> 0 Then
                WCon = 1
            End If
        Next
        If WCon = 0 Then LStatus.Text = "Invalid Entries" : Exit Sub
        ' A non-zero ID means an existing voucher, so the header and each body row are updated in
        ' place; otherwise new rows are inserted.
        If ID <> 0 Then
            Result = Cmd_Execute("Update Cash_Header set Date='" & LDate.Tag & "',Type='Chitreceipt',VNo='" & SqlText(LVNo.Text) & "',Contra='" & Val(LAccount.Tag) & "',Account='" & Bank & "',AccountType=(Select AccountType from Master_Account Where ID='" & Val(Bank) & "'),Debit='" & Val(LInvoicevalue.Text) & "',Remarks='',Username='" & Val(MAINFORM.Username.Tag) & "',Company='1',CardType='" & SqlText(CardType) & "',UPI='" & SqlText(UPIService) & "',ChequeNo='" & SqlText(Chequeno) & "',ChequeDate=" & Chequedate & " where id='" & ID & "'")
            If Result Then
                Dim GoldGain As Decimal
                For j = 0 To DGV.Rows.Count - 1
                    ' Gold gain is the amount divided by the gold rate, rounded to three places;
                    ' for example, 10000 at a rate of 5000 gives 2.000.
                    GoldGain = Math.Round(Val(DGV.Rows(j).Cells(Amount.Name).Value) / (Val(GOLDRATE.Tag) * 1), 3)
                    ' Each grid row updates the Cash_Body row whose ID is stored in the row's Tag;
                    ' unlike the insert path, rows with a zero amount are not skipped here.
                    Result = Cmd_Execute("Update Cash_Body Set VNo='" & SqlText(LVNo.Text) & "',Type='" & SqlText(Term) & "',DATE='" & LDate.Tag & "',Accounttype=(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),billingTime='" & LDate.AccessibleDescription & "',Contra='" & Val(Bank) & "',ChitReceiptID='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "',ChitGroupID='" & Val(DGV.Rows(j).Cells(Groupname.Name).Tag) & "',ChitMemberID='" & Val(DGV.Rows(j).Cells(ChitValue.Name).Tag) & "',Credit='" & Val(DGV.Rows(j).Cells(Amount.Name).Value) & "',Debit=0,Account='" & Val(LAccount.Tag) & "',Username='" & Val(MAINFORM.Username.Tag) & "',GoldGain='" & GoldGain & "',CardType='" & SqlText(UPIService) & "',UPI='" & SqlText(CardType) & "',ChequeNo='" & SqlText(Chequeno) & "',ChequeDate=" & Chequedate & ",Comment1='" & SqlText(VRemarks) & "' Where Id='" & DGV.Rows(j).Tag & "'")
                    If Result Then
                        ' The body row ID found by voucher number and chit receipt ID is what gets
                        ' passed on for printing.
                        Dim nID As Integer = SingleInteger("Select ID from Cash_Body Where VNo='" & SqlText(LVNo.Text) & "'and ChitReceiptID='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'", False)
                        ' Paid and GoldGain are recomputed as sums over every cash_body row for
                        ' this chit receipt, so they include earlier receipts as well as this one.
                        Result = Cmd_Execute("Update ChitReceipt Set Paid=(Select Sum(Credit) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'),GoldGain=(Select Sum(GoldGain) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'),PaidDate='" & LDate.Tag & "',ReceiptVNo='" & SqlText(LVNo.Text) & "'  Where id='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'")
                        If PRINT = True Then Set_PrintInfo("CHITRECEIPT", nID, False, "")
                    Else : Cus_Msg_Box("Could not Update", "Partially Updated, Please check and clear", False, "", "OK")
                    End If
                Next
            End If

        Else
            ' The header debit is the invoice total, and the chosen bank or cash account becomes
            ' the header account.
            Result = Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Contra,Account,AccountType,Debit,Remarks,Username,Company,CardType,UPI,ChequeNo,ChequeDate)VALUES ('" & LDate.Tag & "','Chitreceipt','" & SqlText(LVNo.Text) & "','" & Val(LAccount.Tag) & "','" & Bank & "',(Select AccountType from Master_Account Where ID='" & Val(Bank) & "'),'" & Val(LInvoicevalue.Text) & "','','" & Val(MAINFORM.Username.Tag) & "','1','" & SqlText(UPIService) & "','" & SqlText(CardType) & "','" & SqlText(Chequeno) & "'," & Chequedate & ")")
            If Result Then
                For j = 0 To DGV.Rows.Count - 1
                    ' Rows without an amount create no body line and leave their chit receipt
                    ' untouched.
                    If Val(DGV.Rows(j).Cells(Amount.Name).Value) = 0 Then Continue For
                    Dim GoldGain As Decimal = Math.Round(Val(DGV.Rows(j).Cells(Amount.Name).Value) / (Val(GOLDRATE.Tag) * 1), 3)
                    ' INSERT ... SELECT with only constant expressions inserts exactly one row per
                    ' grid line.
                    Result = Cmd_Execute("Insert Into Cash_Body ( VNo,Type,DATE,Accounttype,billingTime,Contra,ChitReceiptID,ChitGroupID,ChitMemberID,Credit,Debit,Account,Username,GoldGain,CardType,UPI,ChequeNo,ChequeDate,Comment1)Select '" & SqlText(LVNo.Text) & "' as VNo,'" & SqlText(Term) & "' as Type,'" & LDate.Tag & "' as DATE,(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),'" & LDate.AccessibleDescription & "' as Time,'" & Val(Bank) & "' as AccountID,'" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "' as ChitReceiptID,'" & Val(DGV.Rows(j).Cells(Groupname.Name).Tag) & "' as ChitGroupID,'" & Val(DGV.Rows(j).Cells(ChitValue.Name).Tag) & "' as ChitMemberID,'" & Val(DGV.Rows(j).Cells(Amount.Name).Value) & "' as Amount,0 as Debit,'" & Val(LAccount.Tag) & "','" & Val(MAINFORM.Username.Tag) & "','" & GoldGain & "','" & SqlText(UPIService) & "','" & SqlText(CardType) & "','" & SqlText(Chequeno) & "'," & Chequedate & ",'" & SqlText(VRemarks) & "'")
                    If Result Then
                        Dim nID As Integer = SingleInteger("Select ID from Cash_Body Where VNo='" & SqlText(LVNo.Text) & "'and ChitReceiptID='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'", False)
                        Result = Cmd_Execute("Update ChitReceipt Set Paid=(Select Sum(Credit) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'),GoldGain=(Select Sum(GoldGain) from cash_body Where ChitReceiptID='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'),PaidDate='" & LDate.Tag & "',ReceiptVNo='" & SqlText(LVNo.Text) & "'  Where id='" & Val(DGV.Rows(j).Cells(Paid.Name).Tag) & "'")
                        If PRINT = True Then Set_PrintInfo("CHITRECEIPT", nID, False, "")
                    Else
                        ' When a body line fails to insert, the header is removed by voucher
                        ' number, and the loop still goes on to the remaining rows.
                        Cmd_Execute("delete from Cash_header where vno='" & SqlText(LVNo.Text) & "'")
                    End If
                Next
            Else : Cmd_Execute("delete from Cash_header where vno='" & SqlText(LVNo.Text) & "'")
            End If
        End If
        ' Result holds the outcome of the last command run, and only a true value sets
        ' DialogResult to OK, which closes the form when it is shown modally.
        If Result = True Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
