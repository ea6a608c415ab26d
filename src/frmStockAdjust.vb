''' <summary>
''' Keeps a grid of stock-adjustment entries for one chosen date, which is held in TDate.Tag as
''' yyyy-MM-dd and matched against each batch record's LDate. LoadData rebuilds the grid from batch
''' records stamped with that date. Scanning a tag looks it up in the stock summary, appends it to
''' the grid and stamps its batch record with the current pieces, weight and date. Clicking a Rem
''' cell zeroes that record's LStock, clears its LDate and reloads the grid. Cal recomputes the
''' piece and weight totals after every change.
''' </summary>
Public Class frmStockAdjust
    ''' <summary>
    ''' Each grid row's Tag receives the batch ID, which the remove click later uses to find the
    ''' record to reset.
    ''' </summary>
    Public Sub LoadData()
        Manual.Rows.Clear()
        Dim TDT As New DataTable
        TDT = Global.SelnoNix.General_Class.Get_Datatable("Select id,(Select Name from Master_Product where ID=M.Product) as Name,(Select Type from Master_Product where ID=M.Product) as Type,(Select Name from Master_Style where ID=M.Style) as Style,Huid,LStock as PCS,LWeight as Weight, Batchno as TagName from Master_Batchlist M Where LDate='" & TDate.Tag & "' ")
        ' With no matching records the grid is already cleared, so Cal still runs to reset both
        ' totals to zero.
        If TDT.Rows.Count = 0 Then
            Call Cal()
            Exit Sub
        End If
        For i = 0 To TDT.Rows.Count - 1
            Manual.Rows.Add()
            Manual.Rows(i).Tag = Val(TDT.Rows(i).Item("ID"))
            Manual.Rows(i).Cells(MProduct.Name).Value = TDT.Rows(i)("Name")
            Manual.Rows(i).Cells(MTagno.Name).Value = TDT.Rows(i)("TagName")
            Manual.Rows(i).Cells(MType.Name).Value = TDT.Rows(i)("Type")
            Manual.Rows(i).Cells(MPcs.Name).Value = TDT.Rows(i)("Pcs")
            Manual.Rows(i).Cells(MWeight.Name).Value = TDT.Rows(i)("Weight")
            Manual.Rows(i).Cells(Design.Name).Value = TDT.Rows(i)("Style")
            Manual.Rows(i).Cells(HUID.Name).Value = TDT.Rows(i)("HUID")
            Manual.Rows(i).Cells(Delete.Name).Value = "Rem"
        Next
        Call Cal()
    End Sub
    Private Sub frmStockAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Tag must be set before LoadData, because its query compares LDate with the Tag, not
        ' with the displayed dd/MM/yyyy text.
        TDate.Text = "F2" & vbNewLine & Format(Now.Date, "dd/MM/yyyy")
        TDate.Tag = Format(Now.Date, "yyyy-MM-dd")
        LoadData()
    End Sub

    ''' <summary>
    ''' Val turns empty or non-numeric cells into 0, so rows of 2 pcs/5.5 and 1 pcs/3.25 total 3 and
    ''' 8.75; an exception leaves whatever partial totals were reached.
    ''' </summary>
    Public Sub Cal()
        Try
            A_Weight.Text = 0
            A_Qty.Text = 0
            For i As Integer = 0 To Manual.Rows.Count - 1
                ' The running totals live in the text boxes and are re-read with Val on each pass.
                A_Qty.Text = Val(A_Qty.Text) + Val(Manual.Rows(i).Cells(MPcs.Name).Value)
                A_Weight.Text = Val(A_Weight.Text) + Val(Manual.Rows(i).Cells(MWeight.Name).Value)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_Add_Click(sender As Object, e As EventArgs) Handles BTN_Add.Click
        ScanItems()
    End Sub

    Private Sub TCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            ScanItems()
        End If
    End Sub

    Public Sub ScanItems()
        Dim TDt As New DataTable
        Dim CR, BT As String
        Dim Row As Integer
        CR = ""
        BT = ""
        ' A code containing $ is cut to the part after the first $ if it starts with one
        ' ("$AB12$x" gives "AB12"), otherwise to the part before it ("AB12$x" gives "AB12").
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
        ' Only tags with nonzero stock and nonzero pieces match, and the ID is looked up by
        ' matching TagName to Batchno.
        TDt = Global.SelnoNix.General_Class.Get_Datatable("Select (SELECT id FROM MASTER_BATCHLIST WHERE B.TAGNAME=BATCHNO) AS ID ,Name,TagName,Style,Huid,Type,Pcs,Stock as Weight from Torlarel_Stocksummary B Where TagName='" & TCode.Text.Replace("'", "''") & "' And Stock<>0 And Pcs<>0 ")
        ' For an unknown or exhausted tag nothing is added, and the code stays in the box.
        If TDt.Rows.Count = 0 Then Exit Sub
        Row = Manual.Rows.Count
        Manual.Rows.Add()
        Manual.Rows(Row).Tag = Val(TDt.Rows(0).Item("id"))
        Manual.Rows(Row).Cells(MProduct.Name).Value = TDt.Rows(0)("Name")
        Manual.Rows(Row).Cells(MTagno.Name).Value = TDt.Rows(0)("TagName")
        Manual.Rows(Row).Cells(MType.Name).Value = TDt.Rows(0)("Type")
        Manual.Rows(Row).Cells(MPcs.Name).Value = TDt.Rows(0)("Pcs")
        Manual.Rows(Row).Cells(MWeight.Name).Value = TDt.Rows(0)("Weight")
        Manual.Rows(Row).Cells(Design.Name).Value = TDt.Rows(0)("Style")
        Manual.Rows(Row).Cells(HUID.Name).Value = TDt.Rows(0)("HUID")
        Manual.Rows(Row).Cells(Delete.Name).Value = "Rem"
        ' Stamping the selected date here is what makes LoadData list this item again for the same
        ' date.
        General_Class.Cmd_Execute("Update Master_batchlist set LWeight=" & Val(TDt.Rows(0)("Weight")) & " ,LStock=" & Val(TDt.Rows(0)("Pcs")) & ",LDate='" & TDate.Tag & "' where Batchno='" & TDt.Rows(0)("TagName").ToString.Replace("'", "''") & "' ")
        TCode.Text = ""
        TCode.Focus()
        Call Cal()
    End Sub

    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.Click
        Using DATESEARCH As New DATESEARCH
            If DATESEARCH.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TDate.Text = "F2" & vbNewLine & Format(DATESEARCH.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                TDate.Tag = Format(DATESEARCH.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                LoadData()
            End If
        End Using
    End Sub
    Private Sub Manual_CellMouseClick(sender As Object, e As DataGridViewCellEventArgs) Handles Manual.CellClick
        ' Header clicks carry index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If Manual.Columns(e.ColumnIndex).Name = Delete.Name Then
            If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = MsgBoxResult.Yes Then
                ' LStock 0 and a null LDate take the record out of LoadData's date filter, and the
                ' grid is rebuilt only when the update reports success.
                If General_Class.Cmd_Execute("Update Master_batchlist set LStock=0,LDate=Null where ID='" & Val(Manual.Rows(e.RowIndex).Tag) & "' ") Then
                    Call LoadData()
                End If
            End If
        End If
    End Sub
End Class
