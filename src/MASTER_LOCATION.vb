''' <summary>
''' A Windows form for maintaining location records, each of which belongs to a section. On load,
''' the section combo is filled with section names. A tree is built with a single "Location" root
''' and one child node per location in the chosen section. Picking a node loads that record into the
''' text boxes through SupplierView. Save inserts the record when the ID box is 0 and updates it
''' otherwise, and Delete removes it by ID; both then rebuild the tree. The tree handlers do nothing
''' while WEditMode is True, and any key press on the form sets WEditMode back to False and handles
''' the Ctrl shortcuts.
''' </summary>
Public Class MASTER_LOCATION
    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    Dim IdStatus As Boolean = True
    Dim ImageList As ImageList
    ''' <summary>
    ''' Image index 0 (CIcon) is the root's icon and index 1 (TIcon) is each location's icon,
    ''' matching the ImageIndex values set in TreeViewLoad.
    ''' </summary>
    Sub SetImageList()
        ImageList = New ImageList
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        TreeView.ImageList = ImageList
    End Sub
    Dim Original As String = ""
    Dim KeyChar As String = ""
    Dim LastTChar As String = ""
    Private Sub MASTER_LOCATION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetImageList()
        ' This local table shadows the form-level DT, which SupplierView fills, and is used here
        ' only to fill the combo.
        Dim DT As New DataTable
        Sectiontxt.Properties.Items.Clear()
        DT = Get_Datatable("Select Name From Master_Section")
        For i As Integer = 0 To DT.Rows.Count - 1
            Sectiontxt.Properties.Items.Add(DT.Rows(i).Item(0))
        Next
    End Sub
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim SuccessFlag As Boolean = False
        ' The section id is looked up from the combo text on every save, and Tag carries it into
        ' both the insert and the update statements.
        Sectiontxt.Tag = SingleInteger("Select Id from Master_Section Where Name='" & Sectiontxt.Text.Replace("'", "''") & "'", False)
        ' Val turns the ID box into a number, so "0" (set by Clear) inserts a new row and "12"
        ' updates row 12.
        If Val(IDTxt.Text) = 0 Then
            ' Single quotes are doubled so that names such as O'Neil stay inside the SQL string
            ' literal.
            SuccessFlag = Cmd_Execute("INSERT INTO Master_Location(Name,Section,Shortname ) VALUES(N'" & _
                    NameTxt.Text.Replace("'", "''") & "','" & _
                       Sectiontxt.Tag & "','" & _
                    Shortnametxt.Text.Replace("'", "''") & "')")
        Else
            SuccessFlag = Cmd_Execute("UPDATE  Master_Location SET Name=N'" & NameTxt.Text.Replace("'", "''") & _
                                        "',Section='" & Val(Sectiontxt.Tag) & _
                                        "',Shortname='" & Shortnametxt.Text.Replace("'", "''") & "' wHERE ID='" & Val(IDTxt.Text) & "'")
        End If
        ' TreeViewLoad also calls Clear, so after a successful save the fields are emptied and the
        ' ID box is back at 0.
        If SuccessFlag = True Then
            MsgBox("Stored Successfully")
            TreeViewLoad()
        End If
    End Sub
    ''' <summary>
    ''' The query matches locations through the section name in the combo, so an empty or unknown
    ''' name leaves only the root node.
    ''' </summary>
    Sub TreeViewLoad()
        Clear()
        Dim Dt1 As New DataTable
        Dim Dt2 As New DataTable

        TreeView.Nodes.Clear()
        Dim CatNode As TreeNode
        Dim ProNode As TreeNode
        Dim newNode As TreeNode
        newNode = New TreeNode
        newNode.Name = "Location"
        newNode.Text = "Location"
        newNode.ImageIndex = 0
        TreeView.Nodes.Add(newNode)

        Dt2 = Get_Datatable("Select Name From Master_Location Where Section in (Select id from Master_Section Where Name='" & Sectiontxt.Text.Replace("'", "''") & "')")
        For GSRows As Integer = 0 To Dt2.Rows.Count - 1
            ProNode = New TreeNode
            ProNode.Name = Dt2.Rows(GSRows).Item(0)
            ProNode.Text = Dt2.Rows(GSRows).Item(0)
            ProNode.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(ProNode)
        Next
        ' ExpandAll opens the root so that every location in the section is visible straight away.
        TreeView.ExpandAll()

    End Sub
    Sub SupplierView()
        Clear()
        Try
            Dim I As Integer = 0
            Dim Type As String = ""
            ' The row is found by name within the section shown in the combo, and the first match is shown.
            ' Selecting the root finds no row, so Rows(0) throws and the catch clears the form.
            DT = Get_Datatable("Select ID,Name,(Select Name from Master_Section Where ID=M.Section) as Type,Isnull(Shortname,'') as Shortname From Master_Location  M Where Name='" & TreeView.SelectedNode.Text.Replace("'", "''") & "' And Section in (Select id from Master_Section Where Name='" & Sectiontxt.Text.Replace("'", "''") & "') ")
            IdStatus = False
            IDTxt.Text = DT.Rows(0).Item("ID").ToString()
            IdStatus = True
            NameTxt.Text = DT.Rows(0).Item("Name")
            Sectiontxt.Text = DT.Rows(0).Item("Type")
            Shortnametxt.Text = DT.Rows(0).Item("Shortname")
        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try
    End Sub
    ''' <summary>
    ''' Sectiontxt is left alone so that the chosen section and its tree survive a reset, and ID "0"
    ''' marks the form as a new record.
    ''' </summary>
    Sub Clear()
        IDTxt.Text = 0
        NameTxt.Text = ""
        Shortnametxt.Text = ""
    End Sub
    Private Sub MASTER_LOCATION_LoadTree(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' This handler is wired to both KeyUp and KeyDown, so one arrow key press reloads the selected
    ''' record twice.
    ''' </summary>
    Private Sub TreeView_KeyUp(sender As Object, e As KeyEventArgs) Handles TreeView.KeyUp, TreeView.KeyDown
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
        Dim SuccessFlag As Boolean = False
        ' With no record loaded (ID "0"), or when the user answers No, SuccessFlag stays False and
        ' the "Could Not Deleted" message is shown.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                SuccessFlag = Cmd_Execute("Delete From Master_Location Where ID='" & IDTxt.Text & "'")
            End If
        End If
        If SuccessFlag = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Clear()
            TreeViewLoad()
        End If
    End Sub
    Private WEditMode As Boolean = False
    ''' <summary>
    ''' Any key press resets WEditMode, and Ctrl+S, Ctrl+N and Ctrl+D run the same handlers as the
    ''' Save, New and Delete buttons.
    ''' </summary>
    Private Sub MASTER_LOCATION_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        WEditMode = False
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            If e.KeyCode = Keys.S Then Save_Click(sender, e)
            If e.KeyCode = Keys.N Then NEWPRODUCT_Click(sender, e) : NameTxt.Focus()
            If e.KeyCode = Keys.D Then BTNDELETE_Click(sender, e)
            If e.KeyCode = Keys.T Then TreeView.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Changing the section rebuilds the tree for the new section and clears the fields through
    ''' TreeViewLoad.
    ''' </summary>
    Private Sub Sectiontxt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Sectiontxt.SelectedIndexChanged
        TreeViewLoad()
    End Sub
End Class
