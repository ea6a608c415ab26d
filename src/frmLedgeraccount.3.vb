Partial Public Class frmLedgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub TAccount_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAccount.DoubleClick
        ' Only a saved entry (ID not 0) of the AccountsEntry type may have its account changed
        ' here. If the Ledger Entry check below also holds, a second dialog opens and its pick
        ' replaces this one.
        If ID <> 0 And Me.Entrytype = "AccountsEntry" Then
            Try
                Using search = New frmSEARCHDIALOG
                    search.Tag = "ACCOUNT"
                    search.Text = "ACCOUNT"
                    search.AccessibleDescription = " AND accounttype IN (1,6,5,9,10,12,19)"
                    If search.ShowDialog() = DialogResult.OK Then
                        ' A zero Tag means nothing usable was picked, so the current account is
                        ' kept.
                        If Val(search.SEARCHTXT.Tag) = 0 Then
                            Cus_Msg_Box("Invalid Account", "Invalid Account", False, "", "OK")
                        Else
                            Me.TAccount.Text = search.SEARCHTXT.Text
                            Me.TAccount.Tag = Val(search.SEARCHTXT.Tag)
                            ' Marks the entry as changed.
                            EditEntry = True
                        End If
                    End If
                End Using
            Catch ex As Exception
            End Try
        End If
        ' Pure and voucher ledger entries are limited to account types 9 and 10.
        If (TMode.Text = "Pure Rec" Or TMode.Text = "Pure Rec" Or TMode.Text = "Pure Pay" Or TMode.Text = "Voucher") And Me.AccessibleDescription = "Ledger Entry" Then
            Try
                Using search = New frmSEARCHDIALOG
                    search.Tag = "ACCOUNT"
                    search.Text = "ACCOUNT"
                    search.AccessibleDescription = " AND accounttype IN (9,10)"
                    If search.ShowDialog() = DialogResult.OK Then
                        If Val(search.SEARCHTXT.Tag) = 0 Then
                            Cus_Msg_Box("Invalid Account", "Invalid Account", False, "", "OK")
                        Else
                            Me.TAccount.Text = search.SEARCHTXT.Text
                            Me.TAccount.Tag = Val(search.SEARCHTXT.Tag)
                            EditEntry = True
                        End If
                    End If
                End Using
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub TTax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TTax.SelectedIndexChanged
        Me.Stopload = True
        ' Apostrophes are doubled so account names containing them still match inside the SQL
        ' literal.
        Me.TTax.Tag = SingleInteger("Select Id from Master_Account Where Name='" & Replace(TTax.Text, "'", "''") & "'", False)
        Me.Stopload = False
        Me.TTaxamount.Tag = SingleInteger("Select TaxRate from Master_Account Where Name='" & Replace(TTax.Text, "'", "''") & "'", False)
        Cal()
    End Sub

    Private Sub TBankName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBankName.SelectedIndexChanged
        LoadCal()
    End Sub
    Sub LoadCal()
        Try
            ' Balances are previewed only for new Payment or Receipt entries; otherwise the
            ' balance panel is hidden.
            If ID = 0 And (Me.Text = "Payment" Or Me.Text = "Receipt") Then
                If TMode.Text = "Cash" Then
                    Me.LContaBalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Debit)-Sum(Credit)) FROM S_B_AccountLedger Where Accountid=37")
                Else
                    ' Non-cash modes take the balance of the bank chosen in TBankName.
                    Me.LContaBalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Receipt)-Sum(Payment)) FROM SubsidaryBook where Account=(select id from Master_account where name='" & Replace(TBankName.Text, "'", "''") & "')")
                End If
                Dim type As Integer = SingleInteger("Select Accounttype from Master_account where name='" & Replace(Me.TAccount.Text, "'", "''") & "'", False)
                ' Types 1 and 5 are balanced from SubsidaryBook as Receipt minus Payment. Other
                ' types use ledger Debit minus Credit.
                If type = 1 Or type = 5 Then
                    Me.LAccountbalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Receipt)-Sum(Payment)) FROM SubsidaryBook Where Account=(select id from Master_account where name='" & Replace(Me.TAccount.Text, "'", "''") & "')")
                Else
                    Me.LAccountbalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Debit)-Sum(Credit)) FROM S_B_AccountLedger Where Accountid=(select id from Master_account where name='" & Replace(Me.TAccount.Text, "'", "''") & "')")
                End If
                ' The raw balance stays in Tag. LoadCal2 rebuilds the shown text from Tag, so this
                ' text is replaced right away.
                Me.LAccountbalance.Text = Val(Me.LAccountbalance.Tag)
                Me.LContaBalance.Text = Val(Me.LContaBalance.Tag)
                LoadCal2()
            Else
                Me.PanelControl3.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub LoadCal2()
        ' Payment adds the amount to the account and subtracts it from cash or bank; Receipt does
        ' the reverse. For a Payment of 500 with balances of 1000 and 2000, the display shows
        ' 1500.Dr and 1500.Dr.
        Dim Debit As Integer = 1
        Dim Credit As Integer = 1
        If Me.Text = "Payment" Then
            Credit = -1
        Else
            Debit = -1
        End If
        If ID = 0 Then
            Dim U1, L1 As Decimal
            U1 = Math.Round(Val(Val(Me.LAccountbalance.Tag) + Val(TAmount.Text) * Debit), 2)
            L1 = Math.Round(Val(Me.LContaBalance.Tag) + Val(TAmount.Text) * Credit, 2)
            ' Only a positive balance is marked Dr, so zero shows as "0.Cr".
            If U1 > 0 Then
                Me.LAccountbalance.Text = Math.Abs(U1) & ".Dr"
            Else
                Me.LAccountbalance.Text = Math.Abs(U1) & ".Cr"
            End If
            If L1 > 0 Then
                Me.LContaBalance.Text = Math.Abs(L1) & ".Dr"
            Else
                Me.LContaBalance.Text = Math.Abs(L1) & ".Cr"
            End If
        End If
    End Sub
    Private Sub TAmount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAmount.EditValueChanged
        LoadCal2()
    End Sub

    Private Sub ApprovalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApprovalToolStripMenuItem.Click
        Try
            If TMode.Text = "Pure Pay" Then
                Dim DATA1 As String = ""
                Using search = New frmSEARCHDIALOG
                    search.Table_Name = "SALESORDER_HEADER "
                    search.Tag = "BATCHINFO APPROVAL"
                    search.AccessibleDescription = Me.Account
                    If search.ShowDialog() = DialogResult.OK Then
                        Try
                            ' The first dot-separated part is taken as the batch id. A zero or
                            ' non-numeric value loads nothing.
                            Dim data() As String = search.SEARCHTXT.Tag.ToString.Split(".")
                            If Val(data(0)) = 0 Then

                            Else
                                Tag_Load(Val(data(0)), "APPROVAL")
                            End If
                        Catch ex As Exception
                        End Try
                        ' Cleared after any OK result, even when nothing was loaded.
                        Me.AccessibleName = ""
                    End If
                End Using
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
