''' <summary>
''' A Windows Forms screen for keeping named sections in the Master_Section table, each tied to a
''' Type picked in the Typetxt combo. TreeViewLoad rebuilds a tree with one "Tank" root and one
''' child for each section of the current Type. Selecting, clicking or pressing keys on the tree
''' runs SupplierView, which reads the matching row into the ID, Name and Type fields. IDTxt is
''' shared state: zero means Save inserts a row, and any other value means Save updates that row and
''' Delete removes it. Save and Delete both rebuild the tree after they succeed.
''' </summary>
Public Class MASTER_SECTION
    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    'Tree View Section
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    Dim IdStatus As Boolean = True
    Private ImageList As ImageList
    ''' <summary>
    ''' Index 0 (CIcon) is used for the root node and index 1 (TIcon) for section nodes.
    ''' </summary>
    Sub SetImageList()
        ImageList = New ImageList()
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        Me.TreeView.ImageList = ImageList
    End Sub
    Private Sub MASTER_SECTION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetImageList()
    End Sub
    Dim Original As String = "", KeyChar As String = "", LastTChar As String = ""
    Dim WEditMode As Boolean = False
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim Ctrl As Boolean = False
        ' Val gives 0 for blank or non-numeric text, so a cleared form inserts a new row.
        If Val(IDTxt.Text) = 0 Then
            ' Quotes are doubled so that names with apostrophes stay inside the SQL literal, and
            ' the N prefix stores Name as Unicode.
            Ctrl = General_Class.Cmd_Execute("INSERT INTO Master_Section(Name,Type ) VALUES(N'" & NameTxt.Text.Replace("'", "''") & "','" & Typetxt.Text.Replace("'", "''") & "')")
        Else
            Ctrl = General_Class.Cmd_Execute("UPDATE Master_Section SET Name=N'" & NameTxt.Text.Replace("'", "''") & "',Type='" & Typetxt.Text.Replace("'", "''") & "' wHERE ID='" & Val(IDTxt.Text) & "'")
        End If
        ' The reload calls Clear, which resets the ID to 0, so the next save inserts unless a node
        ' is picked first.
        If Ctrl Then
            MsgBox("Stored Successfully")
            TreeViewLoad()
        End If
    End Sub
    Sub TreeViewLoad()
        Clear()
        Dim SaleTable As DataTable = New DataTable
        Dim SaleInvTable As DataTable = New DataTable
        TreeView.Nodes.Clear()
        Dim PNode As TreeNode = New TreeNode
        PNode.Name = "Tank"
        PNode.Text = "Tank"
        PNode.ImageIndex = 0
        TreeView.Nodes.Add(PNode)
        ' Lists only sections of the Type in the combo, so each picked node loads.
        SaleTable = General_Class.Get_Datatable("Select Name From Master_Section Where Type='" & Typetxt.Text.Replace("'", "''") & "'")
        ' For example, three rows of the selected Type give three children under Tank, in the
        ' order the query returns them.
        For I As Integer = 0 To SaleTable.Rows.Count - 1
            Dim CNode As TreeNode = New TreeNode
            CNode.Name = SaleTable.Rows(I).Item(0)
            CNode.Text = SaleTable.Rows(I).Item(0)
            CNode.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(CNode)
        Next
        TreeView.ExpandAll()
    End Sub
    Sub SupplierView()
        Clear()
        Try
            Dim I As Integer = 0, Debit As String = ""
            ' The root node is looked up too; unless a section is named "Tank", Rows(0) throws and
            ' the Catch clears the fields. If two rows share a name and Type, the first one
            ' returned is shown.
            DT = General_Class.Get_Datatable("Select ID,Name,Type From Master_Section Where Name=N'" & TreeView.SelectedNode.Text.Replace("'", "''") & "' And Type='" & Typetxt.Text.Replace("'", "''") & "'")
            IdStatus = False
            IDTxt.Text = DT.Rows(0).Item("ID").ToString
            IdStatus = True
            NameTxt.Text = DT.Rows(0).Item("Name")
            Typetxt.Text = DT.Rows(0).Item("Type")
        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try
    End Sub
    Sub Clear()
        ' An ID of zero marks the form as a new record for Save and makes Delete do nothing.
        IDTxt.Text = 0
        NameTxt.Text = ""
    End Sub
    Private Sub MASTER_SECTION_LoadTree(sender As Object, e As EventArgs) Handles MyBase.Load
        TreeViewLoad()
    End Sub
    Private Sub TreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView.AfterSelect
        Try
            ' WEditMode is set back to False on every key press on the form.
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This handles both KeyDown and KeyUp, so one arrow press reloads the fields twice.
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
        Dim Ctrl As Boolean = False
        ' CDbl throws on non-numeric ID text, unlike Val in Save.
        If CDbl(IDTxt.Text) <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Ctrl = General_Class.Cmd_Execute("Delete From Master_Section Where ID='" & IDTxt.Text & "'")
        End If
        ' Answering No, or having an ID of zero, also leaves Ctrl False, so the failure message is
        ' shown.
        If Ctrl = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Clear()
            TreeViewLoad()
        End If
    End Sub
    Private Sub MASTER_SECTION_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        WEditMode = False
        ' Ctrl+S saves, Ctrl+N clears, Ctrl+D deletes and Ctrl+T focuses the tree, each by calling
        ' the button handler directly.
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
    Private Sub Typetxt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Typetxt.SelectedIndexChanged
        ' Changing the Type rebuilds the tree for that Type and clears the ID and Name, so a row
        ' from the previous Type is not updated by accident.
        TreeViewLoad()
    End Sub
End Class
