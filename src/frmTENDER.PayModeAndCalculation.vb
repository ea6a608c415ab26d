' Runs a payment dialog. The user picks a payment mode, only the panels that mode uses are shown,
' and the amounts entered are added up against the amount due in Titletxt. On load the mode list
' is trimmed by Account and Type, then ModeofPay and Cal run in that order. Every amount edit
' reruns Cal, which zeroes the amounts of any mode other than a single chosen one and stores the
' shared Bal. The OK click and the Titletxt click both read Bal afterwards. While Stopload is set,
' Cal does nothing.
Partial Public Class frmTENDER
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hides every panel first and then shows only those the current mode needs, so switching modes
    ''' never leaves an earlier mode's panel visible. Multipay shows every panel except the three
    ''' cheque panels.
    ''' </summary>
    Sub ModeofPay()
        PBank.Visible = False
        PChequedate.Visible = False
        PChequeno.Visible = False
        PCheque.Visible = False
        PUPIService.Visible = False
        PUPI.Visible = False
        PCardType.Visible = False
        PCard.Visible = False
        PCredit.Visible = False
        PCash.Visible = False
        PVoucher.Visible = False
        If TMode.Text = "Cheque" Then
            PBank.Visible = True
            PChequedate.Visible = True
            PChequeno.Visible = True
            PCheque.Visible = True
        End If
        If TMode.Text = "UPI" Then
            PBank.Visible = True
            PUPIService.Visible = True
            PUPI.Visible = True
        End If
        If TMode.Text = "Card" Then
            PBank.Visible = True
            PCardType.Visible = True
            PCard.Visible = True
        End If
        If TMode.Text = "Cash" Then
            PCash.Visible = True
        End If
        If TMode.Text = "Credit" Then
            PCredit.Visible = True
        End If
        If TMode.Text = "Voucher" Or TMode.Text = "Return Voucher" Then
            PVoucher.Visible = True
        End If
        If TMode.Text = "Multipay" Then
            PBank.Visible = True
            PUPIService.Visible = True
            PUPI.Visible = True
            PCardType.Visible = True
            PCard.Visible = True
            PCredit.Visible = True
            PCash.Visible = True
            PVoucher.Visible = True
        End If
        ' With VoucherEnableAll set, the voucher panel stays shown in every mode, but its label
        ' and TVoucher field appear only for Voucher or Return Voucher.
        If VoucherEnableAll Then
            PVoucher.Visible = True
            If TMode.Text = "Voucher" Or TMode.Text = "Return Voucher" Then
                LabelControl4.Visible = True
                TVoucher.Visible = True
            Else
                LabelControl4.Visible = False
                TVoucher.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills the bank list with accounts of AccountType 5, putting the account whose short name is
    ''' CHIT first through the computed Oid of 0. Any error is swallowed, which can leave the list
    ''' unchanged or only partly filled.
    ''' </summary>
    Sub LoadBank()
        Try
            Dim DT As New DataTable
            DT = Get_Datatable("Select Name from (Select Case when shortname='CHIT' THEN 0 ELSE 1 END AS Oid, Name from Master_Account Where AccountType=5)m order By oid")
            TBankName.Properties.Items.Clear()
            For I As Integer = 0 To DT.Rows.Count - 1
                TBankName.Properties.Items.Add(DT.Rows(I).Item(0))
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmTENDER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadBank()
        ' For Account 37 or 0, Credit cannot be chosen as a mode.
        If Account = 37 Or Account = 0 Then
            TMode.Properties.Items.Remove("Credit")
            PCredit.Visible = False
        End If
        ' Picks the first item in each list as a default; the saved Term, BankName, CardType and
        ' UPIService values replace these defaults only when they are non-empty.
        TMode.SelectedIndex = 0
        TBankName.SelectedIndex = 0
        TCardType.SelectedIndex = 0
        TUPIService.SelectedIndex = 0
        If Term <> "" Then
            TMode.Text = Term
        End If
        If BankName <> "" Then
            TBankName.Text = BankName
        End If
        If CardType <> "" Then
            TCardType.Text = CardType
        End If
        If UPIService <> "" Then
            TUPIService.Text = UPIService
        End If
        ' A sale cannot use Return Voucher. A sales return can use neither Voucher nor Multipay
        ' and is forced to Return Voucher.
        If Type = "SALES" Then
            TMode.Properties.Items.Remove("Return Voucher")
        ElseIf Type = "SALESRETURN" Then
            TMode.Properties.Items.Remove("Voucher")
            TMode.Properties.Items.Remove("Multipay")
            TMode.Text = "Return Voucher"
        End If
        ' Cal depends on the panels and mode being settled, so ModeofPay must run first.
        ModeofPay()
        Cal()
    End Sub

    Private Sub frmTENDER_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TMode.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Ok_btn.Click
        Status.Text = ""
        ' Closes only when nothing is left due (Bal is zero, or negative when change is owed) or
        ' when AllowBalance permits a shortfall. Otherwise the click does nothing and shows no
        ' message. Bal is the value from the last Cal.
        If Val(Bal) <= 0 Or AllowBalance Then
            If PBank.Visible Then
                ' Looks up the typed bank name as an account ID, doubling quotes for the SQL, and
                ' keeps it in Tag. A result of 0 means no match, so the dialog stays open with an
                ' error.
                TBankName.Tag = SingleInteger("Select ID from Master_Account Where Name='" & TBankName.Text.Replace("'", "''") & "'", False)
                If Val(TBankName.Tag) = 0 Then
                    Status.Text = "Invalid Bank"
                    Exit Sub
                End If
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Cancel_btn.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Any change to an amount field recomputes the totals.
    ''' </summary>
    Private Sub Cash_TextChanged(sender As Object, e As EventArgs) Handles TCash.TextChanged, TUPI.TextChanged, TCard.TextChanged, TCheque.TextChanged, TCredit.TextChanged, TVoucher.TextChanged
        Cal()
    End Sub
    Sub Cal()
        Try
            If Stopload Then Exit Sub
            ' In a single-payment mode the amounts of every other mode are forced to 0, so only
            ' the chosen field counts. Multipay keeps all amounts.
            If TMode.Text = "Cash" Then
                TCard.Text = 0
                TUPI.Text = 0
                TVoucher.Text = 0
                TCredit.Text = 0
                TCheque.Text = 0

            End If
            If TMode.Text = "Voucher" Or TMode.Text = "Return Voucher" Then
                TCard.Text = 0
                TUPI.Text = 0
                TCash.Text = 0
                TCredit.Text = 0
                TCheque.Text = 0
            End If
            If TMode.Text = "Credit" Then
                TCard.Text = 0
                TUPI.Text = 0
                TVoucher.Text = 0
                TCash.Text = 0
                TCheque.Text = 0
            End If
            If TMode.Text = "UPI" Then
                TCard.Text = 0
                TCash.Text = 0
                TVoucher.Text = 0
                TCredit.Text = 0
                TCheque.Text = 0
            End If
            If TMode.Text = "Cheque" Then
                TCard.Text = 0
                TCash.Text = 0
                TVoucher.Text = 0
                TCredit.Text = 0
                TUPI.Text = 0
            End If
            If TMode.Text = "Card" Then
                TCheque.Text = 0
                TCash.Text = 0
                TVoucher.Text = 0
                TCredit.Text = 0
                TUPI.Text = 0
            End If
            ' For example, with 500 due, 300 in cash and 250 by UPI under Multipay, the total is
            ' 550. Bal becomes -50, LBalance shows 50 and the label reads RETURN.
            LTOTAL.Text = Math.Round(Val(TCash.Text) + Val(TCredit.Text) + Val(TVoucher.Text) + Val(TCard.Text) + Val(TUPI.Text) + Val(TCheque.Text), 2)
            Bal = Math.Round(Val(Titletxt.Text) - Val(LTOTAL.Text), 2)
            LBalance.Text = Math.Abs(Bal)
            If Bal < 0 Then
                LB.Text = "RETURN"
            Else
                LB.Text = "BALANCE"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the panels change here; Cal is not called, so amounts typed under the previous mode
    ''' stay counted until an amount field changes.
    ''' </summary>
    Private Sub TMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TMode.SelectedIndexChanged
        ModeofPay()
    End Sub

    ''' <summary>
    ''' Enter moves to the next field the chosen mode shows, in the order the panels stand (mode, bank,
    ''' UPI service and amount, cheque date, number and amount, card type and amount, credit, cash,
    ''' voucher); after the last one focus goes to OK.
    ''' </summary>
    Private Sub TMode_KeyDown(sender As Object, e As KeyEventArgs) Handles TMode.KeyDown, TBankName.KeyDown, TUPIService.KeyDown, TUPI.KeyDown, TChequedate.KeyDown, TChequeno.KeyDown, TCheque.KeyDown, TCardType.KeyDown, TCard.KeyDown, TCredit.KeyDown, TCash.KeyDown, TVoucher.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim Order() As Control = {TMode, TBankName, TUPIService, TUPI, TChequedate, TChequeno, TCheque, TCardType, TCard, TCredit, TCash, TVoucher}
        Dim Start As Integer = Array.IndexOf(Order, sender)
        For i As Integer = Start + 1 To Order.Length - 1
            ' Control.Visible is false when a parent panel is hidden, so fields on hidden panels
            ' are skipped.
            If Order(i).Visible And Order(i).Enabled Then
                Order(i).Focus()
                Exit Sub
            End If
        Next
        Ok_btn.Focus()
    End Sub

    ''' <summary>
    ''' A click on the amount due tenders what is still due in the chosen mode's amount field (cash for
    ''' Multipay).
    ''' </summary>
    Private Sub Titletxt_Click(sender As Object, e As EventArgs) Handles Titletxt.Click
        Dim Target As DevExpress.XtraEditors.TextEdit = Nothing
        Select Case TMode.Text
            Case "Cash", "Multipay" : Target = TCash
            Case "UPI" : Target = TUPI
            Case "Card" : Target = TCard
            Case "Cheque" : Target = TCheque
            Case "Credit" : Target = TCredit
            Case "Voucher", "Return Voucher" : Target = TVoucher
        End Select
        ' Any other mode text leaves Target unset and the click does nothing.
        If Target Is Nothing Then Exit Sub
        ' Cal runs first so Bal is current, and only a positive shortfall is added. For example,
        ' with 1000 due and 600 in cash, cash becomes 1000; that edit reruns Cal and Bal becomes
        ' 0.
        Cal()
        If Bal > 0 Then Target.Text = Math.Round(Val(Target.Text) + Bal, 2)
        Target.Focus()
    End Sub
End Class
