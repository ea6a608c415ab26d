Imports System.Data.OleDb

Public Class Tank_Measurement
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
    ''' Columns come in Dip/Volume pairs: even indexes hold Dip and odd indexes hold Volume, and
    ''' only the Dip cell carries the record ID in its Tag, so a Volume edit reads the Tag one
    ''' column to the left.
    ''' </summary>
    Private Sub DGV_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        If e.ColumnIndex Mod 2 = 1 Then
            Call General_Class.Cmd_Execute("Update Tank_Measurement SET Volume='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex - 1).Tag) & "'")
        Else
            Call General_Class.Cmd_Execute("Update Tank_Measurement SET Dip='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag) & "'")
        End If
    End Sub
    Sub LoadData()
        DGV.Rows.Clear()
        Dim DT As New DataTable
        ' Doubling single quotes keeps the tank name inside the SQL string literal.
        DT = General_Class.Get_Datatable("Select id,Dip,Volume from Tank_Measurement Where Tankname='" & Replace(TankSize.Text, "'", "''") & "' Order By id")

        Dim J As Integer
        Dim ColIndex, RowIndex, I As Integer
        ColIndex = 0
        J = 1
        RowIndex = 0
        For I = 0 To DT.Rows.Count - 1
            ' Records 0–99 fill columns 0/1 in new rows; records 100–199 reuse those 100 rows for
            ' columns 2/3; from record 200 on, rows are appended again, leaving columns 0/1 empty.
            If I <= 99 OrElse I >= 200 Then
                DGV.Rows.Add()
            End If
            DGV.Rows(RowIndex).Cells(ColIndex).Tag = Val(DT.Rows(I).Item(0))
            DGV.Rows(RowIndex).Cells(ColIndex).Value = DT.Rows(I).Item(1)
            DGV.Rows(RowIndex).Cells(J).Value = DT.Rows(I).Item(2)
            If I = 99 Then
                ColIndex = ColIndex + 2
                J = J + 2
                ' Set to -1 so the increment below restarts at row 0 for the second column pair.
                RowIndex = -1
            End If
            RowIndex = RowIndex + 1
        Next
    End Sub
    Private Sub TankSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TankSize.SelectedIndexChanged
        ' Each new tank choice rebuilds the grid from the database.
        Call LoadData()
    End Sub

End Class
