''' <summary>
''' Maintains the accounts in Master_Account that have AccountType 6 and Root NOSIL, showing them in
''' a tree and editing one at a time. On load it fills the Tank list from Tank_Master, sets the tree
''' icons and builds the tree from the accounts whose Parent equals NosilTypetxt. Selecting a node
''' by click, selection or key calls SupplierView, which reloads the fields by the node's text. Save
''' inserts when IDTxt is 0 and updates by ID otherwise, then rebuilds the tree, as Delete also
''' does. Ctrl shortcuts on the form reuse the button handlers, and WEditMode gates every
''' tree-driven reload.
''' </summary>
Public Class MASTER_NOSIL

    ''' <summary>
    ''' Holds the rows of the most recent SupplierView lookup.
    ''' </summary>
    Dim DT As New DataTable                 'Generel DataTable 
    Dim KeyValue As String 'For Search Purpose 
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    ''' <summary>
    ''' Set False only while SupplierView writes IDTxt, and set back to True on both the success and
    ''' the failure path.
    ''' </summary>
    Dim IdStatus As Boolean = True
    Dim ImageList As ImageList
    Dim Original As String = ""


    Dim KeyChar As String = ""
    Dim LastTChar As String = ""
    ''' <summary>
    ''' The tree handlers exit early while this is True; the form's KeyDown resets it to False.
    ''' </summary>
    Dim WEditMode As Boolean = False

    Private Sub TextKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DescriptionTxt.KeyPress
      
    End Sub

    Private Sub TName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionTxt.Leave
        Original = ""
    End Sub
    ''' <summary>
    ''' Index 0 (CIcon) is used by the "Tax" root node and index 1 (TIcon) by each account node in
    ''' TreeViewLoad.
    ''' </summary>
    Sub SetImageList()
        ImageList = New ImageList
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        TreeView.ImageList = ImageList
    End Sub
    ''' <summary>
    ''' Lists tank names in query order; Save maps the chosen name back to its ID.
    ''' </summary>
    Sub Load_Tank()
        Dim DtTemp As DataTable = General_Class.Get_Datatable("Select Name From Tank_Master")
        Tank.Items.Clear()
        For ICount As Integer = 0 To DtTemp.Rows.Count - 1 Step 1
            Tank.Items.Add(DtTemp.Rows(ICount).Item(0))
        Next
    End Sub

    Private Sub MASTER_NOSIL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Tank()
        SetImageList()
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Dim R As Boolean = False
        ' Tank.Tag receives the tank ID looked up by name, and Val(Tank.Tag) writes it into the
        ' SQL as a number.
        Tank.Tag = General_Class.SingleInteger("Select ID from Tank_Master Where Name=N'" & Replace(Tank.Text, "'", "''") & "'", False)
        ' Val gives 0 for "0", empty or non-numeric text, so these insert; "12" updates the row
        ' with ID 12.
        If Val(IDTxt.Text) = 0 Then
            ' The name goes into both Name and Child, and Parent comes from NosilTypetxt, so the
            ' row shows in TreeViewLoad only while that Parent matches.
            R = General_Class.Cmd_Execute("INSERT INTO Master_Account(Name,Root,Parent,Child,IsGroup,AccountType,Tank,TaxRate,Description ) VALUES(N'" & Replace(NameTxt.Text, "'", "''") & "',N'NOSIL',N'" & Replace(NosilTypetxt.Text, "'", "''") & "',N'" & Replace(NameTxt.Text, "'", "''") & "',N'0',N'6','" & Val(Tank.Tag) & "',N'TAX',N'" & Replace(DescriptionTxt.Text, "'", "''") & "')")
            ' Reads the new ID back as the largest ID with this name and type 6, so among
            ' duplicate names the newest row is picked.
            If R = True Then IDTxt.Text = General_Class.SingleInteger("Select Max(ID) From Master_Account Where Name=N'" & Replace(NameTxt.Text, "'", "''") & "' And AccountType=6", False)
        Else
            ' TaxRate is set on insert only; an update leaves it unchanged.
            R = General_Class.Cmd_Execute("UPDATE  Master_Account SET Name=N'" & Replace(NameTxt.Text, "'", "''") & "',Root=N'NOSIL',Parent=N'" & Replace(NosilTypetxt.Text, "'", "''") & "',Child=N'" & Replace(NameTxt.Text, "'", "''") & "',IsGroup=N'0',AccountType=N'6',Tank=N'" & Val(Tank.Tag) & "',Description=N'" & Replace(DescriptionTxt.Text, "'", "''") & "' wHERE ID='" & Val(IDTxt.Text) & "'")
        End If
        If R = True Then
            MsgBox("Stored Successfully")
            TreeViewLoad()
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds the whole tree: a single "Tax" root at Nodes(0), with every non-group type-6
    ''' account under it.
    ''' </summary>
    Sub TreeViewLoad()
        Dim DtTemp As New DataTable
        Dim DtBank As New DataTable
        TreeView.Nodes.Clear()
        Dim Child As New TreeNode
        Child.Name = "Tax"
        Child.Text = "Tax"
        Child.ImageIndex = 0
        TreeView.Nodes.Add(Child)
        DtBank = General_Class.Get_Datatable("Select Name From Master_Account Where AccountType=6  And Parent='" & Replace(NosilTypetxt.Text, "'", "''") & "' aND iSGROUP=0")
        For Count As Integer = 0 To DtBank.Rows.Count - 1 Step 1
            Dim Child1 As New TreeNode
            ' Name and Text both hold the account name, and SupplierView looks the record up by
            ' Text.
            Child1.Name = DtBank.Rows(Count).Item(0)
            Child1.Text = DtBank.Rows(Count).Item(0)
            Child1.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(Child1)
        Next
        TreeView.ExpandAll()
    End Sub
    Sub SupplierView()
        Clear()

        Try

            Dim ChildCount As Integer = 0
            Dim Sql As String = ""
            ' Selecting the "Tax" root normally matches no row, so Rows(0) throws and the Catch
            ' leaves a cleared form. With duplicate names, the first returned row is shown.
            DT = General_Class.Get_Datatable(("Select ID,Name,Parent,Description,IsNull((Select Name from Tank_Master Where M.Tank=ID),'') as Tank From Master_Account M Where Name=N'" & Replace(TreeView.SelectedNode.Text, "'", "''") & "' And AccountType=6"))
            IdStatus = False
            IDTxt.Text = DT.Rows(0)("ID").ToString
            IdStatus = True
            NameTxt.Text = DT.Rows(0)("Name")
            ' The IsNull subquery gives '' when no tank matches, which empties the combo text.
            Tank.Text = DT.Rows(0)("Tank")
            DescriptionTxt.Text = DT.Rows(0)("Description").ToString
        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try
    End Sub
    ''' <summary>
    ''' Setting IDTxt to 0 makes the next Save an insert; Tank and NosilTypetxt keep their values.
    ''' </summary>
    Sub Clear()
        IDTxt.Text = 0
        NameTxt.Text = ""
        DescriptionTxt.Text = ""
    End Sub

    Private Sub MASTER_NOSIL_LoadTree(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TreeViewLoad()
    End Sub

    Private Sub TreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        Try
            If Me.WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles both KeyDown and KeyUp, so one keystroke runs SupplierView twice.
    ''' </summary>
    Private Sub TreeView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TreeView.KeyDown, TreeView.KeyUp


        Try
            If Me.WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TreeView_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView.NodeMouseClick
        Try
            If Me.WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NEWPRODUCT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNEW.Click
        Clear()
        NameTxt.Focus()
    End Sub

    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        Dim cmd As Boolean = False
        ' Only a loaded record (ID not 0) can be deleted; answering No, or ID 0, leaves cmd False
        ' and shows the failure message.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                cmd = General_Class.Cmd_Execute("Delete From Master_Account Where ID='" & Replace(IDTxt.Text, "'", "''") & "'")
            End If
        End If
        If cmd = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!") : Exit Sub
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Clear()
            TreeViewLoad()
        End If
    End Sub

    Private Sub MASTER_NOSIL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        WEditMode = False
        ' Each shortcut passes the KeyEventArgs on as the EventArgs of the matching button
        ' handler.
        If My.Computer.Keyboard.CtrlKeyDown Then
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
