''' <summary>
''' Edits one Master_UserRights row chosen by the ID in IDTxt: loading fills the fields from that
''' row, OK inserts or updates it, and delete removes it after confirmation. SQL is built by
''' concatenation, doubling single quotes in text fields; a True result from Cmd_Execute sets
''' DialogResult to OK.
''' </summary>
Public Class MASTER_USERRIGHTS
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Dim RES As Boolean = False
        ' Val gives 0 for empty or non-numeric text, so "" inserts a new row while "12" updates ID
        ' 12.
        If Val(IDTxt.Text) = 0 Then
            ' CheckState is concatenated as its number: 0 unchecked, 1 checked, 2 indeterminate.
            RES = Cmd_Execute("Insert Into Master_UserRights(Name,Description,Status)Values('" & NameTxt.Text.Replace("'", "''") & "','" & DescriptionTxt.Text.Replace("'", "''") & "','" & CHK_EnableUser.CheckState & "')")
        Else
            RES = Cmd_Execute("Update Master_UserRights SET Name='" & NameTxt.Text.Replace("'", "''") & "',Description='" & DescriptionTxt.Text.Replace("'", "''") & "',Status='" & CHK_EnableUser.CheckState & "' Where ID='" & Val(IDTxt.Text) & "'")
        End If
        If RES = True Then
            LoadData()
            MsgBox("User Updated")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Sub LoadData()
        Dim dt As New DataTable
        dt = Get_Datatable("Select ID,Name,Description,Status From Master_UserRights mu Where ID='" & Val(IDTxt.Text) & "'")
        If dt Is Nothing Then Exit Sub
        Dim I As Integer = 0
        ' Every pass reads row 0, so only the first row is used; no rows leaves the fields
        ' unchanged.
        For I = 0 To dt.Rows.Count - 1
            IDTxt.Text = dt.Rows(0).Item("ID")
            NameTxt.Text = dt.Rows(0).Item("Name")
            DescriptionTxt.Text = dt.Rows(0).Item("Description")
            CHK_EnableUser.Checked = dt.Rows(0).Item("Status")
        Next
    End Sub
    Private Sub MASTER_USERRIGHTS_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        LoadData()
    End Sub
    Private Sub BTN_DELETE_Click(sender As System.Object, e As System.EventArgs) Handles BTN_DELETE.Click
        Dim Res As Boolean = False
        If MsgBox("Confirm To Delete IT?", vbYesNo) = vbYes Then
            Res = Cmd_Execute("Delete From Master_UserRights Where ID='" & IDTxt.Text.Replace("'", "''") & "'")
        End If
        ' Res stays False when the user answers No, so nothing further happens.
        If Res = True Then
            MsgBox("Deleted Successfully")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
