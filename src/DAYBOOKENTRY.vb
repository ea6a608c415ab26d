' Lets a user enter, view and replace the daybook rows for one date and one user number, which is
' taken from Me.Tag. Pgrid holds one row per entry: an account name whose ID is kept in the cell's
' Tag, debit, credit and narrations. Typing in the account cell filters the lookup grid dgvsearch
' from a query stored in the column's ToolTipText, and Enter or the end of the edit copies the
' chosen name and ID back. Save checks every row with ErrorCheck, then deletes the date's rows and
' inserts the grid's rows again. Loaddata then reloads the grid and locks it until Edit or Ctrl+E
' unlocks it, while the CellEditEnded flag links the end of an edit to the next Enter key.
Imports System.Data.SqlClient

Public Class DAYBOOKENTRY
    ''' <summary>
    ''' Running right edges of the columns as filled by alLoad, so al(i) is the total width of
    ''' columns 0..i; Search reads al(ColumnIndex-1) as the current column's left edge.
    ''' </summary>
    Dim al As New ArrayList
    ''' <summary>
    ''' Running total used only by alLoad; Search declares its own local h, which hides this one
    ''' there.
    ''' </summary>
    Dim h As Integer = 0
    Dim CellEditEnded As Integer = 0
    Dim Mode As String = ""
    ''' <summary>
    ''' Ctrl+S and Ctrl+D run the Save and Delete button handlers, and Ctrl+E repeats the steps of
    ''' BTNEdit_Click.
    ''' </summary>
    Private Sub DAYBOOKENTRY_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            If e.KeyCode = Keys.S Then
                BTNSave_Click(sender, e)
            End If
            If e.KeyCode = Keys.D Then
                BTNDelete_Click(sender, e)
            End If
            If e.KeyCode = Keys.E Then

                Pgrid.ReadOnly = False
                Try
                    ' The new row is the one left for typing; if there is no new row, NewRowIndex
                    ' is -1, the indexer throws, and the empty Catch leaves the current cell
                    ' unchanged.
                    Pgrid.CurrentCell = Pgrid.Rows(Pgrid.NewRowIndex).Cells(0)
                    Pgrid.Focus()
                Catch ex As Exception

                End Try

                TMessage.Text = "Please TYPE, Now"
            End If
        End If
    End Sub
    Private Sub DAYBOOKENTRY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the form's BindingContext is made at its first use, the lookup list's first DataSource in
        ' Search, and making it ends the edit of Pgrid's account cell before the list is filled; made here, it
        ' is there before the first edit.
        Dim bc As BindingContext = Me.BindingContext
    End Sub
    Private Sub DAYBOOKENTRY_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' The four widths share the space left after the row headers, with the last taking the
        ' remainder so they sum exactly to w: for w = 949, w2 = 316, w3 = w4 = 190 and w5 = 949 -
        ' 696 = 253.
        Dim w As Integer = Me.Width - (Pgrid.RowHeadersWidth) - 10
        Dim w2 As Integer = CInt(w / 3)
        Dim w3 As Integer = CInt(w / 5)
        Dim w4 As Integer = CInt(w / 5)
        Dim w5 As Integer = w - (w2 + w3 + w4)

        Pgrid.Columns("DEBITACCOUNT").Width = w2
        Pgrid.Columns(Debit.Name).Width = w3
        Pgrid.Columns(Credit.Name).Width = w4
        Pgrid.Columns("NARRATIONS").Width = w5
        Pgrid.AllowUserToAddRows = True
        ' This must follow the width settings because alLoad records them, and it only appends to
        ' al, so each call adds another set of edges.
        alLoad()
        dgvsearch.Visible = False
        AssignQuery()
        Loaddata()
        Pgrid.Focus()
        Try
            ' With AllowUserToAddRows on, row 0 exists even with no data, so focus starts in the
            ' first account cell.
            Pgrid.CurrentCell = Pgrid.Rows(0).Cells(0)
        Catch ex As Exception

        End Try
    End Sub
    Sub AssignQuery()  'Used to kep parameters for query in datagrid
        ' A non-empty ToolTipText marks a column as a lookup column for every handler below, and
        ' only DEBITACCOUNT gets one. Search swaps #values# for the typed text to make a prefix
        ' match on the name, leaving out account types 100 to 1000 and group accounts.
        DEBITACCOUNT.ToolTipText = "Select ID,Name From Master_Account Where NAME LIKE '#values#%' and accounttype NOT BETWEEN 100 AND 1000 and isgroup=0"
        ' SearchTXT is later replaced by the grid's editing TextBox, so its font is copied here
        ' first.
        dgvsearch.Font = SearchTXT.Font
    End Sub
    Sub Search(ByVal TXT As String)
        Try
            Dim DT As New DataTable
            ' Single quotes are doubled before the text goes into the query, so typing O'Ne gives
            ' LIKE 'O''Ne%'.
            Dim strquery As String = Pgrid.Columns(Pgrid.CurrentCell.ColumnIndex).ToolTipText.Replace("#values#", Replace(TXT, "'", "''"))
            DT = General_Class.Get_Datatable(strquery)

            dgvsearch.DataSource = DT
            Dim h As Integer = 0
            Dim w As Integer = 0
            Try
                ' Places the list just under the current row: with a 23-pixel header and 22-pixel
                ' rows, row index 2 gives 23 + 3 * 22 = 89.
                h = Pgrid.ColumnHeadersHeight + (Pgrid.CurrentCell.RowIndex + 1) * (Pgrid.RowTemplate.Height)
                If Pgrid.CurrentCell.ColumnIndex = 0 Then
                    w = Pgrid.RowHeadersWidth
                Else
                    ' al(ColumnIndex-1) is the total width of the earlier columns, so for column 2
                    ' with widths 316 and 190 the list starts 506 pixels past the row headers.
                    w = CInt(Pgrid.RowHeadersWidth + Val(al(Pgrid.CurrentCell.ColumnIndex - 1)))
                End If
                dgvsearch.Top = Pgrid.Top + h
                dgvsearch.Left = Pgrid.Left + w
                ' The query returns ID first and Name second, and later code reads them as
                ' Cells(0) and Cells(1).
                dgvsearch.Columns("ID").Visible = False
            Catch ex As Exception

            End Try

            ' The width is set outside the inner Try, so it is applied even when the positioning
            ' fails.
            dgvsearch.Width = Math.Round(Pgrid.Width / 3, 0)
        Catch ex As Exception

        End Try
    End Sub
    Sub alLoad()
        h = 0
        ' With widths 316, 190, 190 and 253, al becomes 316, 506, 696, 949.
        For i = 0 To Pgrid.Columns.Count - 1
            h = h + Pgrid.Columns(i).Width
            al.Add(h)
        Next
    End Sub


    Private Sub dgvInvoice_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles Pgrid.CellBeginEdit
        If Pgrid.Columns(Pgrid.CurrentCell.ColumnIndex).ToolTipText <> "" Then
            dgvsearch.Visible = True

        End If
        Mode = "Please EDIT,Now"

    End Sub


    ''' <summary>
    ''' CellEditEnded = 1 tells the next Enter in Pgrid to send a Left key.
    ''' </summary>
    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Pgrid.CellEndEdit
        ' After an edit in a lookup column, the name from dgvsearch's current row goes into the
        ' cell and its ID into Tag, with row 0 used if there is no current row. An empty list
        ' blanks both, which makes ErrorCheck flag the row.
        Try
            CellEditEnded = 1
            If Pgrid.Columns(e.ColumnIndex).ToolTipText <> "" Then


                If Not dgvsearch.RowCount = 0 Then
                    Try
                        Pgrid.CurrentCell.Value = dgvsearch.CurrentRow.Cells(1).Value
                        Pgrid.CurrentCell.Tag = dgvsearch.CurrentRow.Cells(0).Value
                    Catch ex As Exception
                        Pgrid.CurrentCell.Value = dgvsearch.Rows(0).Cells(1).Value
                        Pgrid.CurrentCell.Tag = dgvsearch.Rows(0).Cells(0).Value
                    End Try

                Else
                    Pgrid.CurrentCell.Value = ""
                    Pgrid.CurrentCell.Tag = ""
                    SendKeys.Send("{Left}")
                End If
                ' Any non-empty AccessibleDescription keeps the list on screen after the edit.
                If dgvsearch.AccessibleDescription = "" Then
                    dgvsearch.Visible = False
                End If
            End If
            ' Columns 1 and 2 are the debit and credit positions that Loadamount reads, so editing
            ' either one refreshes the totals.
            If e.ColumnIndex = 2 Or e.ColumnIndex = 1 Then
                Loadamount()
            End If

        Catch ex As Exception

        End Try


    End Sub


    Private Sub dgvInvoice_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Pgrid.CellEnter
        If Pgrid.Columns(Pgrid.CurrentCell.ColumnIndex).ToolTipText = "" Then
            dgvsearch.Visible = False
        End If
    End Sub


    Private Sub dgvInvoice_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles Pgrid.EditingControlShowing
        Try
            If Pgrid.Columns(Pgrid.CurrentCell.ColumnIndex).ToolTipText <> "" Then

                If TypeOf (e.Control) Is TextBox Then
                    ' SearchTXT is bound with Handles, so assigning the editing TextBox to it
                    ' moves its KeyDown, TextChanged and PreviewKeyDown handlers onto the cell
                    ' being typed in.
                    SearchTXT = e.Control
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SearchTXT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchTXT.KeyDown
        If e.KeyCode = Keys.Down Then
            dgvsearch.Focus()
        End If
    End Sub

    Private Sub SearchTXT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchTXT.KeyPress
    End Sub

    Public Sub txt1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchTXT.TextChanged
        Try
            If Pgrid.Columns(Pgrid.CurrentCell.ColumnIndex).ToolTipText <> "" Then

                ' Each change in the typed text runs the query again and moves the list.
                Search(SearchTXT.Text)

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' CellEditEnded is reset so the Enter that returns to Pgrid does not also send a Left key.
    ''' </summary>
    Private Sub DGVsearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvsearch.KeyDown
        ' Enter in the list writes the chosen name and ID into the current row's account cell,
        ' then hands focus back to Pgrid.
        If e.KeyCode = Keys.Enter Then
            CellEditEnded = 0
            Try
                dgvsearch.Visible = False
                Pgrid.CurrentRow.Cells(DEBITACCOUNT.Name).Value = dgvsearch.CurrentRow.Cells(1).Value
                Pgrid.CurrentRow.Cells(DEBITACCOUNT.Name).Tag = dgvsearch.CurrentRow.Cells(0).Value
                Pgrid.Focus()
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub dgv_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles Pgrid.CellMouseClick
        dgvsearch.Visible = False
    End Sub

    Function ErrorCheck() As String
        ' The last grid row is the blank new row, so Count - 2 stops before it. The first failing
        ' row's text is returned and later rows are not checked, and an empty string means every
        ' row passed.
        For I As Integer = 0 To Pgrid.Rows.Count - 2
            Try
                Pgrid.Rows(I).Cells("Debitaccount").ErrorText = ""
                Pgrid.Rows(I).Cells(Debit.Name).ErrorText = ""
                Pgrid.Rows(I).Cells(Credit.Name).ErrorText = ""
                Pgrid.Rows(I).ErrorText = ""

                ' An account is valid only when its Tag is non-zero and the cell text matches,
                ' ignoring case, the name stored for that ID. For example, "cash" with Tag 12
                ' passes if ID 12 is named "CASH".
                If Pgrid.Rows(I).Cells("DEBITACCOUNT").Value.ToString.ToLower <> General_Class.SingleString("Select Name from Master_Account Where ID='" & Val(Pgrid.Rows(I).Cells("Debitaccount").Tag) & "'").ToLower Or Val(Pgrid.Rows(I).Cells("Debitaccount").Tag) = 0 Then
                    Pgrid.Rows(I).Cells("Debitaccount").ErrorText = "Invalid " & Pgrid.Columns("debitaccount").Name
                End If

                ' A row needs a non-zero debit or a non-zero credit; either one alone passes.
                If Val(Pgrid.Rows(I).Cells(Debit.Name).Value) = 0 And Val(Pgrid.Rows(I).Cells(Credit.Name).Value) = 0 Then
                    Pgrid.Rows(I).Cells(Debit.Name).ErrorText = "Invalid " & Pgrid.Columns(Debit.Name).Name
                Else
                    Pgrid.Rows(I).Cells(Debit.Name).ErrorText = ""
                End If

                Pgrid.Rows(I).ErrorText = Pgrid.Rows(I).Cells("Debitaccount").ErrorText & Pgrid.Rows(I).Cells(Debit.Name).ErrorText
                If Not Pgrid.Rows(I).ErrorText = "" Then
                    Return Pgrid.Rows(I).ErrorText
                End If
            Catch ex As Exception
                ' Any exception while checking the row, such as an account cell with no value,
                ' marks its account as invalid.
                Pgrid.Rows(I).Cells("Debitaccount").ErrorText = "Invalid " & DEBITACCOUNT.Name
                Pgrid.Rows(I).ErrorText = Pgrid.Rows(I).Cells("Debitaccount").ErrorText
                Return Pgrid.Rows(I).ErrorText

            End Try
        Next
        Return ""
    End Function
    Function Save()
        Dim bln As Boolean = False
        If Not ErrorCheck() = "" Then
            ErrorCheck()
            Return False
        Else
            ' The save replaces the whole day: every row for this date and user is deleted, then
            ' the grid rows are inserted again with SNo 1, 2, 3…, which is the order Loaddata
            ' reads them back in.
            General_Class.Cmd_Execute("delete from Daybook_Entry where date='" & Format(TDate.Value, "yyyy-MM-dd") & "' and Username='" & Val(Me.Tag) & "'")
            For I = 0 To Pgrid.Rows.Count - 2
                ' Val turns the ID and amounts into numbers, so "12.50" is stored as 12.5 and an
                ' empty cell as 0, and quotes in the narration are doubled.
                bln = General_Class.Cmd_Execute("Insert Into Daybook_Entry(SNo,Date,Debitaccount,Debit,Credit,Narrations,Username)" & _
                             "Values('" & I + 1 & "','" & Format(TDate.Value, "yyyy-MM-dd") & "','" & Val(Pgrid.Rows(I).Cells("debitaccount").Tag) _
                             & "','" & Val(Pgrid.Rows(I).Cells(Debit.Name).Value) & "','" & Val(Pgrid.Rows(I).Cells(Credit.Name).Value) & "','" & Replace(Convert.ToString(Pgrid.Rows(I).Cells("Narrations").Value), "'", "''") _
                             & "','" & Val(Me.Tag) & "')")
                ' A failed row stops the save and says so; the grid keeps every row for another save.
                If bln = False Then MsgBox("Failed Saving") : Return False
            Next

            ' Every insert has succeeded here. With no rows bln stays False, so Save reports False
            ' and the grid is not reloaded.
            If bln = True Then
                Return True
            Else
                Return False
            End If
        End If

    End Function

    Sub Loaddata()
        Try
            Pgrid.Rows.Clear()
            ' The account name comes from a subquery on the stored ID, and a null debit or credit
            ' is read as 0.
            Dim DT As DataTable = General_Class.Get_Datatable("Select Debitaccount,(Select Name from Master_account where id=mp.debitaccount) as debitname,IsNull(Debit,0) as Debit,IsNull(Credit,0) as Credit,Narrations from Daybook_Entry mp where Date='" & Format(TDate.Value, "yyyy-MM-dd") & "' and Username='" & Val(Me.Tag) & "' Order by SNo")
            For I = 0 To DT.Rows.Count - 1
                Pgrid.Rows.Add()
                Pgrid.Rows(I).Cells("Debitaccount").Tag = DT.Rows(I)("Debitaccount")
                Pgrid.Rows(I).Cells("Debitaccount").Value = DT.Rows(I)("Debitname")
                Pgrid.Rows(I).Cells(Debit.Name).Value = Val(DT.Rows(I)("Debit"))
                Pgrid.Rows(I).Cells(Credit.Name).Value = Val(DT.Rows(I)("Credit"))
                Pgrid.Rows(I).Cells("NARRATIONS").Value = DT.Rows(I)("NARRATIONS")

            Next
            ' After loading, the cursor waits on the new row with the grid read-only, so Edit or
            ' Ctrl+E is needed before typing.
            Pgrid.CurrentCell = Pgrid.Rows(Pgrid.NewRowIndex).Cells(0)
            Pgrid.Focus()
            Pgrid.ReadOnly = True
            TMessage.Text = "Please EDIT,Now"
            Loadamount()
        Catch ex As Exception

        End Try
        ' This is set even when the load throws.
        Mode = "VIEW"
    End Sub
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Dim str_button_Name As String = sender.Name.ToString.ToUpper.Replace("BTN", "")
        ' The grid is reloaded only after a successful save, so a failed save keeps the typed rows
        ' on screen.
        If Save() = True Then
            Loaddata()
        End If
    End Sub
    Private Sub TDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.ValueChanged
        ' Changing the date reloads the grid, and unsaved rows for the old date are cleared.
        Loaddata()
    End Sub

    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Pgrid.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' In every column but 3 (narrations), Enter on an empty cell sends a Left key and
                ' clears the flag. SendKeys queues the Left key, so the grid handles it after its
                ' own response to this Enter.
                If Not Pgrid.CurrentCell.ColumnIndex = 3 Then
                    If Pgrid.CurrentCell.Value = "" Then
                        SendKeys.Send("{Left}")
                        CellEditEnded = 0
                        Exit Sub
                    End If
                End If

            End If
        Catch ex As Exception

        End Try
        ' The flag is set by CellEndEdit, so only the first Enter after an edit sends the extra
        ' Left key.
        If e.KeyCode = Keys.Enter Then
            If CellEditEnded = 1 Then
                SendKeys.Send("{Left}")
                CellEditEnded = 0
            End If
        End If


    End Sub
    Private Sub BTNEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEdit.Click
        ' Unlocks the grid and puts the cursor on the blank new row, ready for a new entry.
        Pgrid.ReadOnly = False
        Try
            Pgrid.CurrentCell = Pgrid.Rows(Pgrid.NewRowIndex).Cells(0)
            Pgrid.Focus()
        Catch ex As Exception

        End Try

        TMessage.Text = "Please TYPE, Now"

    End Sub
    Sub Loadamount()
        Try
            Dim totalCredit As Decimal = 0
            Dim totalDebit As Decimal = 0
            ' Sums by column position and skips the new row: rows with debit 100 and credit 40
            ' give LDebit 100, LCredit 40 and "2 Records Available".
            For I = 0 To Pgrid.Rows.Count - 2


                totalCredit = totalCredit + Val(Pgrid.Rows(I).Cells(2).Value)
                totalDebit = totalDebit + Val(Pgrid.Rows(I).Cells(1).Value)
            Next
            LDebit.Text = totalDebit
            LCredit.Text = totalCredit
            LStatus.Text = Pgrid.Rows.Count - 1 & " " & "Records Available"

        Catch ex As Exception

        End Try
    End Sub
    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        Dim bln As Boolean = False
        ' After confirmation, every row for this date and user is deleted, and the grid reloads
        ' only on success.
        If MsgBox("Confirm To Delete Records of " & Format(TDate.Value, "yyyy-MM-dd"), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            bln = General_Class.Cmd_Execute("delete from Daybook_Entry where date='" & Format(TDate.Value, "yyyy-MM-dd") & "' and Username='" & Val(Me.Tag) & "'")
            If bln = True Then
                MsgBox("Deleted Successfully")
                Loaddata()
            Else
                MsgBox("Failed Deletion")
            End If
        End If
    End Sub
    Private Sub BTNPrint_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint_2.Click
        Try
            General_Class.Set_PrintInfo(Me.Text, Format(TDate.Value, "dd/MM/yyyy" & Pgrid.CurrentRow.Index + 1), False, "")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SearchTXT_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles SearchTXT.PreviewKeyDown
        ' PreviewKeyDown shows the list as well as focusing it, so Down reaches it even while it
        ' is hidden.
        If e.KeyCode = Keys.Down Then
            dgvsearch.Focus()
            dgvsearch.Visible = True
        End If
    End Sub
End Class
