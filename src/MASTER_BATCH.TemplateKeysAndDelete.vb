' Shows a batch list in a grid and lets the user pick, add, change or delete batches from it.
' Template hides every grid column and then shows, sizes, labels and orders only those listed in
' GridAdjustment rows for the current GridName. Key handlers map Ctrl+S, Ctrl+N and Ctrl+O to the
' change, new and select buttons, Escape to cancel, and Ctrl+Delete in EDIT mode to a row delete.
' New and Select store a mode word in AccessibleDescription before running MASTER_BATCH_Shown
' again. Deletes remove the Master_BatchList record keyed by the current row's Tag, and remove the
' grid row only when Cmd_Execute reports success.
Partial Public Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Template()
        Dim i As Integer
        ' Hiding every column first means any column with no GridAdjustment row stays hidden.
        For i = 0 To DGV.ColumnCount - 1
            DGV.Columns(i).Visible = False
        Next
        Dim RowDisp As DataTable = New DataTable
        ' An empty GridName falls back to the MASTERBATCH layout.
        If GridName = "" Then GridName = "MASTERBATCH"
        ' Single quotes in GridName are doubled so the name stays inside the SQL literal; a null
        ' Visiblity reads as 'True', and rows arrive sorted by Display_At.
        RowDisp = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Replace(GridName, "'", "''") & "' Order By Display_At")
        For j As Integer = 0 To RowDisp.Rows.Count - 1
            ' Each layout row has its own Try, so a row naming a missing column or holding a bad
            ' value is skipped and the rest still apply.
            Try
                DGV.Columns(RowDisp.Rows(j).Item(0)).Width = Val(RowDisp.Rows(j).Item(1))
                DGV.Columns(RowDisp.Rows(j).Item(0)).Visible = RowDisp.Rows(j).Item(2)
                DGV.Columns(RowDisp.Rows(j).Item(0)).HeaderText = RowDisp.Rows(j).Item(3)
                DGV.Columns(RowDisp.Rows(j).Item(0)).DisplayIndex = Val(RowDisp.Rows(j).Item(4))
                DGV.Columns(RowDisp.Rows(j).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception
            End Try
        Next
        ' Sales callers hide the purchase rate, but RawMaterial is checked afterwards, so the
        ' column shows when both hold.
        If Callbatchfrom = "Sales" Then DGV.Columns("BPurchaserate").Visible = False
        Try
            If RawMaterial = True Then
                DGV.Columns("BPurchaserate").Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Control_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles BTN_CHANGE.KeyDown, BATCHTXT.KeyDown, DGV.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then
                BTN_CHANGE_Click(sender, e)
            ElseIf e.KeyCode = Keys.N Then
                BTN_New_Click(sender, e)
            ElseIf e.KeyCode = Keys.O Then
                BTN_Select_Click(sender, e)
            End If
            ' This check only runs while Ctrl is held, so deleting needs Ctrl+Delete.
            If BTN_info = "EDIT" Then
                If e.KeyCode = Keys.Delete AndAlso DGV.CurrentRow IsNot Nothing Then
                    If MsgBox("Confirm to delete it?" & DGV.CurrentRow.Cells("BatchNo").Value, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        DeleteInfo(DGV.CurrentRow.Tag)
                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
        End If
        ' The first key press after FirstStop is set leaves AccessibleDefaultActionDescription
        ' alone, and every later press clears it.
        If FirstStop = False Then
            Me.AccessibleDefaultActionDescription = ""
        End If
        FirstStop = False
    End Sub
    Public Function DeleteInfo(ByVal Id As Object) As Integer
        ' A DBNull Id returns 0 without touching the database, and a failed delete also ends with
        ' the Integer default of 0.
        If IsDBNull(Id) = True Then Return 0
        Dim Result As Boolean
        Result = Cmd_Execute("Delete from Master_BatchLIST Where ID=" & Id)
        If Result = True Then
            MsgBox("Deleted Successfully")
            DGV.Rows.RemoveAt(DGV.CurrentRow.Index)
            Return 1
        Else
        End If
    End Function
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTN_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_New.Click
        Me.AccessibleDescription = "NEW"
        MASTER_BATCH_Shown(sender, e)
        ' This runs after MASTER_BATCH_Shown, so it re-shows the purchase rate for the sales
        ' layout in NEW mode.
        If GridName = "MASTERBATCH_SALES" And Me.AccessibleDescription = "NEW" Then BPurchaserate.Visible = True
    End Sub
    Private Sub BTN_Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Select.Click
        Me.AccessibleDescription = "SELECT"
        MASTER_BATCH_Shown(sender, e)
    End Sub
    Private Sub SEARCHTXT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BATCHTXT.TextChanged
        ' While GridSearch is True, typing in BATCHTXT does not reload the list.
        If GridSearch = False Then
            LOADDATA()
        End If
    End Sub
    Private Sub MASTER_BATCH_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            DGV.Focus()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Try
            If DGV.Columns(e.ColumnIndex).Name = BPurchaserate.Name Or DGV.Columns(e.ColumnIndex).Name = BPTax.Name Then
                Try
                    Dim Rate As Decimal = Val(DGV.CurrentRow.Cells(BPurchaserate.Name).Value)
                    Dim Tax As Decimal = Val(DGV.CurrentRow.Cells(BPTax.Name).Value.ToString.Replace("%", ""))
                    ' The tax cell's "%" is stripped first; for example, rate 200 with tax "5%"
                    ' gives 200 × 0.05 + 200 = 210.
                    Dim inclrate = Rate * (Tax / 100) + Rate
                    DGV.CurrentRow.Cells(InclPurchase.Name).Value = inclrate
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' With no current row, the exception is caught and nothing happens.
    ''' </summary>
    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click, LabelControl1.Click
        Try
            If MsgBox("Confirm To Delete " & DGV.CurrentRow.Cells("BatchNo").Value, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim dell As Boolean = Cmd_Execute("Delete From Master_BatchList Where ID='" & Replace(CStr(DGV.CurrentRow.Tag), "'", "''") & "'")
                ' The grid row is removed only when Cmd_Execute returns True, so a failed delete
                ' leaves the list as it was.
                If dell = True Then DGV.Rows.RemoveAt(DGV.CurrentRow.Index)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
