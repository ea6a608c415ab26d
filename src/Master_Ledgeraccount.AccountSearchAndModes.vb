' Lets the user pick a ledger account through a search dialog, stores its name and ID on LAccount,
' fills the detail labels and reloads data; the voucher menu items then act on that stored ID.
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Partial Public Class Master_Ledgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Accountinfor()

        Try
            ' Each label comes from a separate query on the ID in LAccount.Tag; an exception skips
            ' the remaining labels and LoadData.
            LAddress.Text = SingleString("Select Address1 from Master_Account Where ID='" & LAccount.Tag & "'") & vbNewLine
            LCity.Text = SingleString("Select City from Master_Account Where ID='" & LAccount.Tag & "'")

            LPhone.Text = SingleString("Select Phone1 from Master_Account Where ID='" & LAccount.Tag & "'")
            LAccountType.Text = SingleString("Select Root from Master_Account Where ID='" & Val(LAccount.Tag) & "'")
            LAccountType.Tag = SingleInteger("Select AccountType from Master_Account Where Id='" & Val(LAccount.Tag) & "'", False)
            LoadData()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub SearchAccounts()
        Try
            Using s = New frmSEARCHDIALOG
                s.Tag = "ACCOUNT"
                s.Text = "ACCOUNT"
                ' Appended to the dialog's search, limiting it to account types 3 and 4.
                s.AccessibleDescription = " AND accounttype IN (3,4)"
                If s.ShowDialog = DialogResult.OK Then
                    ' An unknown name returns here, leaving the current selection unchanged.
                    If SingleInteger("Select Id from Master_Account Where Name='" & Replace(s.SEARCHTXT.Text, "'", "''") & "'", False) = 0 Then Return
                    LAccount.Text = s.SEARCHTXT.Text
                    LAccount.Tag = Val(s.SEARCHTXT.Tag)

                    Accountinfor()

                End If
            End Using
        Catch ex As Exception


        End Try
    End Sub
    Private Sub Item_Click(sender As Object, e As EventArgs) Handles AmtToPurePay.Click, AmtToPureRec.Click, PurePay.Click, PureRec.Click, Payment.Click, Receipt.Click, PureMeltRec.Click, PureMeltPay.Click
        ' Zero means no account has been chosen yet.
        If Val(LAccount.Tag) = 0 Then Return
        Dim Mode As String = sender.Text

        ' The item's Tag selects the voucher subform whose default prefix goes to Savedata.
        Dim id As String = SingleString("select Defaultprefix from Settings_Voucherprefix Where Subform ='" & sender.tag & "'")

        Savedata(Mode, 0, id)

    End Sub

End Class
