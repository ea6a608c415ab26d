''' <summary>
''' "New Group" of the account lists: adds a group to Master_Group with Value = the account type
''' (Tag) and Category = Root, the pair frmAddCustomer and frmAccount list groups by. The
''' existing groups of that type are shown. After OK, AccessibleName holds the group's name.
''' </summary>
Public Class frmGeneralGroup
    Public Root As String = ""

    Private Sub frmGeneralGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupList.Items.Clear()
        Dim dt As DataTable = General_Class.Get_Datatable("Select Name from Master_Group Where Value='" & Val(Me.Tag) & "' Order By Name")
        If Not dt Is Nothing Then
            For i As Integer = 0 To dt.Rows.Count - 1
                GroupList.Items.Add(dt.Rows(i)(0))
            Next
        End If
    End Sub

    Private Sub frmGeneralGroup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Groupnametxt.Focus()
    End Sub

    Private Sub BTN_Save_Click(sender As Object, e As EventArgs) Handles BTN_Save.Click
        Dim GName As String = Groupnametxt.Text.Trim
        If GName = "" Then
            MsgBox("Please enter the group name")
            Groupnametxt.Focus()
            Exit Sub
        End If
        If General_Class.SingleInteger("Select Count(*) from Master_Group Where Name='" & GName.Replace("'", "''") & "' And Value='" & Val(Me.Tag) & "'", False) <> 0 Then
            MsgBox("Group already exists")
            Groupnametxt.SelectAll()
            Groupnametxt.Focus()
            Exit Sub
        End If
        If General_Class.Cmd_Execute("Insert Into Master_Group (Name,Category,Value) Values(N'" & GName.Replace("'", "''") & "',N'" & Convert.ToString(Root).Replace("'", "''") & "','" & Val(Me.Tag) & "')") Then
            Me.AccessibleName = GName
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("Group not saved")
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
