''' <summary>
''' Maintains the Master_Size rows that belong to the category held in the public `type` field. A
''' tree shows a root node named after `type`, with one child node per row. Selecting a child fills
''' the edit boxes. Save and Delete write back to the table, then clear the boxes and rebuild the
''' tree. `type` has to be set before the form loads, because the Load handler builds the tree and
''' every query filters by it. WEditMode stops the tree handlers from loading a row, and the KeyDown
''' handler resets it to False.
''' </summary>
Public Class MASTER_Size
    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    Private IdStatus As Boolean = True
    Dim ImageList As ImageList
    Dim Original As String = ""
    Dim KeyChar As String = ""
    Dim LastTChar As String = ""
    Public type As String = ""

    Private Sub TName_Leave(sender As Object, e As EventArgs) Handles DescriptionTxt.Leave
        Original = ""
    End Sub
    ''' <summary>
    ''' Icon order matters: TreeViewLoad uses index 0 for the root node and index 1 for every child.
    ''' </summary>
    Public Sub SetImageList()
        ImageList = New ImageList
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        TreeView.ImageList = ImageList
    End Sub

    Private Sub MASTER_Size_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetImageList()
    End Sub
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim Add As Boolean = False
        ' Val gives 0 for a blank or non-numeric ID, so a cleared form inserts a new row and any
        ' other ID updates that row. Quotes in text are doubled, so a name 5'6 is sent as 5''6.
        If Val(IDTxt.Text) = 0 Then
            ' Value passes through Val, so "12abc" is stored as 12 and a blank box is stored as 0.
            Add = Cmd_Execute("INSERT INTO Master_Size(Name,Value,Description,Type ) VALUES(N'" & Replace(NameTxt.Text, "'", "''") & "','" & Val(ValueTxt.Text) & "','" & Replace(DescriptionTxt.Text, "'", "''") & "','" & Replace(type, "'", "''") & "')")
        Else
            Add = Cmd_Execute("UPDATE  Master_Size SET Name=N'" & Replace(NameTxt.Text, "'", "''") & "',Value='" & Val(ValueTxt.Text) & "',Description='" & Replace(DescriptionTxt.Text, "'", "''") & "',Type='" & Replace(type, "'", "''") & "' wHERE ID='" & Val(IDTxt.Text) & "'")
        End If
        If Add = True Then
            MsgBox("Stored Successfully")
            ' Reuses the New handler to clear the boxes and focus the name box before the tree is
            ' rebuilt.
            NEWPRODUCT_Click(sender, e)
            TreeViewLoad()
        End If
    End Sub
    Sub TreeViewLoad()
        Dim DT1 As New DataTable
        Dim DT2 As New DataTable
        ' The tree is rebuilt from scratch each time. Children are ordered by Value, so a size of
        ' 2 sorts before 10 whatever their names.
        TreeView.Nodes.Clear()
        Dim RootNode As New TreeNode
        RootNode.Name = type
        RootNode.Text = type
        RootNode.ImageIndex = 0
        TreeView.Nodes.Add(RootNode)
        DT2 = Get_Datatable("Select Name From Master_Size Where Type='" & Replace(type, "'", "''") & "' oRDER bY vALUE")
        For i As Integer = 0 To DT2.Rows.Count - 1
            Dim ChildNode As New TreeNode
            ChildNode.Name = DT2.Rows(i)(0)
            ChildNode.Text = DT2.Rows(i)(0)
            ChildNode.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(ChildNode)
        Next
        TreeView.ExpandAll()
        Exit Sub
    End Sub
    Sub SupplierView()
        Clear()
        Try
            Dim I As Integer = 0
            Dim Msg As String = ""
            ' The row is found by its displayed name within the current type, and Rows(0) takes
            ' the first match. If there is no selected node or no matching row, an exception lands
            ' in the Catch, which leaves the form blank.
            DT = Get_Datatable("Select ID,Name,Value,Description From Master_Size Where Name='" & Replace(TreeView.SelectedNode.Text, "'", "''") & "' and Type='" & Replace(type, "'", "''") & "'")
            IdStatus = False
            IDTxt.Text = DT.Rows(0)("ID").ToString
            IdStatus = True
            NameTxt.Text = DT.Rows(0)("Name")
            ValueTxt.Text = DT.Rows(0)("Value")
            DescriptionTxt.Text = DT.Rows(0)("Description").ToString
        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try
    End Sub
    Sub Clear()
        IDTxt.Text = 0
        NameTxt.Text = ""
        ValueTxt.Text = ""
        DescriptionTxt.Text = ""
    End Sub

    ''' <summary>
    ''' When True, the three tree handlers skip loading the selected node.
    ''' </summary>
    Dim WEditMode As Boolean = False
    Private Sub MASTER_Size_LoadTree(sender As Object, e As EventArgs) Handles MyBase.Load
        TreeViewLoad()
    End Sub
    Private Sub TreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView.AfterSelect
        Try
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Handles both KeyDown and KeyUp, so one keystroke in the tree reloads the selected row twice.
    ''' </summary>
    Private Sub TreeView_KeyUp(sender As Object, e As KeyEventArgs) Handles TreeView.KeyDown, TreeView.KeyUp
        Try
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TreeView_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView.NodeMouseClick
        Try
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NEWPRODUCT_Click(sender As Object, e As EventArgs) Handles BTNNEW.Click
        Clear()
        NameTxt.Focus()
    End Sub

    Private Sub BTNDELETE_Click(sender As Object, e As EventArgs) Handles BTNDELETE.Click
        Dim Del As Boolean = False
        ' An ID of 0, or a No answer, leaves Del False, so the failure message is shown.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text + " Can I Delete IT?", vbYesNo) = vbYes Then
                Del = Cmd_Execute("Delete From Master_Size Where ID='" + IDTxt.Text + "'")
            End If
        End If
        If Del = False Then
            MsgBox(NameTxt.Text + " Could Not Deleted!")
            Exit Sub
        End If

        MsgBox(NameTxt.Text + " Deleted!")
        Clear()
        TreeViewLoad()
    End Sub

    Private Sub MASTER_Size_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        WEditMode = False
        ' The Ctrl+S, Ctrl+N, Ctrl+D and Ctrl+T shortcuts call the button handlers directly, so
        ' they behave the same as clicking the buttons.
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            If e.KeyCode = Keys.S Then Save_Click(sender, e)
            If e.KeyCode = Keys.N Then
                NEWPRODUCT_Click(sender, e)
                NameTxt.Focus()
            End If
            If e.KeyCode = Keys.D Then BTNDELETE_Click(sender, e)
            If e.KeyCode = Keys.T Then TreeView.Focus()
        End If
    End Sub

End Class
