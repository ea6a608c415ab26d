Imports System.IO
Public Class Rep_Gridadjust
    Dim STRURL As String = ""
    ''' <summary>
    ''' GridTable, Grid_Select_Field and Grid_Load_Field are set once in the Load handler from the
    ''' form's Tag. LoadDatainfo and the save handler build all their SQL from them, so they stay
    ''' empty when the Tag is neither "grid" nor "header".
    ''' </summary>
    Dim GridTable As String = ""
    Dim Grid_Select_Field As String = ""
    Dim Grid_Update_Field As String = ""
    Dim Grid_Load_Field As String = ""
    ''' <summary>
    ''' This ORDER BY clause is filled only in grid mode. Header mode orders by ID inside
    ''' LoadDatainfo instead.
    ''' </summary>
    Dim DisplayIndex As String = ""
    Dim IndexCounter As Integer = 0
    Public Rep_Type As String = ""
    ''' <summary>
    ''' Holds the display_at value captured when an edit of that cell begins.
    ''' </summary>
    Dim BeforeIndex As Integer = 0
    Dim AfterIndex As Integer = 0
 
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

  
    ''' <summary>
    ''' Hiding the new-row placeholder makes DGV.RowCount equal the number of loaded rows, so the
    ''' save loop never sends an UPDATE for a blank row.
    ''' </summary>
    Public Sub LOADVISIBLE()
        DGV.AllowUserToAddRows = False
    End Sub
    ''' <summary>
    ''' The Tag is compared case-insensitively, and it must be set before the form loads, or
    ''' Tag.ToString fails.
    ''' </summary>
    Public Sub Rep_Gridadjust_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        DisplayIndex = ""
        If Me.Tag.ToString.ToLower = "grid" Then
            GridTable = "GridAdjustment"
            ' A NULL Visiblity reads as visible, and converting it to a bit makes the column come
            ' back as a boolean.
            Grid_Select_Field = " Field,Width,Convert(Bit,Isnull(Visiblity,'True')) As Visiblity,LabelName,Display_At,Readonlyfield "
            Grid_Load_Field = "GridName"
            DisplayIndex = " Order By Display_at"
        ElseIf Me.Tag.ToString.ToLower = "header" Then
            GridTable = "HeaderAdjustment"
            Grid_Select_Field = " Field,Width,Convert(Bit,Isnull(Visiblity,'True')) As Visiblity,LabelName,LabelWidth "
            Grid_Load_Field = "HeaderName"
        End If
        LOADVISIBLE()
    End Sub

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a '...' literal; for example, O'Neil
    ''' becomes O''Neil. Nothing and DBNull concatenate to an empty string.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        Return CStr(Value & "").Replace("'", "''")
    End Function
  
    Sub BTN_SHOW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_SHOW.Click
        LOADVISIBLE()
        LoadDatainfo()
        Try
            ' In header mode the select list has no Readonlyfield, so the lookup finds no column
            ' and the resulting exception is swallowed here.
            If Rep_Type = "Rep_Grid" Then DGV.Columns("Readonlyfield").Visible = False

        Catch ex As Exception

        End Try
    End Sub
    Sub LoadDatainfo()

        If Me.Tag.ToString.ToLower = "grid" Then
            ' With GridName "Sales" this runs Select ... FROM GridAdjustment Where
            ' GridName='Sales' Order By Display_at.
            DGV.DataSource = General_Class.Get_Datatable("Select " & Grid_Select_Field & "  FROM " & GridTable & " Where " & Grid_Load_Field & "='" & SqlText(GridName.Text) & "' " & DisplayIndex)
        ElseIf Me.Tag.ToString.ToLower = "header" Then
            DGV.DataSource = General_Class.Get_Datatable("Select " & Grid_Select_Field & "  FROM " & GridTable & " Where " & Grid_Load_Field & "='" & SqlText(GridName.Text) & "' Order By ID")
        End If

        ' Field is the key the save handler matches on, so it cannot be edited.
        DGV.Columns("Field").ReadOnly = True
        DGV.RowHeadersVisible = False
    End Sub

    ''' <summary>
    ''' Each list entry is split on "/" into table, excluded columns, where condition, text after
    ''' the delete, and text at the end. At least six parts are needed, or indexing throws.
    ''' </summary>
    Public Sub exportto(ByVal TableList As ArrayList)
        Dim FilseExist As Boolean
        Dim Textdata As String = ""

        For j = 0 To TableList.Count - 1
            Dim Tablestructure() As String = TableList(j).ToString.Split("/")
            Dim selectedcolumns As String = General_Class.Get_SpaceColumns(Tablestructure(0))
            Dim ExcaptColumns() As String = Tablestructure(1).ToString.Split(",")
            Dim Wherecondtion As String = Tablestructure(2)
            Dim Insert_delete_Update_con As String = Tablestructure(3)
            Dim End_Nextline As String = Tablestructure(4)
            Dim ValueColumns() As String = Tablestructure(5).Split("@")


            For i = 0 To ExcaptColumns.Length - 1
                If "" = ExcaptColumns(i) Then Continue For
                ' An entry is removed only where it appears as " Name ," in the column list. Empty
                ' entries, such as those from an empty second part, are skipped.
                selectedcolumns = selectedcolumns.Replace(" " & ExcaptColumns(i) & " ,", "")
            Next
            ' The ID column is left out of both the select and the insert column lists.
            selectedcolumns = selectedcolumns.Replace("ID ,", "")
            '----------------- 
            Dim Table As New DataTable
            Table = General_Class.Get_Datatable("Select " & selectedcolumns & " From " & Tablestructure(0) & " Where " & Wherecondtion)
            Dim InsertValues As String = ""
            For i = 0 To Table.Rows.Count - 1
                Dim values As String = ""
                For q = 0 To Table.Columns.Count - 1
                    ' DBNull becomes an unquoted NULL. Every other value becomes an N'...' Unicode
                    ' literal with its quotes doubled.
                    If IsDBNull(Table.Rows(i)(q)) Then
                        values = values & ",NULL"
                    Else
                        values = values & ",N'" & SqlText(Table.Rows(i)(q)) & "'"
                    End If
                Next
                values = values.Substring(1)
                InsertValues = InsertValues & Chr(21) & " Insert Into " & Tablestructure(0) & "(" & selectedcolumns & ") values(" & values & ") " & Chr(21)
            Next

            ' Each table contributes a delete using the same condition, then the fourth part, then
            ' its inserts, then the fifth part. Running the script therefore replaces the matching
            ' rows.
            Textdata = Textdata & Chr(21) & " Delete From " & Tablestructure(0) & " Where " & Wherecondtion & vbCrLf & " " & Insert_delete_Update_con & " " & InsertValues & " " & End_Nextline & " " & Chr(21)

        Next

        Dim SaveDialog As New SaveFileDialog()
        FilseExist = False
        ' The file is written only if the user confirms the dialog, and an existing file is
        ' overwritten.
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim sw As StreamWriter = New StreamWriter(SaveDialog.FileName)
            sw.WriteLine(Textdata)
            sw.Close()
            FilseExist = True
        End If

        ' Success needs both a written file and some text. Any table entry produces text, even
        ' when it has zero rows.
        If "" <> Textdata And FilseExist = True Then
            MsgBox("exported successfully")
        Else
            MsgBox("exported failed")
        End If
    End Sub
    ''' <summary>
    ''' Sends one UPDATE per row, keyed on Field and the current GridName text. A failed row clears
    ''' IsSaved but the loop continues. On full success the columns are cleared, so Show must be
    ''' pressed again.
    ''' </summary>
    Private Sub BTN_SAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_SAVE.Click
        Dim IsSaved As Boolean = True
        For i = 0 To DGV.RowCount - 1
            If Me.Tag.ToString.ToLower = "grid" Then
                ' Every value is written as a quoted string; the Visiblity checkbox, for example,
                ' is stored as 'True' or 'False'.
                Grid_Update_Field = " Width='" & SqlText(DGV.Rows(i).Cells("Width").Value) & "',Visiblity='" & SqlText(DGV.Rows(i).Cells("Visiblity").Value) & "',LabelName='" & SqlText(DGV.Rows(i).Cells("LabelName").Value) & "',Display_At='" & SqlText(DGV.Rows(i).Cells("Display_At").Value) & "',Readonlyfield='" & SqlText(DGV.Rows(i).Cells("Readonlyfield").Value) & "'  "
            ElseIf Me.Tag.ToString.ToLower = "header" Then
                Grid_Update_Field = " Width='" & SqlText(DGV.Rows(i).Cells("Width").Value) & "',Visiblity='" & SqlText(DGV.Rows(i).Cells("Visiblity").Value) & "',LabelName='" & SqlText(DGV.Rows(i).Cells("LabelName").Value) & "',LabelWidth='" & SqlText(DGV.Rows(i).Cells("LabelWidth").Value) & "' "
            End If
            If Not General_Class.Cmd_Execute("UPDATE " & GridTable & " Set " & Grid_Update_Field & " Where Field='" & SqlText(DGV.Rows(i).Cells("Field").Value) & "' And " & Grid_Load_Field & "='" & SqlText(GridName.Text) & "'") Then IsSaved = False
        Next


        If IsSaved = True Then
            MsgBox("Data Stored Succeeded")
            DGV.Columns.Clear()
        End If
    End Sub
    Private Sub DGV_CellBeginEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV.CellBeginEdit
        ' Val turns non-numeric text into 0. A NULL cell leaves BeforeIndex at its previous value.
        If DGV.Columns.Item(e.ColumnIndex).Name.ToLower = "display_at" Then
            If Not IsDBNull(DGV.CurrentRow.Cells("display_at").Value) Then
                BeforeIndex = CInt(Val(DGV.CurrentRow.Cells("display_at").Value))
            End If
        End If

    End Sub
    Private Sub DGV_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit

    End Sub
    Sub ChangeLoc(ByVal RIndex As Integer)
        For i = 0 To DGV.Rows.Count - 1
            If (DGV.Rows(i).Cells("Visiblity").Value = True) Then

                If Not RIndex = i Then
                    If Not IsDBNull(DGV.Rows(i).Cells("display_at").Value) Then
                        If Val(DGV.Rows(i).Cells("display_at").Value) = AfterIndex Then
                            DGV.Rows(i).Cells("display_at").Value = BeforeIndex
                        End If
                    End If
                End If
            Else
                DGV.Rows(i).Cells("display_at").Value = 0
            End If
        Next
    End Sub
    Private Sub GridName_Click(sender As System.Object, e As System.EventArgs) Handles GridName.Click
        LoadDatainfo()

    End Sub

    Private Sub BTN_Export_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Export.Click
        Dim TableList As New ArrayList
        ' Splitting this entry gives the parts Gridadjustment, "", Gridname='...', "", "", "". The
        ' result is a delete plus re-inserts for the current grid name only.
        TableList.Add("Gridadjustment//Gridname='" & SqlText(GridName.Text) & "'///")
        exportto(TableList)

    End Sub

    Private Sub BTN_DELETE_Click(sender As System.Object, e As System.EventArgs)
       
    End Sub

    Private Sub Rep_Gridadjust_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Panel3's rounded outline is rebuilt on every resize so it follows the new size.
        Call Roundshapemod.RoundShape(Panel3, 48)
    End Sub
End Class
