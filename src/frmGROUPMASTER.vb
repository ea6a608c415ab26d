''' <summary>
''' Lists chit groups from the ChitGroup table in the DGV grid and opens frmGROUP to add or edit
''' one. GetData clears the grid and refills it with the groups whose Status equals its argument,
''' keeping each group's ID in its row's Tag. The load handler, BTN_Finished and both post-dialog
''' refreshes call GetData(1), while Button2 calls GetData(0). A new group is opened with ID 0, an
''' edit with the clicked row's Tag.
''' </summary>
Public Class frmGROUPMASTER

    Private Sub BTN_New_Click(sender As Object, e As EventArgs) Handles BTN_New.Click
        Dim F As New frmGROUP()
        F.ID = 0
        If F.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GetData(1)
        End If
    End Sub

    Sub GetData(Optional st As Short = 1)
        Try

            ' Clearing first keeps grid row i aligned with table row i in the loop.
            DGV.Rows.Clear()
            Dim DT As New DataTable
            ' Status 0 displays as 'Finished' and any other value as 'Active'. A null Scheme
            ' becomes an empty string.
            DT = General_Class.Get_Datatable("Select ID, Name,IsNull(Scheme,'') as Scheme,Months,Due,Amount,Case When Status=0 Then 'Finished' Else 'Active' End as Status,Date,Time from ChitGroup Where Status=" & st & "")
            For i = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(i).Cells(Groupname.Name).Value = DT.Rows(i).Item("Name")
                ' The Edit click reads this ID back from the Tag.
                DGV.Rows(i).Tag = Val(DT.Rows(i).Item("ID"))
                DGV.Rows(i).Cells(FirstChit.Name).Value = Format(DT.Rows(i).Item("Date"), "dd/MM/yyyy") & " " & DT.Rows(i).Item("Time")
                DGV.Rows(i).Cells(ChitValue.Name).Value = Val(DT.Rows(i).Item("Amount"))
                DGV.Rows(i).Cells(Months.Name).Value = Val(DT.Rows(i).Item("Months"))
                DGV.Rows(i).Cells(Process.Name).Value = DT.Rows(i).Item("Status")
                DGV.Rows(i).Cells(Scheme.Name).Value = DT.Rows(i).Item("Scheme")
                DGV.Rows(i).Cells(Due.Name).Value = Val(DT.Rows(i).Item("Due"))
                DGV.Rows(i).Cells(Print.Name).Value = "Print"
                DGV.Rows(i).Cells(Edit.Name).Value = "Edit"
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Group List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        ' Only clicks in the Edit column act, and a negative column index (the row header) is
        ' skipped.
        If e.ColumnIndex >= 0 AndAlso DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
            Try
                Dim f As New frmGROUP
                f.ID = Val(DGV.Rows(e.RowIndex).Tag)
                If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Reloads the status-1 list whichever list was showing.
                    GetData(1)
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub frmGROUPMASTER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetData(1)
    End Sub

    Private Sub BTN_Finished_Click(sender As Object, e As EventArgs) Handles BTN_Finished.Click
        GetData(1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        GetData(0)
    End Sub
End Class
