' Issues gifts to chit scheme members and records each one as a Cg- cash voucher. On load the
' member is chosen, either given through ChitId or picked in a search dialog, and its group, dues
' and contact details are filled. ChitLoad then lists the gifts already issued, which gives the
' value already given and the next gift number. Scanning a tag and pressing Enter runs
' LoadProduct, which fills the quantity and value; those edits fire LQty_TextChanged and
' LValue_TextChanged, which work out the gift value due from the group's gift term and the excess
' above it. Saving writes a header and a body line, then clears the grid and reloads the list.
Imports DevExpress.XtraEditors
Partial Public Class frmChitGift
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Tag holds the chit group ID, which ChitLoad, the gift-term update and the save all read.
    ''' </summary>
    Friend WithEvents LChitGroup As LabelControl
    Friend WithEvents LParticular As TextEdit
    ''' <summary>
    ''' Pieces in stock for the scanned tag; the save divides the tag's weight by this to get the
    ''' weight of the pieces issued.
    ''' </summary>
    Friend WithEvents LStock As LabelControl
    ''' <summary>
    ''' Text is the tag's BatchNo and Tag holds its Master_BatchList ID; a zero Tag blocks the save.
    ''' </summary>
    Friend WithEvents TBarcode As TextEdit
    Public WithEvents GV As MyDataGridView
    Friend WithEvents LGiftno As LabelControl
    Friend WithEvents LGiftValue As LabelControl
    Friend WithEvents LQty As TextEdit
    ''' <summary>
    ''' Next gift number: ChitLoad sets it to the quantity already issued plus one.
    ''' </summary>
    Friend WithEvents LGift As LabelControl
    Friend WithEvents LExcess As LabelControl
    ''' <summary>
    ''' Gift value due on this issue, set from the gift term; the excess is measured against it.
    ''' </summary>
    Friend WithEvents CGiftValue As TextEdit
    ''' <summary>
    ''' Gift term as stored on the group: either one value, or values joined by '+' for successive
    ''' gifts, such as 500+300+200.
    ''' </summary>
    Friend WithEvents LTerm As LabelControl
    ''' <summary>
    ''' Sum of Amount less Credit over the member's earlier gift lines, that is, the gift value
    ''' already given.
    ''' </summary>
    Friend WithEvents IssuedValue As LabelControl
    Friend WithEvents VDate As DataGridViewTextBoxColumn
    Friend WithEvents Particular As DataGridViewTextBoxColumn
    Friend WithEvents Qty As DataGridViewTextBoxColumn
    Friend WithEvents Rate As DataGridViewTextBoxColumn
    Friend WithEvents Amount As DataGridViewTextBoxColumn
    Friend WithEvents LValue As TextEdit

    ''' <summary>
    ''' Looks up the scanned tag. Stock in pieces and in weight is received minus issued in
    ''' Torlarel_Stock for the matching batch ID. Product, rate and a quantity of 1 are filled only
    ''' when at least one piece is left. Setting LQty and LValue fires their TextChanged handlers,
    ''' so the gift value and excess follow. Any exception is dropped without a message.
    ''' </summary>
    Sub LoadProduct()
        Try
            Dim dt As New DataTable
            Dim ActualStock As Integer, Stock1 As Decimal
            ActualStock = General_Class.SingleInteger("Select Sum(IsNull(RQty,0) -IsNull(IQty,0))  from Torlarel_Stock Where BatchNo =(Select Id from Master_BatchList Where BatchNo ='" & TBarcode.Text.Replace("'", "''") & "')", False)
            Stock1 = General_Class.SingleDecimal("Select Sum(IsNull(RWt,0) -IsNull(IWt,0))  from Torlarel_Stock Where BatchNo =(Select Id from Master_BatchList Where BatchNo ='" & TBarcode.Text.Replace("'", "''") & "')")
            LStock.Text = Val(ActualStock)
            LWeight.Text = Stock1
            If ActualStock >= 1 Then
                dt = General_Class.Get_Datatable("select ID,BatchNO,Product,(Select Name from Master_Product Where ID=M.Product) as Productname,Salesrate  from Master_batchlist M Where batchno='" & TBarcode.Text.Replace("'", "''") & "'")
                If dt.Rows.Count <> 0 Then
                    LParticular.Tag = dt.Rows(0).Item("Product")
                    ' Replaces the typed text with the BatchNo as stored.
                    TBarcode.Text = dt.Rows(0).Item("BatchNO")
                    TBarcode.Tag = dt.Rows(0).Item("ID")
                    LParticular.Text = (dt.Rows(0).Item("Productname"))
                    LQty.Text = 1
                    LValue.Text = Val(dt.Rows(0).Item("Salesrate"))
                End If
            Else
                General_Class.Cus_Msg_Box_Result("No Stock", "No Stock", False, "", "OK")
            End If



        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the member's gift list from Cash_Body lines whose voucher number starts with Cg-.
    ''' Each row shows Comment1 joined to the tag BatchNo, and Amount less Credit as the value
    ''' given. Rows are written at index i, so the grid must be empty on entry; the save clears it
    ''' first. The group's gift value, count and term are read afterwards for the next issue.
    ''' </summary>
    Sub ChitLoad(ID As Integer)
        Try
            IssuedValue.Text = 0
            Dim dt As New DataTable
            LGift.Text = 0
            dt = General_Class.Get_Datatable("Select Convert(Nvarchar(20),Date,3) as Date, IsNull(Comment1,'') +'.'+IsNull((Select BatchNo from Master_Batchlist where ID=M.BatchNo),'') as BatchNo,Rate,Amount-IsNull(Credit,0) as Amount,IsNull(Quantity,0) as Qty from Cash_Body m Where VNo Like 'Cg-%' And IsNull(ChitMemberID,0)='" & ID & "'")
            For i = 0 To dt.Rows.Count - 1
                GV.Rows.Add()
                GV.Rows(i).Cells(Particular.Name).Value = dt.Rows(i).Item("Batchno")
                GV.Rows(i).Cells(Rate.Name).Value = dt.Rows(i).Item("Rate")
                GV.Rows(i).Cells(Amount.Name).Value = dt.Rows(i).Item("Amount")
                GV.Rows(i).Cells(Qty.Name).Value = dt.Rows(i).Item("Qty")
                GV.Rows(i).Cells(VDate.Name).Value = dt.Rows(i).Item("Date")
                IssuedValue.Text = Val(IssuedValue.Text) + Val(dt.Rows(i).Item("Amount"))
                LGift.Text = Val(LGift.Text) + Val(dt.Rows(i).Item("Qty"))
            Next
            ' One past the quantity already issued: with 2 pieces given before, the next gift is
            ' number 3.
            LGift.Text = Val(LGift.Text) + 1
            LGiftValue.Text = General_Class.SingleDecimal("Select  IsNull(Giftvalue,0) as Giftvalue from ChitGroup M Where ID='" & Val(LChitGroup.Tag) & "'")
            LGiftno.Text = General_Class.SingleDecimal("Select  IsNull(GiftCount,0) as Gift from ChitGroup M Where ID='" & Val(LChitGroup.Tag) & "'")
            ' Read as text because the term may hold several '+'-joined values.
            LTerm.Text = General_Class.SingleString("Select  IsNull(GiftTerm,'0') as Gift from ChitGroup M Where ID='" & Val(LChitGroup.Tag) & "'")
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Works out the gift value due. With a '+' term, GQty is the pieces issued before plus this
    ''' quantity. A GQty of one takes the single term part for the next gift number. Two or more
    ''' sums the first two or three parts and subtracts what was already given. With term
    ''' 500+300+200: nothing issued and quantity 1 gives 500; one gift of 500 issued and quantity 1
    ''' gives 500+300-500 = 300; nothing issued and quantity 3 gives 1000. Parts past the third are
    ''' never added. A plain term is the gift value whatever the quantity.
    ''' </summary>
    Private Sub LQty_TextChanged(sender As Object, e As EventArgs) Handles LQty.TextChanged
        Try
            If LTerm.Text.ToString.Contains("+") = True Then
                Dim GQty As Integer = Val(LQty.Text) + Val(LGift.Text) - 1
                If GQty = 0 Then
                    CGiftValue.Text = 0
                ElseIf GQty = 1 Then
                    ' The part index comes from the gift number, not the quantity; an index past
                    ' the last part throws into the empty catch, and then neither the gift value
                    ' nor the excess changes.
                    CGiftValue.Text = LTerm.Text.ToString.Split("+")(Val(LGift.Text) - 1)
                ElseIf GQty = 2 Then
                    Dim FinalValue As Decimal = Val(LTerm.Text.ToString.Split("+")(0)) + Val(LTerm.Text.ToString.Split("+")(1)) - Val(IssuedValue.Text)
                    CGiftValue.Text = Val(FinalValue)
                ElseIf GQty >= 3 Then
                    Dim Parts() As String = LTerm.Text.ToString.Split("+")
                    Dim FinalValue As Decimal = 0
                    For p As Integer = 0 To Math.Min(3, Parts.Length) - 1
                        FinalValue = FinalValue + Val(Parts(p))
                    Next
                    FinalValue = FinalValue - Val(IssuedValue.Text)
                    CGiftValue.Text = Val(FinalValue)
                End If
            Else
                CGiftValue.Text = Val(LTerm.Text)
            End If
            ' Refreshes the excess, since the gift value may have changed while LValue did not.
            LValue_TextChanged(sender, e)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Excess is the item value above the gift value and never goes below zero: a value of 1200
    ''' against a gift of 800 gives 400, and a value of 600 gives 0.
    ''' </summary>
    Private Sub LValue_TextChanged(sender As Object, e As EventArgs) Handles LValue.TextChanged
        If Val(LValue.Text) - Val(CGiftValue.Text) > 0 Then
            LExcess.Text = Val(LValue.Text) - Val(CGiftValue.Text)
        Else
            LExcess.Text = 0
        End If

    End Sub

    Private Sub LParticular_KeyDown(sender As Object, e As KeyEventArgs) Handles LParticular.KeyDown, LQty.KeyDown, LValue.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' From the value box, focus first returns to the particular box, so the Tab that
            ' follows lands on the control after it.
            If sender.Name = LValue.Name Then LParticular.Focus()
            SendKeys.Send("{TAB}")
        End If
    End Sub


    Private Sub TBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TBarcode.KeyDown
        If e.KeyCode = Keys.Enter Then LoadProduct()
    End Sub

    ''' <summary>
    ''' Issues the looked-up tag to the member as a Cg- voucher. Its body line holds the member, the tag
    ''' (BatchNo, product, pieces and their share of the tag's weight), the rate and value of the item
    ''' (Amount) and the excess the member pays over the gift value (Credit), so ChitLoad counts
    ''' Amount-Credit as gift value given; the header takes the excess into cash (account 37), as the chit
    ''' receipt takes its amount. The member's gifts are then listed again.
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' Nothing is saved without a member, a looked-up tag and a quantity; the quantity check
        ' also keeps the rate division below from dividing by zero.
        If Val(LChitID.Tag) = 0 Or Val(TBarcode.Tag) = 0 Or Val(LQty.Text) = 0 Then Exit Sub
        ' Next voucher number is the highest numeric Cg- suffix plus one; with no Cg- vouchers
        ' yet, the max is null and the result is Cg-1.
        LVNo.Text = "Cg-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'Cg-',''))) as ID from Cash_Body Where VNo Like 'Cg-%')T", False)
        ' Weight is the tag's weight shared over its pieces in stock: a weight of 10.5 over 3
        ' pieces, with 1 issued, gives 3.5. Stock is floored at 1 before dividing. Rate is value
        ' per piece.
        Dim P As New Hashtable From {{"@Date", LDate.Tag}, {"@VNo", LVNo.Text}, {"@Mode", LVoucher.Text}, {"@Member", CLng(Val(LAccount.Tag))}, {"@Cash", 37},
            {"@Group", CLng(Val(LChitGroup.Tag))}, {"@ChitMember", CLng(Val(LChitID.Tag))}, {"@Product", CLng(Val(LParticular.Tag))}, {"@Batch", CLng(Val(TBarcode.Tag))},
            {"@Qty", CDec(Val(LQty.Text))}, {"@Weight", CDec(Math.Round(Val(LWeight.Text) * Val(LQty.Text) / Math.Max(Val(LStock.Text), 1), 3))},
            {"@Rate", CDec(Val(LValue.Text) / Val(LQty.Text))}, {"@Amount", CDec(Val(LValue.Text))}, {"@Excess", CDec(Val(LExcess.Text))},
            {"@Particular", LParticular.Text}, {"@User", CLng(Val(MAINFORM.Username.Tag))}}
        ' The header is written first; if that fails, no body line is written.
        If Not General_Class.Cmd_ExecuteParameter("INSERT INTO Cash_Header(Date,Type,VNo,Contra,Account,AccountType,Debit,Remarks,Username,Company) VALUES (@Date,'Chitgift',@VNo,@Member,@Cash,(Select AccountType from Master_Account Where ID=@Cash),@Excess,'',@User,1)", P) Then Exit Sub
        If Not General_Class.Cmd_ExecuteParameter("INSERT INTO Cash_Body(VNo,Type,Date,AccountType,Contra,ChitGroupID,ChitMemberID,Account,Product,BatchNo,Quantity,Weight,Rate,Amount,Credit,Debit,Comment1,Username,Company) VALUES (@VNo,@Mode,@Date,(Select AccountType from Master_Account Where ID=@Member),@Cash,@Group,@ChitMember,@Member,@Product,@Batch,@Qty,@Weight,@Rate,@Amount,@Excess,0,@Particular,@User,1)", P) Then
            ' The line was not written: the header goes too, as the chit payment does.
            General_Class.Cmd_ExecuteParameter("delete from Cash_header where vno=@VNo", P)
            Exit Sub
        End If
        TBarcode.Text = ""
        TBarcode.Tag = 0
        ' ChitLoad fills rows by index, so the grid is emptied before the reload.
        GV.Rows.Clear()
        ChitLoad(ChitId)
    End Sub

    ''' <summary>
    ''' Lets the user retype the group's gift term, starting from the current one. A '+' term gives
    ''' a total equal to the sum of its parts and a count equal to the number of parts, so
    ''' 500+300+200 gives 1000 and 3; a plain term gives its own value and a count of 1. The labels
    ''' change before the confirmation and are restored from the old values if the user declines.
    ''' After a confirmed update, the gift value due is reset from the new term.
    ''' </summary>
    Private Sub LGiftValue_Click(sender As Object, e As EventArgs) Handles LGiftValue.Click
        Dim GiftAmount As String = ""
        GiftAmount = General_Class.Cus_Msg_Box("Enter Gift Value:", "Enter Gift", True, LTerm.Text, "OK")
        Dim Value As Decimal = 0
        Dim Count As Decimal = 0
        Dim OldTerm As String = LTerm.Text
        Dim OldGiftValue As String = LGiftValue.Text
        Dim OldGiftno As String = LGiftno.Text
        If GiftAmount.ToString.Contains("+") = True Then
            Value = 0
            Count = GiftAmount.ToString.Split("+").Count
            Try
                For vl As Integer = 0 To Count - 1
                    Value = Value + Val(GiftAmount.ToString.Split("+")(vl))
                Next
            Catch ex As Exception
            End Try
            LGiftValue.Text = Value
            LGiftno.Text = Count
        Else
            LGiftValue.Text = Val(GiftAmount)
            Count = 1
            LGiftno.Text = Count
        End If
        LTerm.Text = GiftAmount
        Dim resultss As String = General_Class.Cus_Msg_Box("Confirm to Update", "Update " & Val(LGiftValue.Text) & ControlChars.NewLine & "Gift Term:" & GiftAmount & ControlChars.NewLine & "Gift Count:" & Count, False, "", "YESNO")
        If resultss = "YES" Then
            If General_Class.Cmd_Execute("Update  ChitGroup SEt Giftvalue='" & Val(LGiftValue.Text) & "',GiftCount='" & Val(Count) & "',GiftTerm='" & GiftAmount.Replace("'", "''") & "' Where ID='" & Val(LChitGroup.Tag) & "'") = True Then

                If LTerm.Text.ToString.Contains("+") = True Then
                    ' The part index is the next gift number less one; past the last part, no gift
                    ' is due.
                    If Val(LGift.Text) - 1 < LTerm.Text.ToString.Split("+").Count Then
                        CGiftValue.Text = LTerm.Text.ToString.Split("+")(Val(LGift.Text) - 1)
                    Else
                        CGiftValue.Text = 0
                    End If
                Else
                    CGiftValue.Text = Val(LTerm.Text)
                End If
            End If

        Else
            LTerm.Text = OldTerm
            LGiftValue.Text = OldGiftValue
            LGiftno.Text = OldGiftno
        End If
    End Sub

    ''' <summary>
    ''' Sets the issue date and the gift-issue format option, and when the form is opened for a chit
    ''' member (ChitId) fills the member, group and customer details and the gifts already issued.
    ''' </summary>
    Private Sub frmChitGift_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A missing option falls back to an empty format.
            CHIT_GIFT_ISSUE_FORMAT = MAINFORM.GENERAL_OPTIONS_1("CHIT_GIFT_ISSUE_FORMAT") & ""
        Catch ex As Exception
            CHIT_GIFT_ISSUE_FORMAT = ""
        End Try
        LDate.Text = Format(Now.Date, "dd/MM/yyyy")
        ' Display uses day/month/year, while the Tag keeps yyyy-MM-dd, which the save sends as
        ' @Date.
        LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
        ' Opened from the menu with no member given: the user picks an active chit member.
        If ChitId = 0 Then
            Dim S As New frmSEARCHDIALOG With {.Tag = "CHITMEMBERS"}
            If S.ShowDialog() = DialogResult.OK Then ChitId = Val(S.SEARCHTXT.Tag)
        End If
        If ChitId = 0 Then Exit Sub
        Try
            Dim dt As DataTable = General_Class.Get_Datatable("Select ChitNo,ChitGroup,AccountID from Chitmembers Where ID='" & ChitId & "'")
            ' An unknown member leaves the form empty and skips ChitLoad.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
            LChitID.Text = dt.Rows(0)("ChitNo") & ""
            LChitID.Tag = ChitId
            LChitGroup.Tag = Val(dt.Rows(0)("ChitGroup") & "")
            LAccount.Tag = Val(dt.Rows(0)("AccountID") & "")
            LChitGroup.Text = General_Class.SingleString("Select Name from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LChitCategory.Text = General_Class.SingleString("Select Scheme from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LSchemeValue.Text = General_Class.SingleDecimal("Select Amount from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LDueAmount.Text = General_Class.SingleDecimal("Select Due from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            ' Every receipt row of the member counts as a due; a row with a balance at or below
            ' zero counts as paid, and the rest make up the balance dues.
            LDues.Text = General_Class.SingleInteger("Select Count(*) from ChitReceipt Where ChitMemberID='" & ChitId & "'", False)
            LPaidDues.Text = General_Class.SingleInteger("Select Count(*) from ChitReceipt Where ChitMemberID='" & ChitId & "' And Balance<=0", False)
            LBalanceDues.Text = Val(LDues.Text) - Val(LPaidDues.Text)
            LPaid.Text = General_Class.SingleDecimal("Select IsNull(Sum(IsNull(Paid,0)+IsNull(Openingreceipt,0)),0) from ChitReceipt Where ChitMemberID='" & ChitId & "'")
            LAccount.Text = General_Class.SingleString("Select Name from Master_Account Where ID='" & Val(LAccount.Tag) & "'")
            LPhone.Text = General_Class.SingleString("Select IsNull(Phone1,'') from Master_Account Where ID='" & Val(LAccount.Tag) & "'")
            LAddress.Text = General_Class.SingleString("Select IsNull(Address1,'')+' '+IsNull(City,'') from Master_Account Where ID='" & Val(LAccount.Tag) & "'")
        Catch ex As Exception
        End Try
        ' Runs even when reading the details above failed, since that catch is empty.
        ChitLoad(ChitId)
    End Sub
End Class
