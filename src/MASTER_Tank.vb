''' <summary>
''' Maintains tank records in the Tank_Master table: a tree lists every tank name under a single
''' "Tank" root, and choosing a node loads that tank's row into the edit boxes. Save inserts or
''' updates, and delete removes a record by ID, after which the tree is rebuilt. IDTxt carries the
''' record state, where 0 means a new record and any other value is an existing ID. Ctrl shortcuts
''' on the form route to the same button handlers. WEditMode gates the tree handlers so they do not
''' reload the fields.
''' </summary>
Public Class MASTER_Tank
    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    Dim IdStatus As Boolean = True
    Dim ImageList As ImageList
    Dim Original As String = ""
    Dim KeyChar As String = ""
    Dim LastTChar As String = ""
    Dim WEditMode As Boolean = False

    Private Sub TextKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DescriptionTxt.KeyPress
    End Sub

    ''' <summary>
    ''' Leaving the description box resets Original to empty.
    ''' </summary>
    Private Sub TName_Leave(sender As Object, e As System.EventArgs) Handles DescriptionTxt.Leave
        Original = ""
    End Sub

    ''' <summary>
    ''' Image index 0 is the root icon and index 1 is the tank icon, matching the ImageIndex values
    ''' set in TreeViewLoad.
    ''' </summary>
    Sub SetImageList()
        ImageList = New ImageList
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        TreeView.ImageList = ImageList
    End Sub
    Private Sub MASTER_Tank_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Call SetImageList()
    End Sub
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim Value As Boolean = False

        ' Val returns 0 for "0", for an empty box or for non-numeric text, so these all insert. A
        ' value such as "12" updates the row with ID 12.
        If Val(IDTxt.Text) = 0 Then
            ' Each ' in the input is doubled so it stays inside the SQL literal. Only Name and
            ' Description use the N prefix for Unicode text.
            Value = Cmd_Execute("INSERT INTO Tank_Master(Name,Capacity,OilTYPE,Description ) VALUES(N'" & Replace(NameTxt.Text, "'", "''") & "','" & Replace(RateTxt.Text, "'", "''") & "','" & Replace(OILType.Text, "'", "''") & "',N'" & Replace(DescriptionTxt.Text, "'", "''") & "')")
        Else
            Value = Cmd_Execute("UPDATE  Tank_Master SET Name=N'" & Replace(NameTxt.Text, "'", "''") & "',Capacity='" & Replace(RateTxt.Text, "'", "''") & "',OilTYPE='" & Replace(OILType.Text, "'", "''") & "',Description=N'" & Replace(DescriptionTxt.Text, "'", "''") & "' wHERE ID='" & Val(IDTxt.Text) & "'")
        End If
        ' Cmd_Execute's Boolean result decides success. On success the tree reload also clears the
        ' fields.
        If Value = True Then
            MsgBox("Stored Successfully")
            Call TreeViewLoad()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole tree and clears the edit fields first, so any unsaved input is discarded.
    ''' </summary>
    Sub TreeViewLoad()
        Call Clear()
        Dim DT1 As New DataTable
        Dim DT2 As New DataTable
        TreeView.Nodes.Clear()
        Dim RootNode As New TreeNode
        RootNode.Name = "Tank"
        RootNode.Text = "Tank"
        RootNode.ImageIndex = 0
        TreeView.Nodes.Add(RootNode)

        DT2 = Get_Datatable("Select Name From Tank_Master")
        For J = 0 To DT2.Rows.Count - 1
            Dim TankNode As New TreeNode
            ' The node's Text holds the tank name, and SupplierView uses it for the lookup. If two
            ' tanks share a name, the first returned row is shown.
            TankNode.Name = DT2.Rows(J)(0)
            TankNode.Text = DT2.Rows(J)(0)
            TankNode.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(TankNode)
        Next
        TreeView.ExpandAll()
    End Sub
    ''' <summary>
    ''' Selecting the root "Tank" usually returns no rows, so Rows(0) throws and the catch leaves
    ''' the fields cleared.
    ''' </summary>
    Sub SupplierView()
        Call Clear()
        Try
            Dim PartyCat As Integer = 0
            Dim PP As String = ""
            DT = Get_Datatable("Select ID,Name,Capacity,Description,OILType From Tank_Master Where Name=N'" & Replace(TreeView.SelectedNode.Text, "'", "''") & "' ")
            ' IdStatus is False only while IDTxt is being set and is restored to True in the catch
            ' path too.
            IdStatus = False
            IDTxt.Text = DT.Rows(0).Item("ID").ToString
            IdStatus = True

            NameTxt.Text = DT.Rows(0)("Name")
            RateTxt.Text = DT.Rows(0).Item("Capacity")
            OILType.Text = DT.Rows(0).Item("OILType")
            ' ToString turns a DBNull description into an empty string, while the other columns
            ' are assigned directly.
            DescriptionTxt.Text = DT.Rows(0).Item("Description").ToString
        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try
    End Sub
    Sub Clear()
        ' Setting the ID to 0 makes the next save an insert and makes delete do nothing.
        IDTxt.Text = 0
        NameTxt.Text = ""
        RateTxt.Text = ""
        OILType.Text = ""
        DescriptionTxt.Text = ""
    End Sub


    Private Sub MASTER_Tank_LoadTree(sender As System.Object, e As System.EventArgs) Handles Me.Load
        TreeViewLoad()
    End Sub

    Private Sub TreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        Try
            ' While WEditMode is True, selection changes leave the fields untouched. Any key press
            ' on the form resets it to False.
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This handler is wired to both KeyDown and KeyUp, so one arrow press reloads the record
    ''' twice.
    ''' </summary>
    Private Sub TreeView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TreeView.KeyDown, TreeView.KeyUp
        Try
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TreeView_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView.NodeMouseClick
        Try
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub NEWPRODUCT_Click(sender As Object, e As EventArgs) Handles BTNNEW.Click
        Call Clear()
        NameTxt.Focus()
    End Sub

    Private Sub BTNDELETE_Click(sender As Object, e As EventArgs) Handles BTNDELETE.Click
        Dim Value As Boolean = False

        ' If the ID is 0 or the user answers No, Value stays False and the failure message is
        ' shown.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " " & "Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Value = Cmd_Execute("Delete From Tank_Master Where ID='" & IDTxt.Text & "'")
            End If
        End If
        If Value = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Call Clear()
            Call TreeViewLoad()
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+S saves, Ctrl+N starts a new record, Ctrl+D deletes and Ctrl+T focuses the tree.
    ''' </summary>
    Private Sub MASTER_Tank_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        WEditMode = False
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
