' Maintains Master_Style rows belonging to the category held in the public type field. A tree
' shows type as its root with one child per style name. Picking a node loads that row's ID, Name
' and Description into the text boxes. Save, Delete and New (also Ctrl+S, Ctrl+D, Ctrl+N) write
' through General_Class and then rebuild the tree. The caller must set type before Load, because
' the tree query and every insert or update filter on it.
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Data
Imports System.Object
Public Class MASTER_Style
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
    ''' <summary>
    ''' Category that scopes every query; its value also becomes the root node's name and text.
    ''' </summary>
    Public type As String = ""
    ''' <summary>
    ''' While True, tree selection, keys and clicks no longer load records; any key reaching the
    ''' form's KeyDown resets it to False.
    ''' </summary>
    Dim WEditMode As Boolean = False
    Private Sub TName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionTxt.Leave
        Original = ""
    End Sub

    Public Sub SetImageList()
        ImageList = New ImageList

        ' Image order matters: TreeViewLoad uses index 0 for the root node and index 1 for style
        ' nodes.
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)

        TreeView.ImageList = ImageList
    End Sub

    Private Sub MASTER_Style_Load(sender As Object, e As EventArgs) Handles MyBase.Load
       
        SetImageList()
    End Sub

    Private Sub Save_Click(sender As System.Object, e As System.EventArgs) Handles BTNSave.Click
        Dim cmdExcute As Boolean = False

        ' Val turns empty or non-numeric text into 0, which means insert; text such as "12"
        ' updates the row with ID '12'.
        If Val(IDTxt.Text) = 0 Then
            ' Doubling single quotes keeps user text inside the SQL string literals; only Name
            ' gets the N Unicode prefix.
            cmdExcute = General_Class.Cmd_Execute("INSERT INTO Master_Style(Name,Description,Type ) VALUES(N'" & NameTxt.Text.Replace("'", "''") & "','" & DescriptionTxt.Text.Replace("'", "''") & "','" & type.Replace("'", "''") & "')")
        Else
            cmdExcute = General_Class.Cmd_Execute("UPDATE  Master_Style SET Name=N'" & NameTxt.Text.Replace("'", "''") & "',Description='" & DescriptionTxt.Text.Replace("'", "''") & "',Type='" & type.Replace("'", "''") & "' wHERE ID='" & Val(IDTxt.Text) & "'")

        End If

        If cmdExcute = True Then
            MsgBox("Stored Successfully")
            ' Resets the fields to the new-record state and reloads the tree so a new or renamed
            ' style appears.
            NEWPRODUCT_Click(sender, e)
            TreeViewLoad()
        End If
    End Sub

    Sub TreeViewLoad()
        Dim DT As New DataTable
        Dim STDT As New DataTable
        Dim STNode As TreeNode = Nothing
        TreeView.Nodes.Clear()
        Dim RootNode As New TreeNode
        RootNode.Name = type
        RootNode.Text = type
        RootNode.ImageIndex = 0
        TreeView.Nodes.Add(RootNode)
        ' Nodes carry only the name, so two styles with the same name under one type show twice,
        ' and SupplierView loads whichever row comes first.
        STDT = General_Class.Get_Datatable("Select Name From Master_Style WHERE Type='" & type.Replace("'", "''") & "'")
        For ST As Integer = 0 To STDT.Rows.Count - 1
            STNode = New TreeNode
            STNode.Name = STDT.Rows(ST)(0)
            STNode.Text = STDT.Rows(ST)(0)
            STNode.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(STNode)

        Next
        TreeView.ExpandAll()
    End Sub

    Public Sub SupplierView()
        Dim index As Integer = 0
        Dim tableName As String = ""
        Clear()
        Try


            ' Looks a row up by node text plus type; for the root node no row usually matches, so
            ' Rows(0) throws and the Catch clears the form.
            DT = General_Class.Get_Datatable("Select ID,Name,Description From Master_Style Where Name='" & TreeView.SelectedNode.Text.Replace("'", "''") & "' And Type='" & type.Replace("'", "''") & "'")

            IdStatus = False
            IDTxt.Text = DT.Rows(0).Item("ID").ToString()
            IdStatus = True

            NameTxt.Text = DT.Rows(0).Item("Name")
            DescriptionTxt.Text = DT.Rows(0).Item("Description").ToString()
        Catch ex As Exception
            Clear()
            IdStatus = True

        End Try
    End Sub
    Sub Clear()
        ' An ID of 0 marks the form as a new record for Save and makes Delete skip the query.
        IDTxt.Text = 0
        NameTxt.Text = ""
        DescriptionTxt.Text = ""

    End Sub
    ''' <summary>
    ''' Runs alongside MASTER_Style_Load on the same Load event, which fills the image list this
    ''' tree uses.
    ''' </summary>
    Private Sub MASTER_Style_LoadTree(sender As Object, e As EventArgs) Handles MyBase.Load
        TreeViewLoad()
    End Sub

    Private Sub TreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        Try
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles both KeyDown and KeyUp, so each key press reloads the selected node's record twice.
    ''' </summary>
    Private Sub TreeView_KeyUp(sender As Object, e As KeyEventArgs) Handles TreeView.KeyDown, TreeView.KeyUp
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
    Private Sub NEWPRODUCT_Click(sender As System.Object, e As System.EventArgs) Handles BTNNEW.Click
        Clear()
        NameTxt.Focus()
    End Sub

    Private Sub BTNDELETE_Click(sender As System.Object, e As System.EventArgs) Handles BTNDELETE.Click
        Dim CmdExcute As Boolean = False
        ' Declining the prompt or having no loaded ID leaves CmdExcute False, so the "Could Not
        ' Deleted" message still appears.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                CmdExcute = General_Class.Cmd_Execute("Delete From Master_Style Where ID='" & IDTxt.Text & "'")
            End If
        End If

        If CmdExcute = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Clear()
            TreeViewLoad()
        End If
    End Sub

    Private Sub MASTER_Style_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+T moves focus to the tree so keyboard navigation can continue there.
        WEditMode = False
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
