''' <summary>
''' Takes a payment against one pawn loan and records it as a cash voucher. The loan is loaded into
''' the grid with interest worked out in SQL up to today, and the user types a receipt amount.
''' Summary recalculates row balances and the totals after loading, after receipt edits and after
''' tendering. The tender dialog fills form-level payment fields, and save reads those fields to
''' write one Cash_Header row plus Cash_Body rows. Save is refused while a nonzero BALANCE is
''' showing.
''' </summary>
Public Class frmPawnReceptform
    Private Sub frmPawnReceptform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F9 opens the tender dialog, Ctrl+S saves, and Ctrl+P saves and also queues a print.
        If e.KeyCode = Keys.F9 Then BTN_Tender_F9_Click(sender, e)
        If e.KeyCode = Keys.S And My.Computer.Keyboard.CtrlKeyDown = True Then BTNSave_Click(sender, e)
        If e.KeyCode = Keys.P And My.Computer.Keyboard.CtrlKeyDown = True Then BTNSave_Click(sender, e, True)
    End Sub
    ''' <summary>
    ''' ID 0 means a new receipt, and only then are a voucher number generated and the loan loaded.
    ''' PawnNo selects the Pawnbroker row to load.
    ''' </summary>
    Public ID As Integer = 0
    Public PawnNo As Integer = 0
    ''' <summary>
    ''' These payment fields keep the last tender dialog result, so reopening the dialog is
    ''' prefilled and BTNSave_Click can build the voucher from them.
    ''' </summary>
    Dim Term As String = ""
    Dim Bank As Integer
    Dim Bankname As String = ""
    Dim CardType As String = ""
    Dim UPIService As String = ""
    Dim Chequeno As String = ""
    Dim Chequedate As String = ""
    Public Sub Loadvno()
        If ID = 0 Then
            ' Strips the PR- prefix, takes the highest number and adds one, so PR-41 gives PR-42.
            ' With no PR vouchers the Max is NULL and IsNull turns it into PR-1.
            LVNo.Text = "PR-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'PR-',''))) as ID from Cash_Header Where VNo Like 'PR-%')T", False)
            DGV.Rows.Clear()
        End If
    End Sub
    Public Sub Summary()
        LAmount.Text = 0
        LGold.Text = 0
        LBalance.Text = ""
        For i As Integer = 0 To DGV.Rows.Count - 1
            ' Balance = NetAmount - Paid - Receipt. For example 10300 - 2000 - 3000 gives 5300.
            DGV.Rows(i).Cells(Balance.Name).Value = Val(DGV.Rows(i).Cells(NetAmount.Name).Value) - Val(DGV.Rows(i).Cells(Paid.Name).Value) - Val(DGV.Rows(i).Cells(Receipt.Name).Value)
            ' A receipt larger than what is owed is cleared to 0. With the figures above, a
            ' receipt of 9000 gives -700, so the receipt resets and the balance becomes 8300.
            If Val(DGV.Rows(i).Cells(Balance.Name).Value) < 0 Then
                DGV.Rows(i).Cells(Receipt.Name).Value = 0
                DGV.Rows(i).Cells(Balance.Name).Value = Val(DGV.Rows(i).Cells(NetAmount.Name).Value) - Val(DGV.Rows(i).Cells(Paid.Name).Value) - Val(DGV.Rows(i).Cells(Receipt.Name).Value)
            End If
            LAmount.Text = Val(LAmount.Text) + Val(DGV.Rows(i).Cells(Receipt.Name).Value)
            ' LBalance starts as an empty string, and Val reads it as 0 on the first pass.
            LBalance.Text = Val(LBalance.Text) + DGV.Rows(i).Cells(Balance.Name).Value
        Next
        LInvoicevalue.Text = LAmount.Text
        ' Refund = invoice - tender. An invoice of 3000 with a tender of 3500 gives -500 and shows
        ' RETURN; zero or a positive shortfall shows BALANCE.
        LRefund.Text = Val(LInvoicevalue.Text) - Val(LTender.Text)
        If Val(LRefund.Text) < 0 Then
            Label13.Text = "RETURN:"
        Else
            Label13.Text = "BALANCE:"
        End If
    End Sub
    Public Sub LoadData()
        If ID = 0 Then
            ' Loads only for a new receipt whose account is already set in LAccount.Tag.
            If LAccount.Tag <> 0 Then
                GetData(LAccount.Tag)
            End If
        End If
    End Sub
    Public Sub GetData(Optional ByVal st As Integer = 0)
        Try
            DGV.Rows.Clear()
            Dim DT As New DataTable
            Dim gst As Integer = 0
            Dim gstn As String = ""
            ' Interest = (days since loan date / 30) × (rate / 100) × Amount. For example 45 days
            ' at 2 on 10000 gives 1.5 × 0.02 × 10000 = 300, so NetAmount is 10300. Paid sums the
            ' Cash_body credits linked by PBID.
            DT = General_Class.Get_Datatable("Select ID,LoanNo ,MaxValue ,Weight,LessWeight,NetWeight,Rate,Amount ,Interest as Interestrate ,IsNull((SELECT SUM(Credit) FROM Cash_body Where M.ID=PBID),0) as Paid,(DATEDIFF (day,Date,GETDATE ())) as Days,Convert(Decimal(15,2),((DATEDIFF (day,Date,GETDATE ())*1.0)/30.0)*(Interest/100)*Amount) as Interest,Convert(Decimal(15,2),(((DATEDIFF (day,Date,GETDATE ())*1.0)/30.0)*(Interest/100.0)*Amount)+Amount) as NetAmount " & _
                               "    from Pawnbroker M  Where ID='" & Val(PawnNo) & "'")
            For i As Integer = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                Try
                    ' The row Tag carries the Pawnbroker ID, which save writes as PBID.
                    DGV.Rows(i).Tag = DT.Rows(i)("ID")
                    DGV.Rows(i).Cells(LoanNo.Name).Value = DT.Rows(i)("LoanNo")
                    DGV.Rows(i).Cells(MaxValue.Name).Value = DT.Rows(i)("MaxValue")
                    DGV.Rows(i).Cells(Weight.Name).Value = DT.Rows(i)("Weight")
                    DGV.Rows(i).Cells(Lessweight.Name).Value = DT.Rows(i)("LessWeight")
                    DGV.Rows(i).Cells(NetWeight.Name).Value = DT.Rows(i)("NetWeight")
                    DGV.Rows(i).Cells(Rate.Name).Value = Val(DT.Rows(i)("Rate"))
                    DGV.Rows(i).Cells(Amount.Name).Value = DT.Rows(i)("Amount")
                    DGV.Rows(i).Cells(Paid.Name).Value = DT.Rows(i)("Paid")
                    DGV.Rows(i).Cells(Interest.Name).Value = DT.Rows(i)("Interest")
                    DGV.Rows(i).Cells(InterestRate.Name).Value = DT.Rows(i)("InterestRate")
                    DGV.Rows(i).Cells(NetAmount.Name).Value = DT.Rows(i)("NetAmount")
                    ' Puts the cursor on the first row's Receipt cell so the user can type the
                    ' amount straight away.
                    If i = 0 Then DGV.CurrentCell = DGV.Rows(i).Cells(Receipt.Name)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
            Summary()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub frmPawnReceptform_Load(sender As Object, e As EventArgs) Handles Me.Load
        Loadvno()
        LoadData()
    End Sub
    Private Sub frmPawnReceptform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGV.Focus()
    End Sub
    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' Only Receipt edits change the totals, so other columns skip the recalculation.
        If DGV.Columns(e.ColumnIndex).Name = Receipt.Name Then
            Summary()
        End If
    End Sub

    Private Sub BTN_Tender_F9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Tender_F9.Click
        Dim mfrmTENDER As New frmTENDER()
        ' After RemoveAt(4) the later items shift down, so the second call removes the item that
        ' was originally at index 6.
        mfrmTENDER.TMode.Properties.Items.RemoveAt(4)
        mfrmTENDER.TMode.Properties.Items.RemoveAt(5)
        mfrmTENDER.Bank = Bank
        mfrmTENDER.Term = Term
        mfrmTENDER.BankName = Bankname
        mfrmTENDER.CardType = CardType
        mfrmTENDER.UPIService = UPIService
        ' Prefills the receipt total into the field for the previously chosen mode.
        If Term = "UPI" Then
            mfrmTENDER.TUPI.Text = LAmount.Text
        End If
        If Term = "Cheque" Then
            mfrmTENDER.TCheque.Text = LAmount.Text
        End If
        If Term = "Card" Then
            mfrmTENDER.TCard.Text = LAmount.Text
        End If
        If Term = "Cash" Then
            mfrmTENDER.TCash.Text = LAmount.Text
        End If
        mfrmTENDER.Titletxt.Text = Val(LInvoicevalue.Text)
        If mfrmTENDER.ShowDialog() = DialogResult.OK Then
            Bankname = mfrmTENDER.TBankName.Text
            Bank = Val(mfrmTENDER.TBankName.Tag)
            Term = mfrmTENDER.TMode.Text
            ' This assignment replaces the text-box value set two lines above with the dialog's
            ' BankName property.
            Bankname = mfrmTENDER.BankName
            CardType = mfrmTENDER.TCardType.Text
            UPIService = mfrmTENDER.TUPIService.Text
            ' Quotes are doubled here because the cheque number is concatenated into SQL at save.
            Chequeno = Replace(mfrmTENDER.TChequeno.Text, "'", "''")
            If mfrmTENDER.TChequedate.EditValue IsNot Nothing Then
                ' With no date picked, the previous Chequedate is kept. An empty value becomes SQL
                ' NULL at save.
                Chequedate = Format(mfrmTENDER.TChequedate.EditValue, "yyyy-MM-dd")
            End If
            LTender.Text = Val(mfrmTENDER.LTOTAL.Text)
            ' Summary below overwrites this with invoice minus tender.
            LRefund.Text = Val(LInvoicevalue.Text)
            Summary()
        End If
    End Sub
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal PRINT As Boolean = False) Handles BTNSave.Click
        ' Blocks saving while the tender is short. For example invoice 3000 and tender 2000 leave
        ' BALANCE 1000, so the method exits; exact or excess tender passes.
        If Label13.Text.Contains("BALANCE") And Val(LRefund.Text) <> 0 Then Exit Sub
        If Val(LAccount.Tag) = 0 Then LStatus.Text = "Invalid Account" : Exit Sub
        Dim SAVE As Boolean = False
        Dim Vdate As String = LDate.AccessibleName
        ' Recomputed just before inserting, so the number reflects vouchers saved since the form
        ' loaded.
        LVNo.Text = "PR-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'PR-',''))) as ID from Cash_Header Where VNo Like 'PR-%')T", False)
        Dim _PID As String = ""
        ' Cash posts against account ID 37, and any other mode posts against the bank chosen in
        ' the tender dialog.
        Dim Accounttype As Integer = 37
        If Term <> "Cash" Then
            Accounttype = Bank
        End If
        ' Holds either the literal NULL or a quoted yyyy-MM-dd date, ready to splice into both
        ' inserts.
        Dim strChequedate As String = "NULL"
        If Chequedate <> "" And Chequedate <> "NULL" Then
            strChequedate = "'" & Chequedate & "'"
        End If
        ' The header debit is the invoice value, and its AccountType is looked up from
        ' Master_Account for the contra account.
        If General_Class.Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Contra,Account,AccountType,Debit,Remarks,Username,Company,CardType,UPI,ChequeNo,ChequeDate)VALUES ('" & LDate.Tag & "','Pawnreceipt','" & LVNo.Text & "','" & Val(LAccount.Tag) & "','" & Accounttype & "',(Select AccountType from Master_Account Where ID='" & Val(Accounttype) & "'),'" & Val(LInvoicevalue.Text) & "','','" & Val(MAINFORM.Username.Tag) & "','1','" & Replace(CardType, "'", "''") & "','" & Replace(UPIService, "'", "''") & "','" & Chequeno & "'," & strChequedate & ")") = True Then
            For i As Integer = 0 To DGV.Rows.Count - 1
                ' Skips rows whose loan Amount is 0. The test is on Amount, not on the receipt.
                If DGV.Rows(i).Cells(Amount.Name).Value = 0 Then Continue For
                SAVE = General_Class.Cmd_Execute("Insert Into Cash_Body ( VNo,Type,DATE,Accounttype,billingTime,Contra,PBID,Credit,Debit,Account,Username,CardType,UPI,ChequeNo,ChequeDate)" & _
                                                                "Select '" & LVNo.Text & "' as VNo,'" & Replace(Term, "'", "''") & "' as Type,'" & LDate.Tag & "' as DATE,(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "')," & _
                                                                "'" & LDate.AccessibleDescription & "' as Time,'" & Val(Accounttype) & "' as AccountID,'" & Val(DGV.Rows(i).Tag) & "' as PBID,'" & Val(DGV.Rows(i).Cells(Receipt.Name).Value) & "' as Amount,0 as Debit,'" & Val(LAccount.Tag) & "','" & Val(MAINFORM.Username.Tag) & "','" & Replace(CardType, "'", "''") & "','" & Replace(UPIService, "'", "''") & "','" & Chequeno & "'," & strChequedate & "")
                ' Stops at the first failed body insert, leaving SAVE False for the cleanup below.
                If Not SAVE Then Exit For
                ' Looks up a Cash_Body ID by voucher number for the print queue.
                Dim PID As Integer = General_Class.SingleInteger("Select ID from Cash_Body Where VNo='" & LVNo.Text & "'", False)
                If PRINT Then
                    General_Class.Set_PrintInfo("CHITRECEIPT", PID, False, "")
                End If
            Next
            ' Removes the partial voucher. This also runs when every row was skipped, since SAVE
            ' then stays False and the header alone would remain.
            If Not SAVE Then
                General_Class.Cmd_ExecuteParameter("delete from Cash_Body where vno=@VNo", New Hashtable From {{"@VNo", LVNo.Text}})
                General_Class.Cmd_ExecuteParameter("delete from Cash_header where vno=@VNo", New Hashtable From {{"@VNo", LVNo.Text}})
            End If
        Else
            ' The header insert reported failure, so any header row under this number is removed.
            General_Class.Cmd_Execute("delete from Cash_header where vno='" & LVNo.Text & "'")
        End If
        ' Setting DialogResult closes the form when it is shown modally, and only a successful
        ' save does this.
        If SAVE Then DialogResult = DialogResult.OK
    End Sub

    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        ' Print is a save with printing turned on, so all the save checks apply.
        BTNSave_Click(sender, e, True)
    End Sub


    Private Sub LabelControl9_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LDate_Click(sender As Object, e As EventArgs) Handles LDate.Click

    End Sub
End Class
