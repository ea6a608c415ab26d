''' <summary>
''' Keeps the Master_Unit table (Name, Qty, Description) in step with a tree and a set of text
''' boxes. On load, the tree gets one child node per stored Name under a single root. Selecting,
''' clicking or pressing keys on a node loads the row whose Name matches the node text into the
''' boxes. Save inserts when the ID box reads zero and otherwise updates that ID, then rebuilds the
''' tree. Delete asks first and, on success, clears the boxes and rebuilds the tree, while Ctrl+S,
''' Ctrl+N, Ctrl+D and Ctrl+T route to save, new, delete and tree focus.
''' </summary>
Public Class MASTER_Unit

    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0

    ''' <summary>
    ''' Set to False only around code that writes IDTxt, and set back to True afterwards.
    ''' </summary>
    Dim IdStatus As Boolean = True
    Dim ImageList As ImageList
    Dim Original As String = ""
    Dim KeyChar As String = ""
    Dim LastTChar As String = ""

    Private Sub TextKeyPress(sender As Object, e As KeyPressEventArgs) Handles DescriptionTxt.KeyPress
    End Sub
    Private Sub TName_Leave(sender As Object, e As EventArgs) Handles DescriptionTxt.Leave
        Original = ""
    End Sub
    ''' <summary>
    ''' Image order matters: index 0 is the root's icon and index 1 the unit nodes' icon in
    ''' TreeViewLoad.
    ''' </summary>
    Sub SetImageList()
        ImageList = New ImageList()
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        TreeView.ImageList = ImageList
    End Sub

    Private Sub MASTER_Unit_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetImageList()
    End Sub

    Private Sub Save_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim RowAfected As Boolean = False
        ' Val turns empty or non-numeric text into 0, so "" inserts a new row, while "12" updates
        ' the row with ID 12.
        If Val(IDTxt.Text) = 0 Then
            ' Quotes are doubled so a name like O'Neil stays inside the N'' literal; Qty goes
            ' through Val, so "2.5kg" stores 2.5.
            RowAfected = Cmd_Execute("INSERT INTO Master_Unit(Name,Qty,Description ) VALUES(N'" & Replace(NameTxt.Text, "'", "''") & "','" & Val(RateTxt.Text) & "',N'" & Replace(DescriptionTxt.Text, "'", "''") & "')")
            If RowAfected = True Then
                IdStatus = False
                ' The new ID is read back as the largest ID with this Name, so with duplicate
                ' names the latest row's ID is shown.
                IDTxt.Text = Get_Datatable("Select Max(ID) From Master_Unit Where Name=N'" & Replace(NameTxt.Text, "'", "''") & "'").Rows(0).Item(0).ToString
                IdStatus = True
            End If
        Else
            RowAfected = Cmd_Execute("UPDATE  Master_Unit SET Name=N'" & Replace(NameTxt.Text, "'", "''") & "',Qty='" & Val(RateTxt.Text) & "',Description=N'" & Replace(DescriptionTxt.Text, "'", "''") & "' wHERE ID='" & Val(IDTxt.Text) & "'")
        End If
        If RowAfected = True Then
            MsgBox("Stored Successfully")
            TreeViewLoad()
        End If
    End Sub

    Sub TreeViewLoad()
        Dim DT1 As New DataTable
        Dim DT As New DataTable

        ' Clearing first keeps reloads from duplicating nodes; the root is always Nodes(0) and
        ' every unit hangs under it.
        TreeView.Nodes.Clear()
        Dim rootNode As New TreeNode
        rootNode.Name = "Tax"
        rootNode.Text = "Tax"
        rootNode.ImageIndex = 0
        TreeView.Nodes.Add(rootNode)

        ' Name and Text both hold the unit name, and SupplierView looks rows up by that text, so
        ' two rows sharing a name both load the first row returned.
        DT = Get_Datatable("Select Name From Master_Unit ")
        For i As Integer = 0 To DT.Rows.Count - 1
            Dim node As New TreeNode
            node.Name = CStr(DT.Rows(i).Item(0))
            node.Text = CStr(DT.Rows(i).Item(0))
            node.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(node)
        Next
        TreeView.ExpandAll()
    End Sub
    Sub SupplierView()
        ' Clearing first means a failed lookup leaves ID at 0 rather than the previous unit's
        ' values.
        Clear()
        Try
            Dim i As Integer = 0
            Dim ss As String = ""

            ' With no selected node or no matching row (as for the root node "Tax" unless a unit
            ' has that name), an exception goes to Catch, which leaves the form empty with ID 0.
            DT = Get_Datatable("Select ID,Name,Qty,Description From Master_Unit Where Name=N'" & Replace(TreeView.SelectedNode.Text, "'", "''") & "'")
            IdStatus = False
            IDTxt.Text = DT.Rows(0).Item("ID").ToString
            IdStatus = True
            NameTxt.Text = CStr(DT.Rows(0).Item("Name"))
            ' CStr throws on a database null and sends control to Catch, whereas Description uses
            ' ToString and shows a null as empty.
            RateTxt.Text = CStr(DT.Rows(0).Item("Qty"))
            DescriptionTxt.Text = DT.Rows(0).Item("Description").ToString

        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try


    End Sub
    Sub Clear()
        ' "0" is the value that makes Save insert and Delete skip.
        IDTxt.Text = CStr(0)
        NameTxt.Text = ""
        RateTxt.Text = ""
        DescriptionTxt.Text = ""
    End Sub

    Private Sub MASTER_Unit_LoadTree(sender As Object, e As EventArgs) Handles Me.Load
        TreeViewLoad()
    End Sub

    ''' <summary>
    ''' The tree handlers return early while this is True; the form's KeyDown handler sets it back
    ''' to False.
    ''' </summary>
    Dim WEditMode As Boolean = False
    Private Sub TreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView.AfterSelect
        Try
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Handles both KeyDown and KeyUp, so one key press reloads on each, besides AfterSelect when
    ''' the selection moves.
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
        Dim RowAfected As Boolean = False
        ' Only a loaded row is offered for deletion; with ID 0 or a No answer, RowAfected stays
        ' False and the failure message is shown.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                RowAfected = Cmd_Execute("Delete From Master_Unit Where ID='" & IDTxt.Text & "'")
            End If
        End If
        If RowAfected = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Clear()
            TreeViewLoad()
        End If
    End Sub

    Private Sub MASTER_Unit_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        WEditMode = False
        ' Each shortcut calls the matching button handler directly, so it behaves exactly like
        ' clicking that button.
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            If e.KeyCode = Keys.S Then
                Save_Click(sender, e)
            End If
            If e.KeyCode = Keys.N Then
                NEWPRODUCT_Click(sender, e)
                NameTxt.Focus()
            End If

            If e.KeyCode = Keys.D Then
                BTNDELETE_Click(sender, e)
            End If
            If e.KeyCode = Keys.T Then
                TreeView.Focus()
            End If
        End If
    End Sub
End Class
