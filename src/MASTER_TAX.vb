' Maintains tax accounts, which are rows of Master_Account with AccountType 50. On load the form
' builds a tree with one "Tax" root node whose children are the tax account names. Selecting a
' node by click, key or selection change reloads that account into the text boxes unless WEditMode
' is True. Save inserts when the ID box reads zero and otherwise updates by ID; save and delete
' both rebuild the tree afterwards.
Imports System
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors

Public Class MASTER_TAX
    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    Dim IdStatus As Boolean = True

    Private Sub TextKeyPress(sender As Object, e As KeyPressEventArgs) Handles DescriptionTxt.KeyPress

    End Sub
    Dim ImageList As ImageList
    Dim Original As String = ""
    Dim KeyChar As String = ""
    Dim LastTChar As String = ""
    Private Sub TName_Leave(sender As Object, e As EventArgs) Handles DescriptionTxt.Leave
        Original = ""
    End Sub
    Dim WEditMode As Boolean = False
    ''' <summary>
    ''' Index 0 becomes the root node's icon and index 1 each account node's icon in TreeViewLoad.
    ''' </summary>
    Public Sub SetImageList()
        ImageList = New System.Windows.Forms.ImageList()
        ImageList.Images.Add(My.Resources.CIcon) '0
        ImageList.Images.Add(My.Resources.TIcon) '1
        TreeView.ImageList = ImageList
    End Sub


    Private Sub MASTER_TAX_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetImageList()
    End Sub

    
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Dim Status As Boolean = False
        ' Val returns 0 for empty or non-numeric text, so a form reset by Clear (ID "0") takes the
        ' insert path.
        If Val(IDTxt.Text) = 0 Then
            Status = General_Class.Cmd_Execute("INSERT INTO Master_Account(Name,Root,Parent,Child,IsGroup,AccountType,PartyType,TaxRate,Description ) VALUES(N'" & MySqlHelper.EscapeString(NameTxt.Text) & "',N'TAX',N'TAX',N'" & MySqlHelper.EscapeString(NameTxt.Text) & "',N'0',N'50',N'TAX','" & Val(RateTxt.Text) & "',N'" & MySqlHelper.EscapeString(DescriptionTxt.Text) & "')")
            If Status = True Then
                ' The new row's ID is recovered as the highest ID among tax rows with this name,
                ' so if names repeat, the most recently inserted one is shown.
                Dim NewID As DataTable = General_Class.Get_Datatable("Select MAX(ID) From Master_Account Where Name=N'" & MySqlHelper.EscapeString(NameTxt.Text) & "' And AccountType=50")
                If NewID.Rows.Count > 0 Then IDTxt.Text = NewID.Rows(0)(0).ToString
            End If
        Else
            ' The rate is stored as Val of the box text, so "12.5%" saves as 12.5 and text with no
            ' leading number saves as 0.
            Status = General_Class.Cmd_Execute("UPDATE  Master_Account SET Name=N'" & MySqlHelper.EscapeString(NameTxt.Text) & "',Root=N'TAX',Parent=N'TAX',Child=N'" & MySqlHelper.EscapeString(NameTxt.Text) & "',IsGroup=N'0',AccountType=N'50',PartyType=N'TAX',TaxRate='" & Val(RateTxt.Text) & "',Description=N'" & MySqlHelper.EscapeString(DescriptionTxt.Text) & "' wHERE ID='" & Val(IDTxt.Text) & "'")
        End If
        If Status = True Then
            MsgBox("Stored Successfully")
            TreeViewLoad()
        End If
    End Sub

    ''' <summary>
    ''' The tree is rebuilt from scratch each time, so it reflects the table after every save or
    ''' delete.
    ''' </summary>
    Sub TreeViewLoad()
        Dim Dt1 As New DataTable
        Dim Dt As New DataTable
        TreeView.Nodes.Clear()
        Dim Sup As New TreeNode
        Sup.Name = "Tax"
        Sup.Text = "Tax"
        Sup.ImageIndex = 0
        TreeView.Nodes.Add(Sup)
        Dt = General_Class.Get_Datatable("Select Name From Master_Account Where AccountType=50")

        For i As Integer = 0 To Dt.Rows.Count - 1
            Dim t As New TreeNode
            ' Node Name and Text hold only the account name, so SupplierView later finds the
            ' record by name, not by ID.
            t.Name = Dt.Rows(i)(0)
            t.Text = Dt.Rows(i)(0)
            t.ImageIndex = 1
            TreeView.Nodes(0).Nodes.Add(t)

        Next
        TreeView.ExpandAll()
    End Sub
    Public Sub SupplierView()

        Clear()
        Try
            Dim count As Integer = 0
            Dim Code As String = ""
            ' Selecting the root "Tax" node, or having no selection, normally yields no row or a
            ' null node; the resulting exception is caught below and leaves the form cleared.
            DT = General_Class.Get_Datatable("Select ID,Name,TaxRate,Description From Master_Account Where Name=N'" & MySqlHelper.EscapeString(TreeView.SelectedNode.Text) & "' And AccountType=50")
            IdStatus = False
            IDTxt.Text = DT.Rows(0)("ID").ToString
            IdStatus = True

            NameTxt.Text = DT.Rows(0)("Name")
            RateTxt.Text = DT.Rows(0)("TaxRate")

            DescriptionTxt.Text = DT.Rows(0)("Description").ToString
        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try
    End Sub
    Sub Clear()
        ' The numeric 0 is converted to the string "0", which marks the form as holding a new,
        ' unsaved account.
        IDTxt.Text = 0
        NameTxt.Text = ""
        RateTxt.Text = ""
        DescriptionTxt.Text = ""
    End Sub

    Private Sub MASTER_TAX_LoadTree(sender As Object, e As EventArgs) Handles Me.Load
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
    ''' Both KeyUp and KeyDown are handled, so a single arrow key press reloads the selected account
    ''' twice.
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
        Dim Status As Boolean = False
        ' With no account loaded, or when the user answers No, Status stays False and the failure
        ' message is shown.
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The row is deleted by ID alone, so it is removed whatever its AccountType.
                Status = General_Class.Cmd_Execute("Delete From Master_Account Where ID='" & IDTxt.Text & "'")
            End If
        End If
        If Status = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Clear()
            TreeViewLoad()
        End If
    End Sub

    Private Sub MASTER_TAX_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Any key pressed on the form turns WEditMode off, which lets tree selections load
        ' accounts again.
        WEditMode = False
        ' Ctrl+S, Ctrl+N and Ctrl+D call the same handlers as the Save, New and Delete buttons,
        ' and Ctrl+T moves focus to the tree.
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            If e.KeyCode = Keys.S Then Save_Click(sender, e)
            If e.KeyCode = Keys.N Then NEWPRODUCT_Click(sender, e) : NameTxt.Focus()
            If e.KeyCode = Keys.D Then BTNDELETE_Click(sender, e)
            If e.KeyCode = Keys.T Then TreeView.Focus()
        End If
    End Sub
End Class
