''' <summary>
''' Picks a product group (Master_Product rows with IsGroup=1). After OK, AccessibleName holds
''' the group's name.
''' </summary>
Public Class PRODUCTGROUP

    ''' <summary>
    ''' Fills the list with group names in name order. A Nothing table leaves the list empty, and
    ''' the first name is preselected only when there is at least one.
    ''' </summary>
    Private Sub PRODUCTGROUP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupList.Items.Clear()
        Dim dt As DataTable = General_Class.Get_Datatable("Select Name from Master_Product Where IsGroup=1 Order By Name")
        If Not dt Is Nothing Then
            For i As Integer = 0 To dt.Rows.Count - 1
                GroupList.Items.Add(dt.Rows(i)(0))
            Next
        End If
        If GroupList.Items.Count <> 0 Then GroupList.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' OK and a double-click both end here. With nothing selected it warns and keeps the dialog
    ''' open, so a caller never gets OK without a name.
    ''' </summary>
    Private Sub Pick()
        If GroupList.SelectedItem Is Nothing Then
            MsgBox("Please select a group")
            Exit Sub
        End If
        ' The caller reads the chosen name from AccessibleName once the dialog returns OK.
        Me.AccessibleName = Convert.ToString(GroupList.SelectedItem)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Pick()
    End Sub

    Private Sub GroupList_DoubleClick(sender As Object, e As EventArgs) Handles GroupList.DoubleClick
        Pick()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
