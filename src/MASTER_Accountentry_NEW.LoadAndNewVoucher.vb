Partial Public Class MASTER_Accountentry_NEW
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts a voucher: today's date, the next VNo for the voucher type in TSType and the cash and
    ''' bank accounts offered in TAccount.
    ''' </summary>
    Private Sub MASTER_Accountentry_NEW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            TAccount.Properties.DataSource = Get_Datatable("Select ID,Name From Master_Account Where ISGroup='False' And AccountType In (1,5) Order By Name")
            TAccount.Properties.DisplayMember = "Name"
            TAccount.Properties.ValueMember = "ID"
            TAccount.EditValue = SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
        Catch ex As Exception
        End Try
        NewVoucher()
    End Sub

    Sub NewVoucher()
        Mode = "NEW"
        TDate.Text = Format(Now, "dddd, dd MMMM yyyy")
        TDate.AccessibleDescription = Format(Now, "dd/MM/yyyy")
        TDate.Tag = Format(Now, "yyyy-MM-dd")
        TVNo.Text = InvoiceID(TSType.Text, "CASH_HEADER", "", "", 0, "", "")
        LDebit.Text = "0.00"
        LCredit.Text = "0.00"
    End Sub

    Private Sub MASTER_Accountentry_NEW_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            TAccount.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MASTER_Accountentry_NEW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then NewVoucher() : TAccount.Focus()
        End If
        ' Every key marks this form as the current cash entry form.
        MAINFORM.Current_Grid_Form = "CASH"
        MAINFORM.CashFNO = Me.Tag
    End Sub

End Class
