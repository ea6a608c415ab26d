''' <summary>
''' Lists users in the U_DGV grid and opens frmUserinfo to add or edit one, reloading the grid
''' whenever that dialog returns OK. LoadUser is the single refresh path, run on form load and after
''' each confirmed add or edit.
''' </summary>
Public Class Master_Users
    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub LoadUser()
        ' Clearing first makes a reload replace the rows, so the grid row index i lines up with
        ' the DataTable row index.
        U_DGV.Rows.Clear()
        Dim dt As New DataTable()
        ' Only ID, Name and UserType reach the grid; the ID is kept in each row's Tag.
        dt = General_Class.Get_Datatable("Select ID,Name,UserType, (select name from master_account where id=mu.Account) as account,Password From Master_User mu")
        If dt Is Nothing Then
            Exit Sub
        End If
        For i = 0 To dt.Rows.Count - 1
            U_DGV.Rows.Add()
            U_DGV.Rows(i).Tag = dt.Rows(i).Item("ID")
            U_DGV.Rows(i).Cells("USERNAME").Value = dt.Rows(i).Item("Name")
            U_DGV.Rows(i).Cells("USERTYPE").Value = dt.Rows(i).Item("UserType")
            U_DGV.Rows(i).Cells(Edit.Name).Value = "Edit"
        Next
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim frm As New frmUserinfo
        If frm.ShowDialog = DialogResult.OK Then
            LoadUser()
        End If
    End Sub

    Private Sub Master_Users_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadUser()
    End Sub

    Private Sub U_DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles U_DGV.CellClick
        ' A RowIndex of -1 is a header click, so it is skipped.
        If e.RowIndex >= 0 AndAlso U_DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
            If U_DGV.Rows(e.RowIndex).Cells(Edit.Name).Value = "Edit" Then
                Dim frm As frmUserinfo = New frmUserinfo
                ' The ID comes from the row Tag that LoadUser set.
                frm.IDTxt.Text = Val(U_DGV.CurrentRow.Tag)
                frm.Tag = "EDIT"
                frm.CHK_Changepassword.CheckState = CheckState.Unchecked
                If frm.ShowDialog = DialogResult.OK Then
                    LoadUser()
                End If
            End If
        End If
    End Sub
End Class
