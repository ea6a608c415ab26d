''' <summary>
''' Moves stock tags between storage locations and shows what each location holds. Choosing a
''' section fills the location list and a per-location summary grid; choosing a location fills the
''' detail grid from the stock summary. Entering or scanning a tag looks it up, appends it to the
''' detail grid, points its batch at the selected location and logs a transfer row that records the
''' previous location. SLocation.Tag holds the selected location's ID and is re-read from the
''' database before each use rather than trusted from earlier calls. Cal recomputes the header piece
''' and weight totals from the detail grid after every load or scan.
''' </summary>
Public Class frmLocation
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a single-quoted SQL literal; for example
    ''' O'Neil becomes O''Neil, and Convert.ToString turns Nothing into an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    Sub LoadData()
        Manual.Rows.Clear()
        ' Keeps SLocation.Tag in step with the chosen location name.
        SLocation.Tag = General_Class.SingleInteger("Select ID from Master_Location Where Name='" & SqlText(SLocation.Text) & "'", False)
        Dim dt As New DataTable
        ' IsNull turns missing tag names and styles into empty strings, so grid cells hold text
        ' rather than DBNull, and ScanItems' duplicate check compares text.
        dt = General_Class.Get_Datatable("Select Name,IsNull(TagName,'') as TagName,IsNull(Style,'') as Style,Huid,Type,Pcs,Stock as Weight from Torlarel_Stocksummary Where Location='" & SqlText(SLocation.Text) & "' ")
        ' An empty location leaves the grid cleared and still runs Cal, so the header totals are
        ' reset.
        If dt.Rows.Count = 0 Then Cal() : Exit Sub
        For i = 0 To dt.Rows.Count - 1
            Manual.Rows.Add()
            ' One grid row is added per data row after Rows.Clear, so grid row i matches data row
            ' i.
            With Manual.Rows(i)
                .Cells(MProduct.Name).Value = dt.Rows(i)("Name")
                .Cells(MTagno.Name).Value = dt.Rows(i)("TagName")
                .Cells(MType.Name).Value = dt.Rows(i)("Type")
                .Cells(MPcs.Name).Value = dt.Rows(i)("Pcs")

                .Cells(Design.Name).Value = dt.Rows(i)("Style")
                .Cells(MWeight.Name).Value = dt.Rows(i)("Weight")
                .Cells(MHuid.Name).Value = dt.Rows(i)("Huid")
            End With
        Next
        Cal()
    End Sub

    Private Sub frmLocation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDisplay()
    End Sub
    Sub Cal()
        Try
            ' Totals restart at zero and are rebuilt from every grid row; Val reads empty or
            ' non-numeric cells as 0, so Pcs cells of 2, blank and 3 give A_Qty 5. An error leaves
            ' whatever partial totals were reached.
            A_Qty.Text = 0 : A_Weight.Text = 0
            For i = 0 To Manual.Rows.Count - 1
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
    Sub ScanItems()
        Dim RowIndex As Integer
        Dim dt1 As New DataTable
        Dim Str As String = ""
        Dim Barcode As String = ""
        ' A code containing "$" keeps one segment: "$T100" becomes "T100", and "T100$X" becomes
        ' "T100".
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

        ' Only tags with non-zero stock and pieces qualify; when none match, the scan ends
        ' silently and the typed code stays in the box.
        dt1 = General_Class.Get_Datatable("Select Name,IsNull(TagName,'') as TagName,IsNull(Style,'') as Style,Type,Pcs,Stock as Weight from Torlarel_Stocksummary Where TagName='" & SqlText(TCode.Text) & "' And Stock<>0 And Pcs<>0 ")
        If dt1.Rows.Count = 0 Then
            Exit Sub
        End If
        SLocation.Tag = General_Class.SingleInteger("Select ID from Master_Location Where Name='" & SqlText(SLocation.Text) & "'", False)
        ' An unknown location name yields ID 0, which stops the scan before the grid or database
        ' changes.
        If Val(SLocation.Tag) = 0 Then Exit Sub
        ' A tag already listed ends the scan, so the same tag is not transferred to this location
        ' twice.
        For i = 0 To Manual.Rows.Count - 1
            If Convert.ToString(Manual.Rows(i).Cells(MTagno.Name).Value) = Convert.ToString(dt1.Rows(0)("TagName")) Then Exit Sub
        Next
        ' Only the first matching stock row is used, and it lands in a new row at the end of the
        ' grid.
        RowIndex = Manual.Rows.Count
        Manual.Rows.Add()
        With Manual.Rows(RowIndex)
            .Cells(MProduct.Name).Value = dt1.Rows(0)("Name")
            .Cells(MTagno.Name).Value = dt1.Rows(0)("TagName")
            .Cells(MType.Name).Value = dt1.Rows(0)("Type")
            .Cells(MPcs.Name).Value = dt1.Rows(0)("Pcs")
            .Cells(Design.Name).Value = dt1.Rows(0)("Style")
            .Cells(MWeight.Name).Value = dt1.Rows(0)("Weight")
        End With
        Cal()

        ' The batch's current location is read before the update so the transfer log can record
        ' both the source and the destination.
        Dim LID As Integer = General_Class.SingleInteger("Select Location from Master_batchlist Where Batchno='" & SqlText(dt1.Rows(0)("TagName")) & "'", False)
        ' The transfer row is written only when the update reports success; its batch ID and
        ' product come from subqueries on the same batch number.
        If (General_Class.Cmd_Execute("Update Master_batchlist set Location='" & Val(SLocation.Tag) & "'  where Batchno='" & SqlText(dt1.Rows(0)("TagName")) & "' ")) Then
            General_Class.Cmd_Execute("Insert Into Location_Transfer(Date,Batchno,Product,LocationFrom,LocationTo,Qty,Weight) Values(Getdate(),(Select ID from Master_batchlist where Batchno='" & SqlText(dt1.Rows(0)("TagName")) & "'),(Select Product from Master_batchlist where Batchno='" & SqlText(dt1.Rows(0)("TagName")) & "'),'" & LID & "','" & Val(SLocation.Tag) & "'," & dt1.Rows(0)("Pcs") & ",'" & dt1.Rows(0)("Weight") & "')")
        End If
        ' Clearing and refocusing readies the box for the next scan, but only after a completed
        ' scan; every early exit above leaves the text in place.
        TCode.Text = ""
        TCode.Focus()
    End Sub
    Private Sub BTNSECTION_Click(sender As Object, e As EventArgs) Handles BTNSECTION.Click
        ' Nothing is reloaded after the dialog closes, so sections added there reach the list only
        ' when LoadDisplay runs again.
        Dim Ref As New MASTER_SECTION
        If Ref.ShowDialog() = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Sub LoadDisplay()
        Try
            SSection.Properties.Items.Clear()
            Dim dt As New DataTable
            dt = General_Class.Get_Datatable("Select Name From Master_Section")
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim node As New System.Windows.Forms.TreeNode
                SSection.Properties.Items.Add(dt.Rows(i).Item(0))
            Next
        Catch ex As Exception

        End Try
    End Sub
    Sub LoadSection()
        Try
            SLocation.Properties.Items.Clear()
            Dim dt As New DataTable
            dt = General_Class.Get_Datatable("Select Name From Master_Location Where Section in (Select ID From Master_Section where name='" & SqlText(SSection.Text) & "')")
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim node As New System.Windows.Forms.TreeNode
                SLocation.Properties.Items.Add(dt.Rows(i).Item(0))
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SSection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SSection.SelectedIndexChanged
        ' The location list is rebuilt before the summary grid so both reflect the newly chosen
        ' section.
        LoadSection()
        LoadDisData()
    End Sub
    Sub LoadDisData()
        Try
            AGrid.Rows.Clear()
            SLocation.Tag = General_Class.SingleInteger("Select ID from Master_Location Where Name='" & SqlText(SLocation.Text) & "'", False)
            Dim dt As New DataTable
            ' Stock is summed per location across every location in the chosen section; the Type
            ' column is that location's section name, taken through Max so the subquery returns a
            ' single value.
            dt = General_Class.Get_Datatable("Select Location,(Select Max(Name) from Master_Section Where ID In (Select Section from master_Location Where Name=M.Location)) as Type,Sum(Pcs) as PCS,Sum(Stock) as Weight from Torlarel_Stocksummary M Where Location In (Select Name from Master_Location Where Section in (Select ID from Master_Section Where Name='" & SqlText(SSection.Text) & "')) group by Location  ")
            If dt.Rows.Count = 0 Then Exit Sub
            For i = 0 To dt.Rows.Count - 1
                AGrid.Rows.Add()
                With AGrid.Rows(i)

                    .Cells(acounter.Name).Value = dt.Rows(i)("Location")
                    .Cells(atype.Name).Value = dt.Rows(i)("Type")
                    .Cells(apcs.Name).Value = dt.Rows(i)("Pcs")
                    .Cells(aweight.Name).Value = dt.Rows(i)("Weight")
                End With
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SLocation.SelectedIndexChanged
        LoadData()
    End Sub

    Private Sub BTNCOUNTER_Click(sender As Object, e As EventArgs) Handles BTNCOUNTER.Click
        ' As with sections, locations added here are not reloaded into the list.
        Dim Ref As New MASTER_LOCATION
        If Ref.ShowDialog() = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Private Sub BTNTRANSFERBILL_Click(sender As Object, e As EventArgs) Handles BTNTRANSFERBILL.Click
        Dim s As String = ""
        Dim addDates As New DATESEARCH
        Try
            If addDates.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The print key joins the location name and the chosen date, as in "Shelf
                ' A-dd/MM/yyyy"; Replace turns any hyphen date separator from the current culture
                ' into a slash.
                Dim sDate As String = SLocation.Text & "-" & Format(addDates.MCalender.SelectionStart.Date, "dd/MM/yyyy").Replace("-", "/")
                Call General_Class.Set_PrintInfo("TRANSFERLOCATION", sDate, False, "")
            End If
        Finally
            ' Disposes the date dialog even if showing it or setting the print info throws.
            If (addDates IsNot Nothing) Then
                addDates.Dispose()
            End If
        End Try
    End Sub
End Class
