' Keeps a per-date list of stock tags in the Manual grid, backed by the LStock, LWeight and LDate
' columns of Master_Batchlist. LoadData rebuilds the grid from the batch rows whose LDate matches
' TDate.Tag, and Cal then totals pieces and weight. ScanItems looks up a scanned tag in the stock
' summary, shows it in the grid and writes its current pieces, weight and the selected date back
' to the batch row, so that a later LoadData for that date lists it again. The Rem column clears a
' row's LStock and LDate and reloads, which drops it from the list.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class frmStockTransfer


    ''' <summary>
    ''' The grid is cleared first, so it always mirrors the database for the selected date. Each
    ''' row's Tag keeps the batch ID that the Rem handler uses.
    ''' </summary>
    Sub LoadData()
        Manual.Rows.Clear()
        Dim dt As New DataTable
        dt = Get_Datatable("Select id,(Select Name from Master_Product where ID=M.Product) as Name,(Select Type from Master_Product where ID=M.Product) as Type,(Select Name from Master_Style where ID=M.Style) as Style,Huid,LStock as PCS,LWeight as Weight, Batchno as TagName from Master_Batchlist M Where LDate='" & TDate.Tag & "' ")
        ' Cal still runs on an empty result, so the totals drop to 0 to match the now empty grid.
        If dt.Rows.Count = 0 Then
            Cal()
            Exit Sub
        End If
        For i = 0 To dt.Rows.Count - 1
            Manual.Rows.Add()
            Manual.Rows(i).Tag = Val(dt.Rows(i)("ID"))
            Manual.Rows(i).Cells(MProduct.Name).Value = dt.Rows(i)("Name")
            Manual.Rows(i).Cells(MTagno.Name).Value = dt.Rows(i)("TagName")
            Manual.Rows(i).Cells(MType.Name).Value = dt.Rows(i)("Type")
            Manual.Rows(i).Cells(MPcs.Name).Value = dt.Rows(i)("Pcs")
            Manual.Rows(i).Cells(MWeight.Name).Value = dt.Rows(i)("Weight")
            Manual.Rows(i).Cells(Design.Name).Value = dt.Rows(i)("Style")
            Manual.Rows(i).Cells(HUID.Name).Value = dt.Rows(i)("HUID")
            Manual.Rows(i).Cells(Delete.Name).Value = "Rem"
        Next
        Cal()

    End Sub
    Private Sub frmStockTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Text shows the date as dd/MM/yyyy under an "F2" label, while Tag holds yyyy-MM-dd, which
        ' is the form every query on LDate compares against.
        TDate.Text = "F2" & vbCrLf & Format(Now.Date, "dd/MM/yyyy")
        TDate.Tag = Format(Now.Date, "yyyy-MM-dd")
        LoadData()
    End Sub

    ''' <summary>
    ''' Val turns blank or non-numeric cells into 0, so rows with pieces 2 and 3 plus one blank row
    ''' give A_Qty = 5. Any exception is swallowed and leaves the partial totals.
    ''' </summary>
    Sub Cal()
        Try
            A_Qty.Text = 0
            A_Weight.Text = 0
            For i = 0 To Manual.Rows.Count - 1
                A_Qty.Text = Val(A_Qty.Text) + Val(Manual.Rows(i).Cells(MPcs.Name).Value)
                A_Weight.Text = Val(A_Weight.Text) + Val(Manual.Rows(i).Cells(MWeight.Name).Value)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTN_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Add.Click
        ScanItems()
    End Sub

    Private Sub TCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TCode.KeyDown
        If e.KeyCode = Keys.Enter Then ScanItems()
    End Sub
    Sub ScanItems()
        Dim SSQL As String = ""
        Dim VNO As String = ""
        Dim DtDress As New DataTable

        ' A code with "$" keeps one segment: "$ABC$9" splits to "", "ABC", "9" and keeps "ABC",
        ' while "ABC$9" keeps "ABC".
        If TCode.Text.ToString.Contains("$") Then
            Try
                If TCode.Text.ToString.StartsWith("$") Then
                    TCode.Text = TCode.Text.ToString.Split("$")(1)
                Else
                    TCode.Text = TCode.Text.ToString.Split("$")(0)
                End If
            Catch ex As Exception

            End Try
        End If

        ' Only tags with nonzero Stock and Pcs match, so an exhausted tag adds nothing and the
        ' method exits early.
        DtDress = Get_Datatable("Select (SELECT id FROM MASTER_BATCHLIST WHERE B.TAGNAME=BATCHNO) AS ID ,Name,TagName,Style,Huid,Type,Pcs,Stock as Weight from Torlarel_Stocksummary B Where TagName='" & TCode.Text.Replace("'", "''") & "' And Stock<>0 And Pcs<>0 ")
        If DtDress.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Taken before Add so it indexes the new row; user-added rows are off, so there is no
        ' trailing blank row. A tag already listed reuses its own row instead.
        Dim i As Integer = Manual.Rows.Count
        ' If the same tag were listed twice, the loop keeps the last matching row.
        For r = 0 To Manual.Rows.Count - 1
            If Convert.ToString(Manual.Rows(r).Cells(MTagno.Name).Value) = Convert.ToString(DtDress.Rows(0)("TagName")) Then i = r
        Next
        If i = Manual.Rows.Count Then Manual.Rows.Add()
        Manual.Rows(i).Tag = Val(DtDress.Rows(0)("id"))
        Manual.Rows(i).Cells(MProduct.Name).Value = DtDress.Rows(0)("Name")
        Manual.Rows(i).Cells(MTagno.Name).Value = DtDress.Rows(0)("TagName")
        Manual.Rows(i).Cells(MType.Name).Value = DtDress.Rows(0)("Type")
        Manual.Rows(i).Cells(MPcs.Name).Value = DtDress.Rows(0)("Pcs")
        Manual.Rows(i).Cells(MWeight.Name).Value = DtDress.Rows(0)("Weight")
        Manual.Rows(i).Cells(Design.Name).Value = DtDress.Rows(0)("Style")
        Manual.Rows(i).Cells(HUID.Name).Value = DtDress.Rows(0)("HUID")
        Manual.Rows(i).Cells(Delete.Name).Value = "Rem"
        ' Stamping LDate with TDate.Tag is what makes LoadData for that date return this tag. The
        ' grid alone is not persisted.
        Cmd_Execute("Update Master_batchlist set LWeight=" & Val(DtDress.Rows(0)("Weight")) & " ,LStock=" & Val(DtDress.Rows(0)("Pcs")) & ",LDate='" & TDate.Tag & "' where Batchno='" & DtDress.Rows(0)("TagName").ToString.Replace("'", "''") & "' ")
        TCode.Text = ""
        TCode.Focus()
        Cal()

    End Sub

    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.Click
        Using DATSSR As New DATESEARCH
            If DATSSR.ShowDialog = Windows.Forms.DialogResult.OK Then
                TDate.Text = "F2" & vbCrLf & Format(DATSSR.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                TDate.Tag = Format(DATSSR.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                LoadData()
            End If
        End Using
    End Sub

    Private Sub Manual_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Manual.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If Manual.Columns(e.ColumnIndex).Name = Delete.Name Then
            If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = vbYes Then
                ' The form reloads only when Cmd_Execute returns True, so a failed update leaves
                ' the grid unchanged.
                If Cmd_Execute("Update Master_batchlist set LStock=0,LDate=Null where ID='" & Val(Manual.Rows(e.RowIndex).Tag) & "' ") = True Then
                    LoadData()
                End If
            End If
        End If

    End Sub
End Class
