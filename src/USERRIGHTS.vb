''' <summary>
''' Lets an administrator pick a user type and edit which menu entries it may open in the current
''' company, shown as a checkbox tree of MENU_SETTINGS rows. Choosing a type runs LOADTREE, which
''' builds the tree, and then LOADUSERRIGHTS, which ticks the granted nodes. ATS and ALTree are
''' filled together, one entry per menu row, so the same index gives a report id and its node. OK
''' rewrites that type's User_Rights rows from the ticked nodes. A context menu on some nodes
''' renames a menu header.
''' </summary>
Public Class USERRIGHTS
    Dim STRURL As String = ""
    Private ALTree As ArrayList
    Private ATS As ArrayList
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_CANCEL.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills the user-type list with every name in master_userrights; any failure is shown in a
    ''' message box and leaves the list partly filled.
    ''' </summary>
    Private Sub USERRIGHTS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            TXTUSERTYPE.Items.Clear()
            Dim DTGRID As New DataTable
            DTGRID = Get_Datatable("select Name from master_userrights")
            For cnt As Integer = 0 To DTGRID.Rows.Count - 1
                TXTUSERTYPE.Items.Add(DTGRID.Rows(cnt)(0))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Both lists are recreated together so their indexes stay aligned; LOADUSERRIGHTS depends on
    ''' this and must run after it.
    ''' </summary>
    Sub LOADTREE()
        ATS = New ArrayList
        TreeView1.Nodes.Clear()
        TreeView1.CheckBoxes = True
        ALTree = New ArrayList
        AddData("")
    End Sub
    Sub AddData(ByVal RS As String)
        Dim DTMENU As DataTable
        Dim i As Integer
        ' Rows are read in order of id length, from 1 to 200 characters, so a parent id such as
        ' "A_B" is always loaded before its child "A_B_C" and can be found in ATS. Ids longer than
        ' 200 characters are never loaded.
        For cnt As Integer = 1 To 200
            DTMENU = New DataTable
            i = 0
            DTMENU = Get_Datatable("SELECT ID,upper(REPORTID) as ReportID,HEADERTEXT,CLICK FROM MENU_SETTINGS WHERE LEN(REPORTID)= " & cnt & "  ORDER BY REPORTID")
            For i = 0 To DTMENU.Rows.Count - 1
                Dim Full As String = DTMENU.Rows(i)("REPORTID")
                Dim name() As String = Full.Split("_")
                Dim namess As String = ""

                ' An id with no "_" is a top-level entry; its parent key is the id itself, which
                ' is normally not yet in ATS, so the node goes to the root.
                If name.Length = 1 Then
                    namess = Full
                Else
                    ' The parent id is the full id minus its last "_" segment. For "A_B_C", the
                    ' last segment is 1 long, PrefixLength = 5 - 1 = 4, and the parent is
                    ' Substring(0, 3) = "A_B".
                    Dim SS As Integer = name(name.Length - 1).Length
                    Dim PrefixLength As Integer = Full.Length - SS
                    namess = Full.Substring(0, PrefixLength - 1)
                End If
                Dim TN As New TreeNode
                TN.Name = Full
                TN.Text = DTMENU.Rows(i)("HEADERTEXT")
                TN.Tag = DTMENU.Rows(i)("ID")
                TN.ToolTipText = DTMENU.Rows(i)("REPORTID")
                ' Val turns an empty or non-numeric CLICK into 0; only -1 gives the node the
                ' rename menu.
                Dim CLICK As Integer = Val(DTMENU.Rows(i)("CLICK"))
                If CLICK = -1 Then
                    TN.ContextMenuStrip = ContextMenuStrip1
                End If
                ' When the parent id was already loaded, the node is nested under it. Otherwise it
                ' is added at the root, so "A_B" with no "A" row becomes a top-level node.
                If ATS.Contains(namess) Then
                    ' Find searches all levels by node Name, which holds the full id, and the
                    ' first match is used.
                    Dim PARENTS() As TreeNode = TreeView1.Nodes.Find(namess, True)

                    If PARENTS.Length > 0 Then
                        PARENTS(0).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 0 Then
                        TreeView1.Nodes(name(0)).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 1 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 2 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(namess).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 3 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(name(0) & "_" & name(1) & "_" & name(2)).Nodes(namess).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 4 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(name(0) & "_" & name(1) & "_" & name(2)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3)).Nodes(namess).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 5 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(name(0) & "_" & name(1) & "_" & name(2)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4)).Nodes(namess).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 6 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(name(0) & "_" & name(1) & "_" & name(2)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5)).Nodes(namess).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 7 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(name(0) & "_" & name(1) & "_" & name(2)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5) & "_" & name(6)).Nodes(namess).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 8 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(name(0) & "_" & name(1) & "_" & name(2)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5) & "_" & name(6)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5) & "_" & name(6) & "_" & name(7)).Nodes(namess).Nodes.Add(TN)
                    ElseIf name.Length - 2 = 9 Then
                        TreeView1.Nodes(name(0)).Nodes(name(0) & "_" & name(1)).Nodes(name(0) & "_" & name(1) & "_" & name(2)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5) & "_" & name(6)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5) & "_" & name(6) & "_" & name(7)).Nodes(name(0) & "_" & name(1) & "_" & name(2) & "_" & name(3) & "_" & name(4) & "_" & name(5) & "_" & name(6) & "_" & name(7) & "_" & name(8)).Nodes(namess).Nodes.Add(TN)

                    End If
                    ' Each row adds one id to ATS and one node to ALTree, so ATS index i is the id
                    ' of ALTree node i.
                    ATS.Add(Full)
                Else
                    TreeView1.Nodes.Add(TN)
                    ATS.Add(Full)
                End If
                ALTree.Add(TN)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Ticks the node of each right stored for the selected user type and company; a stored id with
    ''' no node in the tree is skipped.
    ''' </summary>
    Sub LOADUSERRIGHTS()
        Dim DTUS As New DataTable
        Dim POS As Integer = 0
        ' The user type's database id is kept in the Tag and reused by the delete and insert in
        ' BTN_OK_Click.
        TXTUSERTYPE.Tag = SingleInteger("Select id from Master_UserRights Where Name= '" & TXTUSERTYPE.Text.Replace("'", "''") & "'", False)
        ' User_Rights holds the numeric MENU_SETTINGS ID, so the subquery maps it back to the
        ' upper-cased REPORTID, which matches the ids AddData put in ATS.
        DTUS = Get_Datatable("SELECT REPORTID,(SELECT UPPER(REPORTID) FROM Menu_Settings WHERE ID =UR.REPORTID ) AS NAME  FROM USER_RIGHTS UR WHERE USERTYPE='" & TXTUSERTYPE.Tag & "' And Company='" & Val(MAINFORM.CompanyName.Tag) & "' ORDER BY REPORTID")
        For i2 As Integer = 0 To DTUS.Rows.Count - 1
            If ATS.Contains(DTUS.Rows(i2)(1)) Then
                POS = ATS.IndexOf(DTUS.Rows(i2)(1))
                ALTree.Item(POS).CHECKED = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' ALTree stays Nothing until a user type has been chosen, so OK does nothing before then.
    ''' </summary>
    Private Sub BTN_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_OK.Click
        If ALTree Is Nothing Then
            MsgBox("Select User Type")
            Exit Sub
        End If
        Dim EXEC As Boolean = False
        TXTUSERTYPE.Tag = SingleInteger("Select id from Master_UserRights Where Name= '" & TXTUSERTYPE.Text.Replace("'", "''") & "'", False)
        ' All rights for this type and company are deleted, then one row is inserted per ticked
        ' node. If the delete returns false, the inserts still run but no success message appears.
        EXEC = Cmd_Execute("DELETE FROM User_Rights WHERE USERTYPE='" & TXTUSERTYPE.Tag & "' And Company='" & Val(MAINFORM.CompanyName.Tag) & "'")
        For i2 As Integer = 0 To ALTree.Count - 1
            If ALTree.Item(i2).CHECKED = True Then
                ' REPORTID receives the node Tag (the MENU_SETTINGS ID) and REPORT_ID receives the
                ' node Name (the upper-cased id).
                EXEC = EXEC And Cmd_Execute("INSERT INTO User_Rights(USERTYPE,REPORTID,REPORT_ID,Company)VALUES('" & TXTUSERTYPE.Tag & "','" & ALTree.Item(i2).TAG & "','" & ALTree.Item(i2).NAME & "','" & Val(MAINFORM.CompanyName.Tag) & "')")
            End If
        Next
        ' EXEC is true only when the delete and every insert that was run succeeded.
        If EXEC Then
            MsgBox("Stored successfully")
        End If

    End Sub

    ''' <summary>
    ''' Renames the header of the selected node. It relies on AfterSelect and the right-click
    ''' handler having put that node's text and raw id into REPORTID.
    ''' </summary>
    Private Sub RenameToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RenameToolStripMenuItem.Click
        Try
            Dim RID As String = REPORTID.Tag
            Dim REPLACEWORD As String = REPORTID.Text
            Dim NEWNAME As String = InputBox(REPLACEWORD & " Replacing Word?", RID)
            ' Cancelling the InputBox returns an empty string, so it fails this check and stops
            ' here.
            If (NEWNAME.Replace(" ", "") = "" Or IsNumeric(NEWNAME)) Then  'If newname is blank or a number
                MsgBox("Invalid Name")
                Exit Sub
            End If
            If MsgBox("Confirm To Replace " & NEWNAME & " for " & REPLACEWORD & "", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The N prefix keeps Unicode header text; the row is matched on the raw id kept
                ' from the node's tooltip.
                Dim EXEC As Boolean = Cmd_Execute("Update Menu_Settings set HEADERTEXT=N'" & NEWNAME.Replace("'", "''") & "' Where ReportID='" & RID.Replace("'", "''") & "'")
                If EXEC Then
                    MsgBox("Updated Successfully")
                    ' The tree text changes only after a successful update, so the screen matches
                    ' the stored value.
                    TreeView1.SelectedNode.Text = NEWNAME
                End If
            Else
                MsgBox("Process Cancelled")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the node's visible text and raw id into REPORTID for the rename handler; errors here
    ''' are ignored.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Try
            REPORTID.Text = TreeView1.SelectedNode.Text
            REPORTID.Tag = TreeView1.SelectedNode.ToolTipText
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Selecting the node on right-click makes the context menu and rename act on the clicked node,
    ''' not on the node selected earlier.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        If e.Button = MouseButtons.Right Then
            TreeView1.SelectedNode = e.Node
        End If
    End Sub

    Private Sub DuplicateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DuplicateToolStripMenuItem.Click

    End Sub

    Private Sub TXTUSERTYPE_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each change of user type rebuilds the tree from scratch, which clears earlier ticks, and
    ''' then ticks the new type's stored rights.
    ''' </summary>
    Private Sub TXTUSERTYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TXTUSERTYPE.SelectedIndexChanged
        Call LOADTREE()
        Call LOADUSERRIGHTS()
    End Sub
End Class
