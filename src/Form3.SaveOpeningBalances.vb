Partial Public Class Form3

    ''' <summary>
    ''' Stores each grid row's Debit and Credit as the opening balance (Debit_OLD / Credit_OLD) of the
    ''' row's account, which the books and the account ledger take as their opening entries. Rows
    ''' without an account are skipped.
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        GridView1.CloseEditor()
        Dim Saved As Boolean = False, Failed As Boolean = False
        For I As Integer = 0 To GridView1.RowCount - 1
            Dim Acc As Long = Val(GridView1.GetRowCellValue(I, Account) & "")
            If Acc = 0 Then Continue For
            If General_Class.Cmd_Execute("Update Master_Account Set Debit_OLD='" & Val(GridView1.GetRowCellValue(I, Debit) & "") & "',Credit_OLD='" & Val(GridView1.GetRowCellValue(I, Credit) & "") & "' Where ID='" & Acc & "'") Then
                Saved = True
            Else
                Failed = True
            End If
        Next
        If Failed Then
            LStatus.Text = "Could not Update"
        ElseIf Saved Then
            LStatus.Text = "Saved"
            MsgBox("Saved Successfully")
        Else
            LStatus.Text = "Invalid Account"
        End If
    End Sub

End Class
