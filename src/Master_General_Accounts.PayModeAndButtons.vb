Imports DevExpress.XtraReports.UI

Partial Public Class Master_General_Accounts
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hides every mode panel first and then shows only those the selected mode needs, so panels
    ''' left over from an earlier mode do not stay visible. For example, "Cheque" shows the bank,
    ''' cheque date and cheque number panels, and "Card" shows only the card panel.
    ''' </summary>
    Sub ModeofPay()
        PBank.Visible = False
        PCheque.Visible = False
        PUPI.Visible = False
        PCheque.Visible = False
        PCard.Visible = False

        PWeight.Visible = False
        PChequeno.Visible = False
        PPurity.Visible = False
        PRate.Visible = False

        If TMode.Text = "Bank" Then PBank.Visible = True
        If TMode.Text = "Cheque" Then
            PBank.Visible = True
            PCheque.Visible = True
            PChequeno.Visible = True
        End If

        If TMode.Text = "Card" Then PCard.Visible = True
        If TMode.Text = "UPI" Then
            PBank.Visible = True
            PUPI.Visible = True
        End If

        ' Gold and Silver are matched with Contains, so any mode text that holds either word gets
        ' the weight, purity and rate panels. Only one amount box is then shown: receipt if the
        ' mode text contains "Receipt", otherwise payment.
        If TMode.Text.Contains("Gold") Or TMode.Text.Contains("Silver") Then
            PWeight.Visible = True
            PPurity.Visible = True
            PRate.Visible = True

            TPayment.Visible = False
            TReceipt.Visible = False

            If TMode.Text.Contains("Receipt") Then
                TReceipt.Visible = True
            Else
                TPayment.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the amount whenever weight, purity or rate changes. The amount is weight × purity
    ''' percent × rate, rounded to 2 places. For example, 10 × (91.6 × 0.01) × 6000 gives 54960. Val
    ''' turns a blank or non-numeric field into 0, so the amount becomes 0 until all three are
    ''' filled. The opposite box is cleared so only one of debit or credit carries a value.
    ''' </summary>
    Private Sub TWeight_TextChanged(sender As Object, e As EventArgs) Handles TPurity.TextChanged, TWeight.TextChanged, TRate.TextChanged
        If TMode.Text.Contains("Receipt") Then
            TReceipt.Text = Math.Round(Val(TWeight.Text) * (Val(TPurity.Text) * 0.01) * Val(TRate.Text), 2)
            TPayment.Text = ""
        Else
            TReceipt.Text = ""
            TPayment.Text = Math.Round(Val(TWeight.Text) * (Val(TPurity.Text) * 0.01) * Val(TRate.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to the next field when Enter is pressed, and the chosen path depends on the
    ''' mode. For example, Cheque goes bank name, then cheque number, then receipt. Gold or Silver
    ''' goes weight, then purity, then rate, then receipt. Handled controls with no branch here,
    ''' such as TAccount and TRemarks, keep focus.
    ''' </summary>
    Private Sub TAccount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TAccount.KeyDown, TBankName.KeyDown, TChequeno.KeyDown, TCheque.KeyDown, TWeight.KeyDown, TPurity.KeyDown, TRate.KeyDown, TReceipt.KeyDown, TPayment.KeyDown, TRemarks.KeyDown, TBalance.KeyDown, TAddress1.KeyDown, TCardType.KeyDown, TUPI.KeyDown, TMode.KeyDown
        Dim Ctrl As String
        Try
            ' The sender is typed as Object, so reading Name relies on late binding. Comparing
            ' names tells which of the many handled controls raised the event.
            Ctrl = sender.Name
            If e.KeyCode = Keys.Enter Then
                If TMode.Name = Ctrl Then
                    ' A "UPI" mode has no branch here, so Enter on TMode leaves focus where it is
                    ' for that mode.
                    If TMode.Text = "Bank" Then
                        TBankName.Focus()
                    ElseIf TMode.Text = "Cheque" Then
                        TBankName.Focus()
                    ElseIf TMode.Text = "Card" Then
                        TCardType.Focus()
                    ElseIf TMode.Text = "Cash" Then
                        TReceipt.Focus()
                    ElseIf TMode.Text.Contains("Gold") Or TMode.Text.Contains("Silver") Then
                        TWeight.Focus()
                    End If
                ElseIf TBankName.Name = Ctrl Then
                    If TMode.Text = "Bank" Then
                        TReceipt.Focus()
                    ElseIf TMode.Text = "Cheque" Then
                        TChequeno.Focus()
                    ElseIf TMode.Text = "Card" Then
                        TCardType.Focus()
                    ElseIf TMode.Text = "UPI" Then
                        TUPI.Focus()
                    End If
                ElseIf TCheque.Name = Ctrl Then
                    TChequeno.Focus()
                ElseIf TWeight.Name = Ctrl Then
                    TPurity.Focus()
                ElseIf TPurity.Name = Ctrl Then
                    TRate.Focus()
                ElseIf TRate.Name = Ctrl Then
                    TReceipt.Focus()
                ElseIf TChequeno.Name = Ctrl Or TCardType.Name = Ctrl Or TUPI.Name = Ctrl Then
                    TReceipt.Focus()
                ElseIf TReceipt.Name = Ctrl Then
                    TPayment.Focus()
                ElseIf TPayment.Name = Ctrl Then
                    TRemarks.Focus()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts entry at the account field each time the form is first shown.
    ''' </summary>
    Private Sub Master_General_Accounts_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        TAccount.Focus()
    End Sub

    ''' <summary>
    ''' The optional Print flag lets BTNPrint reuse this save path. Printing happens only after a
    ''' successful save.
    ''' </summary>
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal Print As Boolean = False) Handles BTNSave.Click
        Dim WID As String, RET As Boolean = False
        Dim Aty As Integer
        Dim bank As String = "NULL"
        Dim ModeID As Integer = 0, AccountID As Integer = 0
        WID = ""
        ModeID = 0
        AccountID = 0
        ' Cash, Gold and Silver modes post against a fixed mode account with type 1. Bank-type
        ' modes look up the type and id of the account named in TBankName. Any other mode leaves
        ' both at 0.
        If TMode.Text = "Cash" Or TMode.Text.Contains("Gold") Or TMode.Text.Contains("Silver") Then
            ModeID = 1
            AccountID = 37
        ElseIf TMode.Text = "Bank" Or TMode.Text = "Cheque" Or TMode.Text = "Card" Or TMode.Text = "UPI" Then
            ModeID = SingleInteger("Select accounttype from Master_Account Where Name='" & TBankName.Text.Replace("'", "''") & "'", False)
            AccountID = SingleInteger("Select Id from Master_Account Where Name='" & TBankName.Text.Replace("'", "''") & "'", False)
        End If

        ' bank starts as the unquoted word NULL, so the SQL stores a null cheque date. It is
        ' wrapped in quotes only when TCheque.Tag holds a value.
        If TCheque.Tag <> "" And TCheque.Tag <> "NULL" Then bank = "'" & TCheque.Tag & "'"

        ' Aty is the account type of the selected party account. It is written to the body row,
        ' while the header row gets the mode account's type.
        Aty = SingleInteger("Select accounttype from Master_Account Where ID='" & Val(TAccount.Tag) & "'", False)

        ' The voucher number decides between update and insert. An existing voucher is changed
        ' only after the user confirms, and declining leaves the data untouched.
        If SingleInteger("Select Count(*) From Cash_Header Where VNO='" + TVNo.Text.Replace("'", "''") + "'", False) <> 0 Then
            If MsgBox("Want You Update Details?", vbYesNo) = vbYes Then
                ' In the header, Account is the mode account and Contra is the party. The body row
                ' reverses these two. The body is updated only if the header update succeeds.
                RET = Cmd_Execute("UPDATE Cash_Header  SET Date='" & TDate.Tag & "',Type='" & TMode.Text.Replace("'", "''") & "',Debit='" & Val(TReceipt.Text) & "',Credit='" & Val(TPayment.Text) & "',ChequeDate=" & bank & ",ChequeNo='" & TChequeno.Text.Replace("'", "''") & "',CardType='" & TCardType.Text.Replace("'", "''") & "',UPI='" & TUPI.Text.Replace("'", "''") & "',AccountType='" & ModeID & "',VNo='" & TVNo.Text.Replace("'", "''") & "',Account='" & Val(AccountID) & "',Contra='" & Val(TAccount.Tag) & "', Username='" & Val(MAINFORM.Username.Tag) & "',Company='" & Val(MAINFORM.CompanyName.Tag) & "',Remarks='" & TRemarks.Text.Replace("'", "''") & "' WHERE VNO='" & TVNo.Text.Replace("'", "''") & "'")
                If RET = True Then RET = Cmd_Execute("Update Cash_Body SET Contra='" & Val(AccountID) & "',Type='" & TMode.Text.Replace("'", "''") & "',Account='" & Val(TAccount.Tag) & "',AccountType='" & Val(Aty) & "',Debit='" & Val(TReceipt.Text) & "',Credit='" & Val(TPayment.Text) & "',ChequeDate=" & bank & ",ChequeNo='" & TChequeno.Text.Replace("'", "''") & "',CardType='" & TCardType.Text.Replace("'", "''") & "',UPI='" & TUPI.Text.Replace("'", "''") & "',Weight='" & Val(TWeight.Text) & "',Purity='" & Val(TPurity.Text) & "',Rate='" & Val(TRate.Text) & "',Comment1='" & TRemarks.Text.Replace("'", "''") & "',Username='" & Val(MAINFORM.Username.Tag) & "',Company='" & Val(MAINFORM.CompanyName.Tag) & "' Where VNo='" & TVNo.Text.Replace("'", "''") & "'")
                WID = "update"
            Else
                Exit Sub
            End If
        Else
            ' The insert keeps the same Account and Contra split as the update. The body row,
            ' which also carries weight, purity and rate, is written only after the header insert
            ' succeeds.
            RET = Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Account,Contra,AccountType,Debit,Credit,ChequeDate,ChequeNo,CardType,UPI,Username,Company,Remarks)VALUES ('" & TDate.Tag & "','" & TMode.Text.Replace("'", "''") & "','" & TVNo.Text.Replace("'", "''") & "','" & Val(AccountID) & "','" & Val(TAccount.Tag) & "','" & Aty & "','" & Val(TReceipt.Text) & "','" & Val(TPayment.Text) & "'," & bank & ",'" & TChequeno.Text.Replace("'", "''") & "','" & TCardType.Text.Replace("'", "''") & "','" & TUPI.Text.Replace("'", "''") & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "','" & TRemarks.Text.Replace("'", "''") & "')")
            If RET = True Then
                RET = Cmd_Execute("INSERT INTO Cash_Body (VNo,Contra,Type,Account,AccountType,Debit,Credit,ChequeDate,ChequeNo,CardType,UPI,Weight,Purity,Rate,Comment1,Username,Company) VALUES ('" & TVNo.Text.Replace("'", "''") & "','" & Val(AccountID) & "','" & TMode.Text.Replace("'", "''") & "','" & Val(TAccount.Tag) & "','" & Val(Aty) & "','" & Val(TReceipt.Text) & "','" & Val(TPayment.Text) & "'," & bank & ",'" & TChequeno.Text.Replace("'", "''") & "','" & TCardType.Text.Replace("'", "''") & "','" & TUPI.Text.Replace("'", "''") & "','" & Val(TWeight.Text) & "','" & Val(TPurity.Text) & "','" & Val(TRate.Text) & "','" & TRemarks.Text.Replace("'", "''") & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "')")
                WID = "insert"
            End If
        End If
        ' The form is cleared only on success, so failed input stays on screen for correction.
        If RET = True Then
            If Print = True Then General_Class.Set_PrintInfo(TSalestype.Text, TVNo.Text, False, "")
            Clear()
        End If
    End Sub
    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Clear()
    End Sub
    ''' <summary>
    ''' Deletion needs the password of an ADMIN or MANAGER user, entered in the password dialog. The
    ''' entered text is upper-cased before comparison. The voucher number must then be confirmed as
    ''' well.
    ''' </summary>
    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        Dim RET As Boolean = False
        Dim frm As New PASSWORDFORM
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & frm.TextBox1.Text.ToUpper.Replace("'", "''") & "'", False) <> 0 Then
                If MsgBox("Confirm To Delete This " & TVNo.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Body rows are removed first. The header is deleted only if that succeeds,
                    ' and the form is then reset through BTNNew_Click.
                    RET = General_Class.Cmd_Execute("Delete From Cash_Body Where VNo='" & TVNo.Text.Replace("'", "''") & "'")
                    If RET = True Then RET = General_Class.Cmd_Execute("Delete From Cash_Header Where VNo='" & TVNo.Text.Replace("'", "''") & "'")
                    If RET = True Then
                        MsgBox("Deleted Successfully", MsgBoxStyle.OkOnly)
                        BTNNew_Click(sender, e)
                    End If
                End If
            Else
                MsgBox("Wrong Password! Can't Delete It", MsgBoxStyle.OkOnly)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the voucher search on Cash_Header, limited to the form's current date and listed
    ''' newest first. The text in AccessibleDescription is added to the dialog's filter. The chosen
    ''' voucher number is sent for printing.
    ''' </summary>
    Private Sub BTNReprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNReprint.Click
        Using frm As New frmSEARCHDIALOG
            frm.Tag = "CASH_HEADER"
            frm.AccessibleDescription = " AND DATE='" & TDate.Tag & "' Order BY Id Desc"
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                General_Class.Set_PrintInfo(TSalestype.Text, frm.SEARCHTXT.Text, False, "")
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Uses the same search and filter as reprint, and also sends the chosen voucher straight to
    ''' printing.
    ''' </summary>
    Private Sub BTNSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSearch.Click
        Using frm As New frmSEARCHDIALOG
            frm.Tag = "CASH_HEADER"
            frm.AccessibleDescription = " AND DATE='" & TDate.Tag & "' Order BY Id Desc"
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                General_Class.Set_PrintInfo(TSalestype.Text, frm.SEARCHTXT.Text, False, "")
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Saves with Print set to True, so the voucher prints only after its insert or update
    ''' succeeds.
    ''' </summary>
    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        BTNSave_Click(sender, e, True)
    End Sub

End Class
