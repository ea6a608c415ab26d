''' <summary>
''' A lookup dialog that runs a query template read from the form's AccessibleDescription, putting
''' the typed text at "#values#", and shows the rows in DGV. Typing reruns the query. Arrow keys,
''' clicks and grid keys copy the current row's first cell into TXTNAME, and KEYDN is raised around
''' those writes so TextChanged does not requery. Key presses made with Shift held toggle that
''' first-cell value in MulList, and the "select" column is ticked for those values when the grid
''' reloads. OK stores MulList as a quoted list in TXTNAME.Tag, and Enter sets DialogResult OK.
''' </summary>
Public Class REPORT_SEARCH_DIALOG
    ''' <summary>
    ''' True while a handler writes TXTNAME itself, so TextChanged skips the query and the grid is
    ''' not refiltered under the cursor.
    ''' </summary>
    Dim KEYDN As Boolean = False
    Dim COLUMN As String = "", TABLENAME As String = "", CONDITION As String = "", QRY As String = ""
    Public REPORTID As String = ""
    Dim Query As String = ""
    Dim spc As Integer = 0
    ''' <summary>
    ''' Holds the first-cell values picked with Shift; the add path checks Contains first, so a
    ''' value is held at most once.
    ''' </summary>
    Dim MulList As New ArrayList
    Private Sub TXTNAME_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXTNAME.TextChanged

        If KEYDN = False Then

            ' Quotes are doubled, so typing O'Neil puts O''Neil into the template's literal.
            QRY = Query.Replace("#values#", TXTNAME.Text.Replace("'", "''"))
            Using DT As DataTable = Get_Datatable(QRY)

                ' On a Nothing table the grid keeps its previous rows.
                If DT Is Nothing Then Exit Sub

                DGV.DataSource = ASSIGN_MULTISELECT(DT)
            End Using

        End If
        ' This fails silently when the grid has no columns; under Fill mode it gives column 0 a
        ' larger share of the width.
        Try
            DGV.Columns(0).FillWeight = 200
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works in place on the given table: each row whose first value is in MulList gets 1 in
    ''' "select". An empty MulList, or a table without that column, is returned unchanged.
    ''' </summary>
    Public Function ASSIGN_MULTISELECT(DT As DataTable) As DataTable
        If MulList.Count <> 0 Then
            If DT.Columns.Contains("select") Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    If MulList.Contains(DT.Rows(i).Item(0)) Then
                        DT.Rows(i).Item("select") = 1
                    End If
                Next
            End If

        End If
        Return DT
    End Function

    Private Sub TXTNAME_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TXTNAME.KeyDown
        Try
            ' The live Shift state is read, so any key pressed with Shift held toggles the current
            ' row, arrows included, before the move below.
            If My.Computer.Keyboard.ShiftKeyDown Then

                If Not (MulList.Contains(DGV.CurrentRow.Cells(0).Value)) Then
                    MulList.Add(DGV.CurrentRow.Cells(0).Value)

                    If DGV.Columns.Contains("select") Then
                        DGV.CurrentRow.Cells("select").Value = True
                    End If

                Else
                    MulList.Remove(DGV.CurrentRow.Cells(0).Value)
                    DGV.CurrentRow.Cells("select").Value = False
                End If

            End If

            Litems.Text = CStr(MulList.Count) & " Items added (Shift)"
        Catch ex As Exception

        End Try

        KEYDN = True
        Try
            ' With no current row, the first visible cell among the first three of row 0 becomes
            ' current; if none is visible the handler leaves early. With no rows, Rows(0) throws
            ' into the outer Catch.
            If DGV.CurrentRow Is Nothing Then
                If DGV.Rows(0).Cells(0).Visible Then
                    DGV.CurrentCell = DGV.Rows(0).Cells(0)
                ElseIf DGV.Rows(0).Cells(1).Visible Then
                    DGV.CurrentCell = DGV.Rows(0).Cells(1)
                ElseIf DGV.Rows(0).Cells(2).Visible Then
                    DGV.CurrentCell = DGV.Rows(0).Cells(2)


                Else

                    KEYDN = False
                    Exit Sub
                End If
            End If

            Dim fchng As Boolean = False


            If (e.KeyCode = Keys.Down) Then

                ' Down stops at the last row: with 5 rows and index 4, 4+1 equals RowCount, so
                ' nothing moves.
                If (DGV.CurrentRow.Index + 1) <> DGV.RowCount Then
                    DGV.CurrentCell = DGV.Rows(DGV.CurrentRow.Index + 1).Cells(DGV.CurrentCell.ColumnIndex)
                    fchng = True
                End If

            ElseIf (e.KeyCode = Keys.Up) Then
                If DGV.CurrentRow.Index <> 0 Then
                    DGV.CurrentCell = DGV.Rows(DGV.CurrentRow.Index - 1).Cells(DGV.CurrentCell.ColumnIndex)
                    fchng = True
                End If
            End If

            If fchng Then
                If Not (DGV.Rows.Count = 0) Then
                    If Not (DGV Is Nothing) Then
                        Try
                            TXTNAME.Text = DGV.CurrentRow.Cells(0).Value
                        Catch EX As Exception
                        Finally

                        End Try

                    End If

                End If

            End If
            If e.KeyCode = Keys.Enter Then

                Try
                    ' Enter copies the value only for the top row, because arrow moves have
                    ' already copied it for the others.
                    If DGV.CurrentRow.Index = 0 Then
                        TXTNAME.Text = DGV.Rows(0).Cells(0).Value
                    End If

                Catch EX As Exception
                Finally

                End Try

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If

        Catch ex As Exception

        End Try

        ' Also reached after a caught exception, since the outer Try swallows all errors.
        KEYDN = False
    End Sub
    ''' <summary>
    ''' Handles both KeyDown and KeyUp, so each press runs this twice.
    ''' </summary>
    Private Sub DGV_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown, DGV.KeyUp
        KEYDN = True
      
        If e.KeyCode = Keys.Enter Then
            TXTNAME.Focus()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Try
                TXTNAME.Text = DGV.CurrentRow.Cells(0).Value
                DGV.CurrentRow.Selected = True
            Catch ex As Exception

            End Try
        End If
        ' Acts only when the last column is named "select" in any case. Pressing Space on a False
        ' cell sets it True with spc 1 on KeyDown; KeyUp then only resets spc, so the cell stays
        ' True.
        If e.KeyCode = Keys.Space Then
            Dim colname As String
            Dim indx As Integer
            Try
                indx = DGV.Columns.Count - 1
                colname = DGV.Columns(indx).Name.ToLower
                If colname = "select" Then
                    If spc = 1 Then
                        ' spc stops the KeyUp pass from undoing the change that the KeyDown pass
                        ' of the same press just made.
                        spc = 0
                    ElseIf DGV.CurrentRow.Cells(indx).Value = False Then
                        spc = 1
                        DGV.CurrentRow.Cells(indx).Value = True
                    ElseIf DGV.CurrentRow.Cells(indx).Value = True Then
                        spc = 1
                        DGV.CurrentRow.Cells(indx).Value = False
                    End If

                End If
            Catch ex As Exception

            End Try
            
        End If
        KEYDN = False
    End Sub
    Sub LOAD_QUERY()
        ' "?" in the template becomes a single quote.
        Query = Me.AccessibleDescription.Replace("?", "'")
        DGV.DataSource = Get_Datatable(Query.Replace("#values#", TXTNAME.Text.Replace("'", "''")))
    End Sub
    ''' <summary>
    ''' Joins MulList into quoted, comma-separated literals: {A, O'B} gives 'A','O''B', and an empty
    ''' list gives ''.
    ''' </summary>
    Function MultiValues() As String
        Try
            Dim rstr As String = ""
            Dim fnd As Boolean = False
            For I As Integer = 0 To MulList.Count - 1
                rstr = rstr & (",'" & CStr(MulList.Item(I) & "").Replace("'", "''") & "'")
                fnd = True
            Next

            If Not (fnd) Then
                rstr = "''"
            Else
                ' Drops the comma before the first item.
                rstr = rstr.Substring(1)
            End If

            Return rstr
        Catch ex As Exception

        End Try
        Return "''"
    End Function
    Private Sub REPORT_SEARCH_DIALOG_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The template must be loaded before the text is cleared, because clearing a non-empty box
        ' fires TextChanged, which reads Query.
        LOAD_QUERY()
        TXTNAME.Focus()
        KEYDN = False
        TXTNAME.Text = ""

        DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK_BUTTON.Click
        ' Only this path fills Tag; the Enter paths leave it as it was.
        TXTNAME.Tag = MultiValues()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub DGV_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGV.MouseClick
        KEYDN = True
        Try
            TXTNAME.Text = DGV.CurrentRow.Cells(0).Value
            DGV.CurrentRow.Selected = True
        Catch ex As Exception

        End Try

        KEYDN = False
    End Sub

    Private Sub TITLELabel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        ' A left press on the title label releases the label's capture and passes a built message
        ' to the form's default window procedure.
        If e.Button = Windows.Forms.MouseButtons.Left Then

            TITLELabel.Capture = False

            Me.DefWndProc(Windows.Forms.Message.Create(Me.Handle, 161, _
        New IntPtr(2), IntPtr.Zero))

        End If
    End Sub

End Class
