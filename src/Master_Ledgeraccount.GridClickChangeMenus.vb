' Handles the click and menu events of a ledger account form: the grid's edit and print buttons,
' the date and voucher pickers, and context-menu actions that rewrite a voucher's date or account.
' Voucher numbers come from the grid's VNo cell and pass through SqlQuote before being placed in
' SQL text. LDate.Tag holds the chosen date as yyyy/MM/dd and LAccount.Tag holds the chosen
' account id. The print handlers build their keys from both tags. Both update menus change
' Cash_Header first, and they touch Cash_Body and reload only when that statement reports success.
Partial Public Class Master_Ledgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, so O'Neil
    ''' becomes O''Neil. Concatenating with an empty string first turns Nothing into an empty
    ''' string.
    ''' </summary>
    Private Shared Function SqlQuote(value As Object) As String
        Return Replace(value & "", "'", "''")
    End Function

    Private Sub LabelControl2_Click(sender As System.Object, e As System.EventArgs) Handles LabelControl2.Click
        SearchAccounts()
    End Sub

    Private Sub DGV_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        ' Clicks on column or row headers report index -1, and returning here keeps the Rows and
        ' Columns lookups below in range.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
            ' Only rows with a non-empty Edit cell are opened, and the ID is looked up from
            ' cash_body by the row's voucher number.
            If DGV.Rows(e.RowIndex).Cells(Edit.Name).Value <> "" Then
                Dim idno As Integer = SingleInteger("Select ID from cash_body where vno='" & SqlQuote(DGV.Rows(e.RowIndex).Cells(VNo.Name).Value) & "'", False)
                Savedata("", idno, "")
            End If
        End If
        If DGV.Columns(e.ColumnIndex).Name = BTNPrint.Name Then
            Set_PrintInfo("ACCOUNTSENTRY", DGV.Rows(e.RowIndex).Cells(VNo.Name).Value, False, "")
            ' For Pure Rec or Pure Pay rows, a second print request follows with a key of the form
            ' ddMMyyyy/Pure Rec/<account id>, built from LDate.Tag and LAccount.Tag.
            If DGV.Rows(e.RowIndex).Cells(Mode.Name).Value.ToString.Contains("Pure Rec") = True Then
                Set_PrintInfo("ACCOUNTSENTRY", (Format(CDate(LDate.Tag), "ddMMyyyy") + "/" + "Pure Rec" + "/" & LAccount.Tag), False, "")
            ElseIf DGV.Rows(e.RowIndex).Cells(Mode.Name).Value.ToString.Contains("Pure Pay") = True Then
                Set_PrintInfo("ACCOUNTSENTRY", (Format(CDate(LDate.Tag), "ddMMyyyy") + "/" + "Pure Pay" + "/" & LAccount.Tag), False, "")
            End If
        End If
    End Sub
    Private Sub LDate_Click(sender As System.Object, e As System.EventArgs) Handles BTNCHANGEDATE.Click
        'change Date
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            ' Non-admin users are stopped when this option equals 1, while admins always reach the
            ' dialog.
            If MAINFORM.GENERAL_OPTIONS_1("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then Exit Sub
        End If
        Using DATESEARCH As New DATESEARCH
            If DATESEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The label shows dd/MM/yyyy, while the Tag keeps yyyy/MM/dd, which is used in the
                ' voucher search filter and parsed by CDate in the print handlers.
                LDate.Text = Format(DATESEARCH.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                LDate.Tag = Format(DATESEARCH.MCalender.SelectionStart.Date, "yyyy/MM/dd")
            End If
        End Using
    End Sub
    Private Sub LabelControl5_Click(sender As System.Object, e As System.EventArgs) Handles BTNSEARCHBILL.Click
        Try

            ' condi is not local, so it is cleared first and a filter left from an earlier call is
            ' not reused.
            condi = ""
            If Companywise = 1 Then condi = " And Company='" & MAINFORM.CompanyName.Tag & "' "
            Using SEARCH As New frmSEARCHDIALOG
                SEARCH.Tag = "ACCOUNTVOUCHER"
                SEARCH.Text = "ACCOUNTVOUCHER"
                ' The extra filter limits the voucher search to the selected date and, when
                ' Companywise is 1, to the current company.
                SEARCH.AccessibleDescription = " AND Date='" & LDate.Tag & "' " & condi
                If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LAccount.Text = SEARCH.SEARCHTXT.Text
                    LAccount.Tag = Val(SEARCH.SEARCHTXT.Tag)
                End If
                ' This runs even when the dialog is cancelled, using whatever account was already
                ' selected.
                Accountinfor()
            End Using
        Catch ex As Exception
            Cus_Msg_Box("Error", ex.Message, False, "", "OK")

        End Try
    End Sub
    Private Sub pRINT_Click(sender As System.Object, e As System.EventArgs) Handles pRINT.Click
        ' The key joins the date as ddMMyyyy, a slash, and the account id from LAccount.Tag.
        Set_PrintInfo("Ledgeraccount", Format(CDate(LDate.Tag), "ddMMyyyy") + "/" & LAccount.Tag, False, "")
    End Sub
    Private Sub BTN_ChangeDate_Click(sender As System.Object, e As System.EventArgs) Handles ChangeDateToolStripMenuItem.Click
        If DGV.CurrentRow Is Nothing Then Exit Sub
        If Cus_Msg_Box("Change Date", "Want You Update Date Details of " & DGV.Rows(DGV.CurrentRow.Index).Cells(VNo.Name).Value & "?", False, "", "YESNO") = "YES" Then
            Dim date1 As String = ""

            Using DATESEARCH As New DATESEARCH
                If DATESEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The stored date uses dashes, unlike the slash form kept in LDate.Tag.
                    date1 = Format(DATESEARCH.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                    If Cmd_Execute("UPDATE Cash_Header  SET Date='" & date1 & "' WHERE VNO='" & SqlQuote(DGV.Rows(DGV.CurrentRow.Index).Cells(VNo.Name).Value) & "'") = True Then
                        ' Body rows are updated only after the header update succeeded.
                        Cmd_Execute("Update Cash_Body SET Date='" & date1 & "' WHERE VNO='" & SqlQuote(DGV.Rows(DGV.CurrentRow.Index).Cells(VNo.Name).Value) & "'")
                        LoadData()
                    End If
                End If
            End Using
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ChangeAccountToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChangeAccountToolStripMenuItem.Click
        Try
            Using SEARCH As New frmSEARCHDIALOG
                SEARCH.Tag = "ACCOUNT"
                SEARCH.Text = "ACCOUNT"
                ' Only accounts of type 3 or 4 are offered.
                SEARCH.AccessibleDescription = " AND accounttype IN (3,4)"
                If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' A zero or non-numeric Tag means no real account was picked.
                    If Val(SEARCH.SEARCHTXT.Tag) = 0 Then
                        Cus_Msg_Box("Invalid Account", "Invalid Account", False, "", "OK")
                        Exit Sub
                    End If
                    Dim Account As Integer = Val(SEARCH.SEARCHTXT.Tag)
                    ' The chosen id becomes the header's Contra and the Account of each body row
                    ' for this voucher.
                    If Cmd_Execute("UPDATE Cash_Header  SET Contra='" & Account & "' WHERE VNO='" & SqlQuote(DGV.Rows(DGV.CurrentRow.Index).Cells(VNo.Name).Value) & "'") = True Then
                        Cmd_Execute("Update Cash_Body SET Account='" & Account & "' WHERE VNO='" & SqlQuote(DGV.Rows(DGV.CurrentRow.Index).Cells(VNo.Name).Value) & "'")
                        LoadData()
                    End If
                End If
            End Using

        Catch ex As Exception
        End Try
    End Sub

End Class
