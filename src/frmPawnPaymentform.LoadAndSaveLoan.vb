' Handles the pay-out of a pawn loan. On load it opens an existing PawnBroker row by ID. When ID
' is zero, it first lets the user pick a customer and loan details and inserts a new row with
' status OPEN, then fills the form from the database. The item grid is built from PawnBroker_Body
' rows and rebuilt after items are added. Saving writes the edited figures back, marks the loan
' ACTIVE and creates or updates the matching PAWN PAYMENT cash voucher linked by PBID. When the
' form closes on a loan that is still OPEN, the user can delete it; otherwise the close is
' cancelled.
Partial Public Class frmPawnPaymentform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Item grid, declared WithEvents so its events can be bound with Handles clauses.
    ''' </summary>
    Public WithEvents GV As MyDataGridView

    ''' <summary>
    ''' Fills the form from the PawnBroker row matching the form's ID, and does nothing when ID is 0
    ''' or no row matches. Customer name, address, city and phone come from Master_Account by
    ''' subquery and fall back to empty text when the account has no match.
    ''' </summary>
    Public Sub Loadvno()
        If ID <> 0 Then
            Dim DT = New DataTable()
            DT = Get_Datatable("Select LoanNo,Date,mode,IsNull(Account,0) as Account,IsNull((Select Name from Master_Account Where B.Account =ID),'') as Name,IsNull((Select Address1  from Master_Account Where B.Account =ID),'') as Address,IsNull((Select City from Master_Account Where B.Account =ID),'') as City,IsNull((Select Phone1 from Master_Account Where B.Account =ID),'') as Phone,IsNull(Weight,0) as Weight ,IsNull(LessWeight,0) as LessWeight ,IsNull(NetWeight,0) as Netweight ,IsNull(Rate,0) as Rate,IsNull(Interest,0) as Interest ,IsNull(Amount,0) as Amount ,IsNull(MaxValue,0) as MaxValue ,IsNull(Salesman,0) as Salesman,ReturnDate ,IsNull(Items,0) as Items ,IsNull(Status,'') as Status ,PaymentVno ,ReceiptVNo,PrincipalDate,ItemImage,isNull(AdvanceInterestRate,0) as AdvanceInterestRate,IsNull(BookingRate,0) as BookingRate,Isnull(AdvanceInterest,0) as AdvanceInterest,IsNull(Booking,0) as Booking  from PawnBroker B Where  ID='" & ID & "'")
            If DT.Rows.Count <> 0 Then
                ' stoptrate stays True while the fields are filled and is cleared at the end of
                ' this block.
                stoptrate = True

                LoanNo.Text = DT.Rows(0).Item("LoanNo")
                LDate.Text = Format(DT.Rows(0).Item("Date"), "dd/MM/yyyy")
                ' Text holds the display date, while Tag keeps the yyyy-MM-dd form that the save
                ' statements put into SQL and pass to CDate.
                LDate.Tag = Format(DT.Rows(0).Item("Date"), "yyyy-MM-dd")
                LReturnDate.Text = Format(DT.Rows(0).Item("ReturnDate"), "dd/MM/yyyy")
                LReturnDate.Tag = Format(DT.Rows(0).Item("ReturnDate"), "yyyy-MM-dd")
                LAccount.Text = DT.Rows(0).Item("Name")
                LAccount.Tag = DT.Rows(0).Item("Account")
                LAddress.Text = DT.Rows(0).Item("Address")
                LPhone.Text = DT.Rows(0).Item("Phone")
                MODE.Text = DT.Rows(0).Item("mode")
                LWeight.Text = Val(DT.Rows(0).Item("Weight"))
                LessWeight.Text = Val(DT.Rows(0).Item("LessWeight"))
                LNetweight.Text = Val(DT.Rows(0).Item("NetWeight"))
                LRate.Text = Val(DT.Rows(0).Item("Rate"))
                LAmount.Text = Val(DT.Rows(0).Item("Amount"))
                LInterest.Text = Val(DT.Rows(0).Item("Interest"))
                LMaxValue.Text = Val(DT.Rows(0).Item("MaxValue"))
                AInterestRate.Text = Val(DT.Rows(0).Item("AdvanceInterestRate"))
                AChitChargesrate.Text = Val(DT.Rows(0).Item("BookingRate"))
                AInterest.Text = Val(DT.Rows(0).Item("AdvanceInterest"))
                ChitCharges.Text = Val(DT.Rows(0).Item("Booking"))
                LReturnDate.Text = Format(DT.Rows(0).Item("ReturnDate"), "dd/MM/yyyy")
                LReturnDate.Tag = Format(DT.Rows(0).Item("ReturnDate"), "yyyy-MM-dd")
                ' Net amount paid out is the loan amount less advance interest and booking
                ' charges, e.g. 10000 - 200 - 50 = 9750. On save this figure becomes the cash
                ' voucher amount.
                TotalAmount.Text = Val(LAmount.Text) - Val(AInterest.Text) - Val(ChitCharges.Text)
                ' A loan still OPEN is shown as ACTIVE; any other status is shown as stored.
                If DT.Rows(0).Item("Status") = "OPEN" Then
                    LabelControl26.Text = "ACTIVE"
                Else
                    LabelControl26.Text = DT.Rows(0).Item("Status")
                End If

                LoadParticulars()
                ' A null image is skipped, and any error while converting the stored image is
                ' ignored so the rest of the form still loads.
                Try
                    If IsDBNull(DT.Rows(0).Item("ItemImage")) = False Then
                        PictureBox1.Image = Get_Image(DT.Rows(0).Item("ItemImage"))
                    End If
                Catch ex As Exception
                End Try
                stoptrate = False
            End If
            ' An OPEN loan runs Calculation once more after stoptrate is cleared; LoadParticulars
            ' already ran it while stoptrate was True.
            If DT.Rows.Count <> 0 AndAlso DT.Rows(0).Item("Status") = "OPEN" Then Calculation("")
        End If
    End Sub
    ''' <summary>
    ''' Save sets the status to ACTIVE, so only a loan that was never saved successfully is still
    ''' OPEN here. YES deletes its body rows before the header row. Any other answer cancels the
    ''' close.
    ''' </summary>
    Private Sub frmPawnPaymentform_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If SingleString("Select Status from PawnBroker B Where  ID='" & ID & "'") = "OPEN" Then
            Dim result As String = Cus_Msg_Box("Loan not Completed", "This Loan is not prepared completely?" & vbCrLf & "Can I Delete It " & LoanNo.Text, False, "", "YESNO")
            If result = "YES" Then
                Cmd_ExecuteParameter("Delete from PawnBroker_Body where PBId=@ID", New Hashtable From {{"@ID", ID}})
                Cmd_Execute("Delete from Pawnbroker where id='" & ID & "'")
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmPawnPaymentform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opened from the menu with no loan given: the user picks the customer, then the loan number,
        ' date, mode and interest type (frmPawnMember); the loan is stored OPEN until it is paid out.
        If ID = 0 Then
            ' The search is limited to accounts of AccountType 3; a zero Tag means nothing was
            ' chosen, and no loan is created.
            Dim S As New frmSEARCHDIALOG With {.Tag = "ACCOUNT", .AccessibleDescription = " and AccountType in (3)"}
            If S.ShowDialog() = DialogResult.OK AndAlso Val(S.SEARCHTXT.Tag) <> 0 Then
                Dim M As New frmPawnMember With {.ID = Val(S.SEARCHTXT.Tag)}
                M.LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
                M.LDate.Text = Format(Now.Date, "dd/MM/yyyy")
                If M.ShowDialog() = DialogResult.OK Then
                    Dim D As Date = CDate(M.LDate.Tag)
                    ' Principal date is one month after the loan date, and return date is
                    ' PAWN_RETURN_MONTH months after it, e.g. 15/01 with a setting of 6 gives
                    ' 15/02 and 15/07. Interest and rate come from General_Settings. Single quotes
                    ' in typed text are doubled for the SQL literals.
                    If Cmd_Execute("Insert Into Pawnbroker(LoanNo,Account,Date,PrincipalDate,ReturnDate,Mode,InterestType,Status,Interest,Rate) Values('" & Replace(M.LoanNo.Text, "'", "''") & "'," & M.ID & ",'" & Format(D, "yyyy-MM-dd") & "','" & Format(D.AddMonths(1), "yyyy-MM-dd") & "','" & Format(D.AddMonths(Val(SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_RETURN_MONTH'"))), "yyyy-MM-dd") & "','" & Replace(M.MODECHK.Text, "'", "''") & "','" & Replace(M.TInteresttype.Text, "'", "''") & "','OPEN','" & Val(SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_INTEREST'")) & "','" & Val(SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_RATE'")) & "')") Then
                        ' The new row's ID is taken as the highest ID with this loan number. If
                        ' the insert fails, ID stays 0 and Loadvno loads nothing.
                        ID = SingleInteger("Select Max(ID) from Pawnbroker Where LoanNo='" & Replace(M.LoanNo.Text, "'", "''") & "'", False)
                    End If
                End If
            End If
        End If
        Loadvno()
    End Sub
#Region "   Footer "
    ''' <summary>
    ''' Saves the loan and its payment voucher. PRINT is False when the button raises this, and a
    ''' direct call can pass True to also set up the print.
    ''' </summary>
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional PRINT As Boolean = False) Handles BTNSave.Click
        Dim Flag As Boolean = False
        Dim DATE_Renamed = LDate.AccessibleName
        ' A voucher already linked by PBID means the loan was saved before, so that voucher is
        ' updated (PayMode 0) rather than a new one created.
        Dim CASHVno As String = SingleString("Select VNo from Cash_Header Where PBID='" & ID & "'")
        Dim PayMode As Integer = 0
        If CASHVno = "" Then
            ' The next number is the largest numeric part of existing LP- numbers plus one, e.g.
            ' LP-41 gives LP-42. With no LP- rows Max is NULL, IsNull turns it to 0, and the first
            ' number is LP-1.
            CASHVno = "LP-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'LP-',''))) as ID from Cash_Header Where VNo Like 'LP-%')T", False)
            PayMode = 1
        Else
            PayMode = 0
        End If
        Dim contra As Int32 = 37


        Dim InterestHistory As String = ""
        Dim sql As String
        ' PrincipalDate is recomputed as one month after the loan date, and the status becomes
        ' ACTIVE, which stops the close prompt from offering deletion.
        sql = "Update PawnBroker Set Weight='" & Val(LWeight.Text) & "',Lessweight='" & Val(LessWeight.Text) & "',Netweight='" & Val(LNetweight.Text) & "',Rate='" & Val(LRate.Text) & "',Amount='" & Val(LAmount.Text) & "',MaxValue='" & Val(LMaxValue.Text) & "',Interest='" & Val(LInterest.Text) & "',Returndate='" & Me.LReturnDate.Tag & "',InterestAMOUNT='" & Val(AInterest.Text) & "',PrincipalDate='" & Format(CDate(Me.LDate.Tag).AddMonths(1), "yyyy-MM-dd") & "',Booking='" & Val(ChitCharges.Text) & "',AdvanceInterest='" & Val(AInterest.Text) & "',Status='ACTIVE'  Where ID='" & ID & "'"
        If Cmd_Execute(sql) Then
            If PayMode = 0 Then
                ' For an existing voucher, header and body dates and amounts are rewritten, and
                ' Flag reflects only the body update.
                If Cmd_Execute("Update Cash_Header Set Date='" & LDate.Tag & "',Credit='" & Val(TotalAmount.Text) & "' Where Vno='" & CASHVno & "'") Then
                    Flag = Cmd_Execute("Update Cash_Body Set DATE='" & LDate.Tag & "',billingTime='" & LDate.Tag & "',Debit='" & Val(TotalAmount.Text) & "',Interestpaid=" & Val(AInterest.Text) & ",Charges=" & Val(ChitCharges.Text) & " Where VNo='" & CASHVno & "'")
                End If
            Else
                If Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Contra,Account,AccountType,Credit,Remarks,Username,Company,CardType,UPI,ChequeNo,ChequeDate,PBID)VALUES ('" & LDate.Tag & "','PAWN PAYMENT','" & CASHVno & "','" & Val(LAccount.Tag) & "','" & contra & "','','" & Val(TotalAmount.Text) & "','','" & Val(MAINFORM.Username.Tag) & "','1','','','',NULL,'" & ID & "')") Then
                    ' The body row carries the interest and charges next to the net amount. If it
                    ' fails, the header just inserted is removed so no header is left without a
                    ' body.
                    Flag = Cmd_Execute("Insert Into Cash_Body ( VNo,Type,DATE,billingTime,Contra,Debit,Account,Username,CardType,UPI,ChequeNo,ChequeDate,PBID,Interestpaid,Charges)Select '" & CASHVno & "' as VNo,'PAWN PAYMENT' as Type,'" & LDate.Tag & "' as DATE,'" & LDate.AccessibleDescription & "' as Time,'" & contra & "' as Contra,'" & Val(TotalAmount.Text) & "' as Amount," & Val(LAccount.Tag) & " as Account,'" & Val(MAINFORM.Username.Tag) & "','','','',NULL," & ID & "," & Val(AInterest.Text) & "," & Val(ChitCharges.Text))
                    If Flag = False Then
                        Cmd_Execute("delete from Cash_header where vno='" & CASHVno & "'")
                    End If
                Else
                    Cmd_Execute("delete from Cash_header where vno='" & CASHVno & "'")
                End If
            End If
            ' For a new voucher that failed, the loan returns to OPEN so closing offers deletion
            ' again. A failed update of an existing voucher leaves the loan ACTIVE.
            If Flag = False AndAlso PayMode = 1 Then
                Cmd_ExecuteParameter("Update PawnBroker Set Status='OPEN' Where ID=@ID", New Hashtable From {{"@ID", ID}})
            End If
        End If
        If Flag Then
            If Flag Then
                ' A non-empty PictureBox1.Tag is passed to WriteImage, which stores it in the
                ' ItemImage column of this loan row.
                If PictureBox1.Tag <> "" Then
                    Call WriteImage(PictureBox1.Tag, "ItemImage", "ID=" & ID, "PawnBroker", False, 512000L)
                End If
            End If
            If PRINT Then Call Set_PrintInfo("PAWNPAYMENT", LoanNo.Text, False, "")
            ' Setting DialogResult closes the form when it is shown modally. On failure the form
            ' stays open for another attempt.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Rebuilds the item grid from PawnBroker_Body for this loan, keeping each body row's ID in the
    ''' grid row's Tag, then recalculates. Any exception ends loading silently, so the grid may hold
    ''' only the rows added before it.
    ''' </summary>
    Sub LoadParticulars()
        Try
            GV.Rows.Clear()
            Dim DT = New DataTable
            DT = Get_Datatable("Select ID,Particular,Type,Weight,IsNull(Qty,0) as Qty from PawnBroker_Body Where PBId='" & ID & "'")
            For I = 0 To DT.Rows.Count - 1
                GV.Rows.Add()
                GV.Rows(I).Tag = Val(DT.Rows(I).Item("ID"))
                GV.Rows(I).Cells(Particular.Name).Value = DT.Rows(I).Item("Particular")
                GV.Rows(I).Cells(Type.Name).Value = DT.Rows(I).Item("Type")
                GV.Rows(I).Cells(Weight.Name).Value = DT.Rows(I).Item("Weight")
                GV.Rows(I).Cells(Qty.Name).Value = DT.Rows(I).Item("Qty")
                GV.Rows(I).Cells(Delete.Name).Value = "DEL"
            Next
            Calculation("")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LAddItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LAddItems.Click
        ' Opens the item entry dialog bound to this loan, with the type fixed to the loan's mode,
        ' and reloads the grid only when the dialog returns OK.
        Dim F As New frmPawnParticular
        F.ID = ID
        F.TType.Text = MODE.Text
        F.TType.ReadOnly = True
        F.VNo = LoanNo.Text
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadParticulars()
        End If

    End Sub
#End Region

End Class
