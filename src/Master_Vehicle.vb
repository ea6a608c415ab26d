' Keeps vehicle records as rows in Master_Account, marked by AccountType 7 and PartyType VEHICLE,
' with the owner name stored in Shortname. TreeViewLoad lists the vehicles whose Shortname matches
' the owner box. Picking a tree node runs SupplierView, which loads that row's ID into idtxt and
' its name into NameTxt. Save and delete then act on idtxt: zero means a new record, any other
' value is the row to update or remove. After each successful change the form is cleared and the
' tree is rebuilt.
Imports System
Imports System.Data
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.Threading.Thread
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Public Class Master_Vehicle

    Dim DT As New DataTable
    Dim KeyValue As String
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim PGridRowIndex As Integer = 0
    Dim IdStatus As Boolean = True
    Dim ImageList As ImageList
    Private Original As String = ""
    Private KeyChar As String = ""
    Private LastTChar As String = ""
    ''' <summary>
    ''' Zero means no row is loaded, so Save inserts and Delete refuses. SupplierView sets it to the
    ''' selected row's ID.
    ''' </summary>
    Private idtxt As Integer = 0
    ''' <summary>
    ''' While True, the three tree handlers skip reloading the selection. The form's KeyDown sets it
    ''' back to False.
    ''' </summary>
    Private WEditMode As Boolean = False


    Public Sub SetImageList()
        ImageList = New ImageList
        ' Index 0 is CIcon and index 1 is TIcon. TreeViewLoad leaves every node on index 1.
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        TreeView.ImageList = ImageList

    End Sub

    Private Sub Master_Vehicle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetImageList()
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click

        Dim st As Boolean = False
        If Val(idtxt) = 0 Then
            ' Each apostrophe is doubled, so a name like O'Neil is sent as O''Neil and stays
            ' inside its N'...' literal. The name is written to both Name and Child, Root and
            ' Parent are fixed to VEHICLE, and the owner goes into Shortname.
            st = General_Class.Cmd_Execute("INSERT INTO Master_Account(Name,Root,Parent,Child,IsGroup,AccountType,PartyType,Shortname ) VALUES(N'" + NameTxt.Text.Replace("'", "''") + "',N'VEHICLE',N'VEHICLE',N'" + NameTxt.Text.Replace("'", "''") + "',N'0',N'7',N'VEHICLE',N'" + Ownernametxt.Text.Replace("'", "''") + "')")
        Else
            st = General_Class.Cmd_Execute("UPDATE  Master_Account SET Name=N'" + NameTxt.Text.Replace("'", "''") + "',Root=N'VEHICLE',Parent=N'VEHICLE',Child=N'" + NameTxt.Text.Replace("'", "''") + "',IsGroup=N'0',AccountType=N'7',PartyType=N'VEHICLE',Shortname=N'" + Ownernametxt.Text.Replace("'", "''") + "' wHERE ID='" & Val(idtxt) & "'")
        End If
        If st = True Then
            ' Clear resets idtxt to 0, so the next save inserts a new row. It leaves Ownernametxt
            ' alone, so the reload below lists the same owner's vehicles.
            Clear()
            MsgBox("Stored Successfully")
            TreeViewLoad()
        End If
    End Sub
    Public Sub TreeViewLoad()
        Dim DT As New DataTable
        Dim ds As New DataTable
        TreeView.Nodes.Clear()
        ' Only non-group rows with AccountType 7 whose Shortname equals the current owner text are
        ' listed.
        ds = General_Class.Get_Datatable("Select Name From Master_Account Where AccountType=7  And Shortname=N'" & Ownernametxt.Text.Replace("'", "''") & "' aND iSGROUP=0")
        For i As Integer = 0 To ds.Rows.Count - 1
            Dim node As New TreeNode
            node.ImageIndex = 0
            ' The node text is the account name, and SupplierView looks the row up again by that
            ' text.
            node.Name = ds.Rows(i)(0)
            node.Text = ds.Rows(i)(0)
            node.ImageIndex = 1
            TreeView.Nodes.Add(node)
        Next
        TreeView.ExpandAll()
    End Sub
    Public Sub SupplierView()
        Clear()
        Try
            Dim RowIndex As Integer = 0
            Dim Catname As String = ""
            ' The row is found by name rather than by ID, so when two vehicles share a name the
            ' first row returned is loaded. If no node is selected or no row matches, the catch
            ' clears the form.
            DT = General_Class.Get_Datatable("Select ID,Name From Master_Account Where Name='" & TreeView.SelectedNode.Text.Replace("'", "''") & "' And AccountType=7")
            IdStatus = False
            ' The ID string is converted implicitly to the Integer field.
            idtxt = DT.Rows(0).Item("ID").ToString
            IdStatus = True
            NameTxt.Text = DT.Rows(0).Item("Name")

        Catch ex As Exception
            Clear()
            IdStatus = True
        End Try
    End Sub
    Public Sub Clear()
        idtxt = 0
        NameTxt.Text = ""
    End Sub

    Private Sub Master_Vehicle_LoadTree(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TreeViewLoad()
    End Sub

    Private Sub TreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        Try
            ' AfterSelect, KeyUp and NodeMouseClick can all fire for one selection. Each simply
            ' re-runs the same lookup.
            If WEditMode = True Then Exit Sub
            SupplierView()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TreeView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TreeView.KeyUp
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

    Private Sub NEWPRODUCT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNEW.Click
        Clear()
        NameTxt.Focus()
    End Sub

    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        Dim Status As Boolean = False
        ' With no row loaded, or when the user answers No, Status stays False and the failure
        ' message is shown.
        If idtxt <> 0 Then
            If MsgBox(NameTxt.Text + " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Status = General_Class.Cmd_Execute("Delete From Master_Account Where ID='" & idtxt & "'")
            End If
        End If
        If Status = False Then
            MsgBox(NameTxt.Text + " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text + " Deleted!")
            Clear()
            TreeViewLoad()
        End If
    End Sub

    Private Sub Master_Vehicle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        WEditMode = False
        ' Ctrl+S saves, Ctrl+N starts a new record, Ctrl+D deletes and Ctrl+T focuses the tree, by
        ' calling the button handlers directly.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then Save_Click(sender, e)
            If e.KeyCode = Keys.N Then NEWPRODUCT_Click(sender, e) : NameTxt.Focus()


            If e.KeyCode = Keys.D Then BTNDELETE_Click(sender, e)
            If e.KeyCode = Keys.T Then TreeView.Focus()

        End If
    End Sub

End Class
