''' <summary>
''' Collects a list of names: it offers every table and view name as autocomplete, seeds the list
''' from the form's Tag, lets the user add or remove entries, and reports OK to the caller.
''' </summary>
Public Class FIELDLIST
    Dim DT As New DataTable


    Private Sub FIELDLIST_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Tables and views are unioned so either kind can be picked.
        DT = Get_Datatable("WITH T AS (SELECT TABLE_NAME FROM INFORMATION_SCHEMA .TABLES UNION ALL SELECT TABLE_NAME FROM INFORMATION_SCHEMA .VIEWS) SELECT * FROM T ORDER BY T.TABLE_NAME ")
        FIELDTXT.AutoCompleteCustomSource.Clear()
        For I = 0 To dt.Rows.Count - 1
            FIELDTXT.AutoCompleteCustomSource.Add(dt.Rows(I)(0))
        Next

        LFIELDLIST.Items.Clear()

        ' Without a Tag the list starts empty.
        If Me.Tag Is Nothing Then Exit Sub
        If Me.Tag.ToString.Contains("+") Then
            Dim arr() As String

            ' A Tag of "A+B" gives the items A and B.
            arr = Me.Tag.ToString.Split("+")
            For I = 0 To arr.Length - 1
            LFIELDLIST.Items.Add(arr(I))
            Next
        Else
            LFIELDLIST.Items.Add(Me.Tag)
        End If
    End Sub

    Private Sub FIELDTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles FIELDTXT.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Text is added as typed, including blank or duplicate entries.
            LFIELDLIST.Items.Add(FIELDTXT.Text)

        End If
    End Sub

    Private Sub DELETEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DELETEToolStripMenuItem.Click
        Try
            ' With nothing selected SelectedIndex is -1, and the resulting error is swallowed.
            LFIELDLIST.Items.RemoveAt(LFIELDLIST.SelectedIndex)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
