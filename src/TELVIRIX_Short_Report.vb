' Fills a grid from whatever SQL text the caller put in the public Query field, then lets the user
' open a ledger for a row's customer or jump to a row by customer name. Query must be set before
' the form loads, because Load builds the grid once through Dash_CreditRec.
Imports System.Data.SqlClient
Public Class TELVIRIX_Short_Report
    Public Sub Dash_CreditRec()
        Try : Me.DGV.Rows.Clear()
            Dim dt As New DataTable
            dt = General_Class.Get_Datatable(Query)
            Dim ncolor As String = ""
            ' i counts rows filled without error; a source row that throws leaves i unchanged, so
            ' the next source row overwrites that half-filled grid row and one blank row stays at
            ' the end.
            Dim i As Short = 0
            For r As Integer = 0 To dt.Rows.Count - 1
                Try
                    Me.DGV.Rows.Add()
                    Me.DGV.Rows(i).Cells(CustomerName.Name).Value = dt.Rows(r).Item("CName")
                    Me.DGV.Rows(i).Cells(Contact.Name).Value = dt.Rows(r).Item("Contact")
                    Me.DGV.Rows(i).Cells(VNo.Name).Value = dt.Rows(r).Item("VNo")
                    Me.DGV.Rows(i).Cells(Amount.Name).Value = dt.Rows(r).Item("NetAmount")
                    Me.DGV.Rows(i).Cells(Balance.Name).Value = dt.Rows(r).Item("Balance")
                    Me.DGV.Rows(i).Cells(View.Name).Value = "Ok"
                    i += 1
                Catch ex As Exception

                End Try
            Next

            ' Runs after filling; only a title containing the exact text "AGE" hides Amount and
            ' relabels the VNo column.
            If Me.Text.Contains("AGE") = True Then
                Amount.Visible = False
                VNo.HeaderText = "Last Sales"
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TELVIRIX_Short_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV.DefaultCellStyle.ForeColor = Color.Black
        Dash_CreditRec()
    End Sub
    Private Sub DGV_Cellclick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            ' Only clicks in the View column open a ledger; a header click has RowIndex -1, so its
            ' lookup throws and the Catch swallows it.
            If Me.DGV.Columns(e.ColumnIndex).Name = View.Name Then
                Dim FRM As frmLedger = New frmLedger()
                FRM.Types = "Ledger"
                ' The ledger gets the clicked row's customer name; the dialog result is not used.
                FRM.RefName = Me.DGV.Rows(e.RowIndex).Cells(CustomerName.Name).Value
                If FRM.ShowDialog() = Windows.Forms.DialogResult.OK Then

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Read only by Dash_CreditRec, so a later change needs another call to refresh the grid.
    ''' </summary>
    Public Query As String = ""
    Private Sub BTN_Search_Click(sender As Object, e As EventArgs) Handles BTN_Search.Click
        Dim frm As frmSEARCHDIALOG = New frmSEARCHDIALOG()
        frm.Tag = "ACCOUNT"
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then

            For i As Integer = 0 To Me.DGV.Rows.Count - 1
                Try
                    ' Stops at the first row whose customer name equals the search text and makes
                    ' that cell current.
                    If frm.SEARCHTXT.Text = Me.DGV.Rows(i).Cells(CustomerName.Name).Value Then
                        Me.DGV.CurrentCell = Me.DGV.Rows(i).Cells(CustomerName.Name)
                        Return
                    End If
                Catch ex As Exception

                End Try
            Next
        End If
    End Sub

End Class
