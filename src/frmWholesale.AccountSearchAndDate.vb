Partial Public Class frmWholesale

    ''' <summary>
    ''' The party and the date of the settlement, as the ledger account window (Master_Ledgeraccount) takes them: F5,
    ''' or a click on the customer, picks the party from the account search; the date is today's, held at ValidDate
    ''' once that has passed. Tag keeps the account ID and the date as yyyy-MM-dd for the save.
    ''' </summary>
    Private Sub frmWholesale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then SearchAccounts()
    End Sub

    Private Sub LAccount_Click(sender As Object, e As EventArgs) Handles LAccount.Click
        SearchAccounts()
    End Sub

    Public Sub SearchAccounts()
        Try
            Using s = New frmSEARCHDIALOG
                s.Tag = "ACCOUNT"
                s.Text = "ACCOUNT"
                s.AccessibleDescription = " AND accounttype IN (3,4)"
                If s.ShowDialog = DialogResult.OK Then
                    If SingleInteger("Select Id from Master_Account Where Name='" & Replace(s.SEARCHTXT.Text, "'", "''") & "'", False) = 0 Then Return
                    LAccount.Text = s.SEARCHTXT.Text
                    LAccount.Tag = Val(s.SEARCHTXT.Tag)
                    OBValue()
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmWholesale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If IsDate(MAINFORM.ValidDate) AndAlso Now.Date > CDate(MAINFORM.ValidDate) Then
                LDate.Text = Format(CDate(MAINFORM.ValidDate), "dd/MM/yyyy")
                LDate.Tag = Format(CDate(MAINFORM.ValidDate), "yyyy-MM-dd")
            Else
                LDate.Text = Format(Now.Date, "dd/MM/yyyy")
                LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
