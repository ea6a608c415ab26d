' Lists account balances in a grid, grouped under parent headings, and lets the user open an
' account's ledger or jump to an account in the grid. On load the form hides both search buttons
' unless Title reads Receivable or Payable, then calls Dash_CreditRec to fill DGV. Clicking the
' View cell or using the ledger search passes an account name to Showledger, which opens frmLedger
' modally.
Imports System.Data.SqlClient

Public Class TELVIRIX_Balance_Dashboard
    Dim DateValue As String = ""

    Public Sub Dash_CreditRec()
        Try

            DGV.Rows.Clear()

            Dim dt As New DataTable

            Dim str As String = ""

            ' Receivable keeps accounts whose Debit minus Credit is positive; any other title
            ' keeps negative ones but reports Credit minus Debit, so balances show as positive.
            ' Example: debit 500, credit 800 gives -300, listed as 300.
            If Title.Text = "Receivable" Then

                str = "Select (Select Parent from Master_Account Where ID=M.AccountID ) as Parent,(Select nAME from Master_Account Where ID=M.AccountID ) as CName,(Select Phone1 from Master_Account Where ID=M.AccountID ) as Contact,   SUM(Debit)-SUM(Credit) as Balance from   S_B_Accountledger M  Where AccountID In (Select id from Master_Account Where Accounttype in (3,4))  Group By Accountid Having (SUM(Debit)-SUM(Credit))>0"

            Else

                str = "Select (Select Parent from Master_Account Where ID=M.AccountID ) as Parent,(Select nAME from Master_Account Where ID=M.AccountID ) as CName,(Select Phone1 from Master_Account Where ID=M.AccountID ) as Contact,   SUM(Credit)-SUM(Debit) as Balance from   S_B_Accountledger M  Where AccountID In (Select id from Master_Account Where Accounttype in (3,4))  Group By Accountid Having (SUM(Debit)-SUM(Credit))<0"

            End If


            dt = General_Class.Get_Datatable(str)

            Dim pareCode As String = ""

            Dim sno As Short = 0

            ' Rows come back in query order, not sorted by Parent, so a heading is added each time
            ' Parent changes and the same parent can head more than one block.
            For i = 0 To dt.Rows.Count - 1

                ' These snapshots let the catch block undo a partly added record.
                Dim rowsBefore As Integer = DGV.Rows.Count

                Dim snoBefore As Short = sno

                Dim pareBefore As String = pareCode

                Try

                    If Val(dt.Rows(i)("Balance")) = 0 Then Continue For


                    ' Each record adds one grid row, plus a heading row when needed; sno is the
                    ' next row to fill. Example: the first record under parent A adds two rows,
                    ' row 0 as heading and row 1 as account, leaving sno at 2.
                    Me.DGV.Rows.Add()

                    Dim col As String = "Parent"

                    ' The i = 0 test forces a heading for the first record even if its Parent
                    ' equals the initial empty pareCode.
                    If pareCode <> dt.Rows(i)(col) Or i = 0 Then

                        Me.DGV.Rows.Add()

                        DGV.Rows(sno).DefaultCellStyle.BackColor = Color.Green

                        DGV.Rows(sno).DefaultCellStyle.ForeColor = Color.Orange


                        DGV.Rows(sno).Cells(CustomerName.Name).Value = dt.Rows(i)(col)

                        DGV.Rows(sno).Cells(CustomerName.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                        sno = sno + 1

                    End If

                    pareCode = dt.Rows(i)(col)

                    DGV.Rows(sno).Cells(CustomerName.Name).Value = dt.Rows(i)("CName")

                    DGV.Rows(sno).Cells(Contact.Name).Value = dt.Rows(i)("Contact")

                    DGV.Rows(sno).Cells(Balance.Name).Value = dt.Rows(i)("Balance")

                    DGV.Rows(sno).Cells(View.Name).Value = "Ok"


                    sno = sno + 1

                Catch ex As Exception

                    ' Removes the rows added for the failed record, then restores sno and pareCode
                    ' so the next record starts on the same row.
                    Do While DGV.Rows.Count > rowsBefore
                        DGV.Rows.RemoveAt(snoBefore)
                    Loop

                    sno = snoBefore

                    pareCode = pareBefore

                    MsgBox(ex.Message)

                End Try


            Next


        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub TELVIRIX_Balance_Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not ((Title.Text = "Receivable") Or (Title.Text = "Payable")) Then

            BTN_Search.Visible = False
            BTN_SearchLedger.Visible = False

        End If


        DGV.DefaultCellStyle.ForeColor = Color.Black

        DateValue = Format(Now.Date, "yyyy-MM-dd")

        Dash_CreditRec()

    End Sub

    Sub Showledger(ByVal RefName As String)


        Dim f As New frmLedger

        f.Types = "Ledger"

        f.RefName = RefName

        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

        End If

    End Sub

    Private Sub DGV_Cellclick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            ' Heading rows hold the parent name in CustomerName, so the clicked row's name is
            ' passed on as is. A header click has RowIndex -1, and the resulting exception is
            ' ignored.
            If Me.DGV.Columns(e.ColumnIndex).Name = View.Name Then

                Showledger(Me.DGV.Rows(e.RowIndex).Cells(CustomerName.Name).Value)

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_Search_Click(sender As Object, e As EventArgs) Handles BTN_Search.Click

        Dim F As New frmSEARCHDIALOG

        Dim cond As String = ""

        F.Tag = "ACCOUNT"

        If Title.Text = "Receivable" Then

            cond = ">0 "

        ElseIf Title.Text = "Payable" Then

            cond = "<0"


        Else

            BTN_Search.Visible = False
            BTN_SearchLedger.Visible = False

        End If

        ' The dialog receives this SQL fragment through AccessibleDescription, limiting its
        ' accounts to the same balance sign as the grid.
        F.AccessibleDescription = " And ID in (Select Account from S_B_Accountledger Group By Account having IsNull((SUM(Debit)-SUM(Credit)),0)" & cond & ")  And AccountType In (3,4) "

        If F.ShowDialog = Windows.Forms.DialogResult.OK Then

            For i = 0 To Me.DGV.Rows.Count - 1


                Try

                    ' Only the first exact name match is selected; errors comparing empty cells
                    ' are ignored.
                    If F.SEARCHTXT.Text = DGV.Rows(i).Cells(CustomerName.Name).Value Then

                        Me.DGV.CurrentCell = DGV.Rows(i).Cells(CustomerName.Name)

                        Exit For

                    End If

                Catch ex As Exception

                End Try


            Next

        End If
    End Sub

    Private Sub BTN_SearchLedger_Click(sender As Object, e As EventArgs) Handles BTN_SearchLedger.Click

        Dim F As New frmSEARCHDIALOG

        F.Tag = "ACCOUNT"

        ' Lists every type 3 or 4 account, whatever its balance.
        F.AccessibleDescription = " And AccountType In (3,4)"

        If F.ShowDialog = Windows.Forms.DialogResult.OK Then

            Call Showledger(F.SEARCHTXT.Text)

        End If

    End Sub
End Class
