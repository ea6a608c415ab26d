' Records cash and bank entries against accounts and lists the existing entries. On load, the bank
' list is filled before Clear runs, because Clear selects the first bank item. Clear resets every
' field, takes a new voucher number and reloads the grid. The account is chosen through
' SearchAccounts, which stores its ID in TAccount.Tag. Accountinfor then reads that ID to fill the
' address and balance, and uses the account's type, kept in TAccountType.Tag, to decide which
' panels to show.
Imports SelnoNix.General_Class

Partial Public Class Master_General_Accounts
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Master_General_Accounts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F5 opens the account search; the Ctrl combinations below call the same handlers as the
        ' form's buttons.
        If e.KeyCode = Windows.Forms.Keys.F5 Then SearchAccounts()
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Windows.Forms.Keys.N Then BTNNew_Click(sender, e)
            If e.KeyCode = Windows.Forms.Keys.D Then BTNDELETE_Click(sender, e)
            If e.KeyCode = Windows.Forms.Keys.R Then BTNReprint_Click(sender, e)
            If e.KeyCode = Windows.Forms.Keys.P Then BTNPrint_Click(sender, e)
            If e.KeyCode = Windows.Forms.Keys.S Then BTNSave_Click(sender, e, False)
        End If
    End Sub

    Private Sub Master_General_Accounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadBank()
        ' The mode is set to the first item before ModeofPay runs, so the payment fields match the
        ' default mode.
        TMode.SelectedIndex = 0
        ModeofPay()
        Clear()
    End Sub

    Sub Clear()
        P1.Visible = False
        P2.Visible = False
        P3.Visible = False
        TAccount.Focus()
        ' Each reset takes a new voucher number for the ACCOUNTSENTRY / CASH_HEADER sequence.
        TVNo.Text = General_Class.InvoiceID("ACCOUNTSENTRY", "CASH_HEADER", "", "", 0, "", "")
        ' The Tag keeps the date as yyyy-MM-dd for queries, while Text shows it as dd/MM/yyyy.
        TDate.Tag = Format(Now.Date, "yyyy-MM-dd")
        TDate.Text = Format(Now.Date, "dd/MM/yyyy")
        TAccount.Text = ""
        ' A Tag of "0" marks that no account is chosen yet; Accountinfor uses this Tag as the
        ' account ID.
        TAccount.Tag = "0"
        TAddress1.Text = ""
        TCity.Text = ""
        TBalance.Text = "0"
        TPhoneNo.Text = ""
        TAccountType.Text = ""
        TMode.SelectedIndex = 0
        TAccountType.Tag = 0
        TBankName.SelectedIndex = 0
        TUPI.SelectedIndex = 0
        TCardType.SelectedIndex = 0
        TWeight.Text = ""
        TPurity.Text = ""
        TRate.Text = ""
        TReceipt.Text = ""
        TPayment.Text = ""
        TRemarks.Text = ""
        ' This group stays hidden until Accountinfor loads an account with a nonzero type.
        GroupControl2.Visible = False

        TAccount.Focus()
        LoadData()
    End Sub

    Sub LoadData()
        ' The grid is rebuilt from scratch, so grid row i always matches data row i.
        DGV.Rows.Clear()
        Dim dt As New DataTable
        ' Particular joins the contra account name and, when Weight is nonzero, a "weight
        ' X(purity)% Xrate" part, then the cheque number and comment. For example, weight 10,
        ' purity 91.6 and rate 5000 give "Name: 10X(91.6)% X5000 ". Chitreceipt and VOUCHER rows
        ' are left out.
        dt = General_Class.Get_Datatable(" select VNo,Type as Mode,(Select Name from Master_Account Where ID=B.Account ) as Account,(Select Name from Master_Account Where ID=B.Contra  ) +': '+Case When Weight<>0 then Convert(NVarchar(20),Weight)+'X('+Convert(NVarchar(20),Purity)+')% X'+Convert(NVarchar(20),Rate)+' ' else '' end +Chequeno+' '+Comment1  as Particular,Debit ,Credit  from Cash_body B Where Type Not In ('Chitreceipt','VOUCHER') Order By dbo.removechar(VNo) desc")


        For i As Integer = 0 To dt.Rows.Count - 1
            DGV.Rows.Add()
            DGV.Rows(i).Cells(VNo.Name).Value = dt.Rows(i)("VNo")
            ' The Edit column also holds the voucher number.
            DGV.Rows(i).Cells(Edit.Name).Value = dt.Rows(i)("VNo")
            DGV.Rows(i).Cells(Account.Name).Value = dt.Rows(i)("Account")
            DGV.Rows(i).Cells(Mode.Name).Value = dt.Rows(i)("Mode")
            DGV.Rows(i).Cells(Particular.Name).Value = dt.Rows(i)("Particular")
            ' Debit is shown as Receipt, and Credit is shown as Payments.
            DGV.Rows(i).Cells(Receipt.Name).Value = dt.Rows(i)("Debit")
            DGV.Rows(i).Cells(Payments.Name).Value = dt.Rows(i)("Credit")
        Next

    End Sub

    Sub Accountinfor()
        Try
            P1.Visible = False
            P2.Visible = False
            P3.Visible = False
            TAddress1.Text = General_Class.SingleString("Select Address1+' '+Address2 from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
            TCity.Text = General_Class.SingleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'")
            TPhoneNo.Text = "Ph:" & General_Class.SingleString("Select Phone1 from Master_Account Where ID='" & TAccount.Tag & "'")
            ' The balance is total debit minus total credit in the ledger; for example, 5000 -
            ' 3000 gives 2000.
            TBalance.Text = General_Class.SingleString("Select Sum(IsNull(Debit,0))-Sum(IsNull(Credit,0)) from S_AccountLedger Where Account='" & TAccount.Tag & "'")
            TAccountType.Text = General_Class.SingleString("Select Root from Master_Account Where ID='" & Val(TAccount.Tag) & "'")
            TAccountType.Tag = General_Class.SingleInteger("Select AccountType from Master_Account Where Id='" & Val(TAccount.Tag) & "'", False)
            ' Types 3 and 4 show all three panels, while types 5, 9 and 10 show only P3.
            If TAccountType.Tag = 3 Or TAccountType.Tag = 4 Then
                P1.Visible = True
                P2.Visible = True
                P3.Visible = True
            End If
            If TAccountType.Tag = 5 Then
                P3.Visible = True
            End If
            If TAccountType.Tag = 9 Or TAccountType.Tag = 10 Then
                P3.Visible = True
            End If
            If Val(TAccountType.Tag) <> 0 Then
                GroupControl2.Visible = True
                TMode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Sub LoadBank()
        Try
            Dim dt = New DataTable
            ' Banks are the accounts with AccountType 5, listed by name.
            dt = General_Class.Get_Datatable("Select Name from Master_Account Where AccountType=5")
            TBankName.Properties.Items.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                TBankName.Properties.Items.Add(dt.Rows(i)(0))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Sub SearchAccounts()
        Try
            Using f = New frmSEARCHDIALOG
                f.Tag = "ACCOUNT"
                f.Text = "ACCOUNT"
                ' This clause is handed to the dialog so that only accounts of types 3, 4, 9 and
                ' 10 are offered.
                f.AccessibleDescription = " AND accounttype IN (3,4,9,10)"
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The chosen name is looked up with its quotes doubled. If no ID is found,
                    ' EDIT_ACCOUNT is called with the typed name, "CUSTOMER" and 3 to fill
                    ' TAccount; otherwise the name and ID come straight from the dialog.
                    If General_Class.SingleInteger("Select Id from Master_Account Where Name='" & Replace(f.SEARCHTXT.Text, "'", "''") & "'", False) = 0 Then
                        General_Class.EDIT_ACCOUNT(TAccount, 0, "CUSTOMER", 3, f.SEARCHTXT.Text, "")
                    Else
                        TAccount.Text = f.SEARCHTXT.Text
                        TAccount.Tag = Val(f.SEARCHTXT.Tag)
                    End If
                    TMode.Focus()
                    ' Runs after TAccount.Tag is set, so the details and panels match the chosen
                    ' account.
                    Accountinfor()
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub TMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMode.SelectedIndexChanged
        ' Every change of mode re-runs ModeofPay so the fields match the new mode.
        ModeofPay()
    End Sub

End Class
