''' <summary>
''' Shows users and user types in two grids, loaded from the database when the form opens. Each grid
''' row keeps its record ID in its Tag, and clicking an action cell opens a dialog for that ID, with
''' 0 used for a new record. When a dialog returns OK, the matching grid is cleared and refilled, so
''' grid rows again match the new query result by index.
''' </summary>
Public Class frmUsers

    ''' <summary>
    ''' The user list and the user type list are filled on load; the user type list is filled again by
    ''' LoadUserRIGHTS after a type dialog returns OK.
    ''' </summary>
    Private Sub frmUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadUser()
        LoadUserRIGHTS()
    End Sub
    ''' <summary>
    ''' Row K of the grid is filled from row K of the table, and this holds only because the grid is
    ''' cleared first. The account name comes from a subquery on master_account, so a user with no
    ''' matching account shows an empty cell.
    ''' </summary>
    Sub LoadUser()
        U_DGV.Rows.Clear()
        Dim DT_USER As New DataTable
        DT_USER = General_Class.Get_Datatable("Select ID,Name,UserType, (select name from master_account where id=mu.Account) as account,Password From Master_User mu")
        ' If the query gives Nothing, the grid is left empty, because it was already cleared.
        If DT_USER Is Nothing Then Exit Sub
        For K As Integer = 0 To DT_USER.Rows.Count - 1
            U_DGV.Rows.Add()
            U_DGV.Rows(K).Tag = DT_USER.Rows(K)("ID")
            U_DGV.Rows(K).Cells("USERNAME").Value = DT_USER.Rows(K)("Name")
            U_DGV.Rows(K).Cells("USERTYPE").Value = DT_USER.Rows(K)("UserType")
            ' The stored password is kept in the cell's Tag and not shown; the cell shows "CHANGE"
            ' and acts as a link that opens the user dialog.
            U_DGV.Rows(K).Cells("UPASSWORD").Tag = DT_USER.Rows(K)("PASSWORD")
            U_DGV.Rows(K).Cells("USERAccount").Value = DT_USER.Rows(K)("Account")
            U_DGV.Rows(K).Cells("UPASSWORD").Value = "CHANGE"
        Next
    End Sub
    Sub LoadUserRIGHTS()

        UR_DGV.Rows.Clear()
        Dim DT_UR As New DataTable
        DT_UR = General_Class.Get_Datatable("Select ID,Name,Status From Master_UserrIGHTS")
        If DT_UR Is Nothing Then Exit Sub
        For K As Integer = 0 To DT_UR.Rows.Count - 1
            UR_DGV.Rows.Add()
            UR_DGV.Rows(K).Tag = DT_UR.Rows(K)("ID")
            UR_DGV.Rows(K).Cells("UR_USERTYPE").Value = DT_UR.Rows(K)("Name")
            UR_DGV.Rows(K).Cells("UR_STATUS").Value = DT_UR.Rows(K)("Status")
            ' Both action cells show the same text, so the clicked column's name is what decides
            ' which dialog opens.
            UR_DGV.Rows(K).Cells("UR_DATA").Value = "CHANGE"
            UR_DGV.Rows(K).Cells("UR_RIGHTS").Value = "CHANGE"
        Next

    End Sub
    Private Sub BTN_NEWUSER_Click(sender As Object, e As EventArgs) Handles BTN_NEWUSER.Click
        ' A new user gets ID 0, as a new user type does.
        Using frm As New frmUserinfo
            frm.IDTxt.Text = 0
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then LoadUser()
        End Using
    End Sub
    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles U_DGV.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If U_DGV.Columns(e.ColumnIndex).Name = "UPASSWORD" Then
            Using frm As New frmUserinfo
                ' The row Tag holds the user ID set by LoadUser, and Val turns it into a number
                ' for the dialog's ID box.
                frm.IDTxt.Text = Val(U_DGV.Rows(e.RowIndex).Tag)
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then LoadUser()
            End Using
        End If
    End Sub
    Private Sub UR_DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles UR_DGV.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If UR_DGV.Columns(e.ColumnIndex).Name = "UR_RIGHTS" Then
            Dim FRM_UR As New USERRIGHTS

            ' The rights dialog gets the type ID in its text box's Tag and the type name as its
            ' text.
            FRM_UR.TXTUSERTYPE.Tag = Val(UR_DGV.CurrentRow.Tag)
            FRM_UR.TXTUSERTYPE.Text = UR_DGV.CurrentRow.Cells("UR_USERTYPE").Value
            If FRM_UR.ShowDialog = Windows.Forms.DialogResult.OK Then

            End If
        End If
        If UR_DGV.Columns(e.ColumnIndex).Name = "UR_DATA" Then
            Dim UR As New MASTER_USERRIGHTS
            UR.IDTxt.Text = Val(UR_DGV.CurrentRow.Tag)
            If UR.ShowDialog = Windows.Forms.DialogResult.OK Then
                LoadUserRIGHTS()
            End If
        End If

    End Sub
    Private Sub BTN_USERTYPE_Click(sender As Object, e As EventArgs) Handles BTN_USERTYPE.Click
        Dim FRMUSERRIGHTS As New MASTER_USERRIGHTS
        FRMUSERRIGHTS.IDTxt.Text = 0
        ' A new user type starts with the enable box checked and is marked "NEW" through the
        ' dialog's Tag.
        FRMUSERRIGHTS.CHK_EnableUser.CheckState = CheckState.Checked
        FRMUSERRIGHTS.Tag = "NEW"
        If FRMUSERRIGHTS.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadUserRIGHTS()
        End If
    End Sub
End Class
