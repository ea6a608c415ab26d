Partial Public Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Clears the free-product settings of the batch whose Master_BatchList ID is held in the
    ''' current row's Tag. The row's header cell is blanked only when Cmd_Execute reports success,
    ''' so a failed update leaves the grid showing the old mark.
    ''' </summary>
    Private Sub RemoveAllFreeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveAllFreeToolStripMenuItem.Click
        Try
            If MsgBox("Confirm To Clear It's Free?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If Cmd_Execute("Update master_batchlist Set FreeProduct=Null ,FreeProductQty=0 ,FreeManualQty=0,Freedescriptions='' Where ID='" & Val(DGV.CurrentRow.Tag) & "'") Then
                    DGV.CurrentRow.HeaderCell.Value = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a password and counts Master_User rows of type ADMIN or MANAGER that have it. Any
    ''' non-zero count lets the barcode be edited. Single quotes are doubled so the typed text stays
    ''' inside the SQL literal.
    ''' </summary>
    Private Sub BTN_ChangeBarcode_Click(sender As Object, e As EventArgs) Handles BTN_ChangeBarcode.Click
        Try
            Using Pass As New PASSWORDFORM
                If Pass.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Pass.TextBox1.Text.Replace("'", "''") & "'", False) <> 0 Then
                        Dim NewBarcode As String = InputBox("Enter Barcode?", "Barcode", DGV.CurrentRow.Cells(BatchNo.Name).Value)
                        ' InputBox returns an empty string on Cancel as well as on blank input, so
                        ' both end the edit without any update.
                        If NewBarcode = "" Then Exit Sub
                        If MsgBox("Confirm To Change This Barcode,Old: " & DGV.CurrentRow.Cells(BatchNo.Name).Value & " New:" & NewBarcode, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Dim IDX As Integer = Val(DGV.CurrentRow.Tag)
                            If Cmd_Execute("Update Master_BatchList Set BatchNo='" & NewBarcode.Replace("'", "''") & "' Where ID=" & IDX) Then
                                ' The grid cell is changed only after the update reports success,
                                ' so the shown barcode matches the stored one.
                                DGV.CurrentRow.Cells(BatchNo.Name).Value = NewBarcode
                            End If
                        End If
                    End If
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Finds rows whose alternate barcode and batch number are both 4 characters, where some row's
    ''' BatchNo equals that alternate code and that row has an alternate barcode of 10 or more
    ''' characters. Each short code is then replaced by the long one. For example, if row A has
    ''' alternate "1234" and row B has BatchNo "1234" with a 13-character alternate, A's alternate
    ''' becomes B's 13-character value.
    ''' </summary>
    Private Sub BTNChangeAlternate_Click(sender As Object, e As EventArgs) Handles BTNChangeAlternate.Click
        Try
            If MsgBox("Confirm TO AlternateBarcode ReSET?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim DT As New DataTable
                DT = Get_Datatable("Select AlternateBarcode from Master_BatchList M where Len(ALTERNATEBARCODE)=4 And  Len(BatchNo)=4 And (Select COUNT(*) from Master_BatchList where m.ALTERNATEBARCODE =batchno  And Len(AlternateBarcode)>=10)>=1")
                ' The count is shown before anything is written, and answering No leaves every row
                ' unchanged.
                If MsgBox(DT.Rows.Count & " Record Found,Can ReSET?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    For i As Integer = 0 To DT.Rows.Count - 1
                        ' This local BatchNo holds an alternate barcode and hides the grid column
                        ' member of the same name inside the loop.
                        Dim BatchNo As String = SingleString("Select AlternateBarcode from Master_BatchList M where BatchNO ='" & DT.Rows(i).Item(0).ToString().Replace("'", "''") & "'")
                        If BatchNo.Length >= 10 Then Cmd_Execute("Update  Master_BatchList Set ALTERNATEBARCODE ='" & BatchNo.Replace("'", "''") & "' where ALTERNATEBARCODE ='" & DT.Rows(i).Item(0).ToString().Replace("'", "''") & "'")
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same ADMIN/MANAGER password gate as the barcode change. The prompt is pre-filled
    ''' with the current batch number, and the grid is not refreshed after the update.
    ''' </summary>
    Private Sub BTN_ChangeAlternateBarcode_Click(sender As Object, e As EventArgs) Handles BTN_ChangeAlternateBarcode.Click
        Try
            Using Pass As New PASSWORDFORM
                If Pass.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Pass.TextBox1.Text.Replace("'", "''") & "'", False) <> 0 Then
                        Dim NewBarcode As String = InputBox("Enter ALTERNATEBARCODE?", "ALTERNATEBARCODE", DGV.CurrentRow.Cells(BatchNo.Name).Value)
                        If NewBarcode = "" Then Exit Sub
                        If MsgBox("Confirm To Change This ALTERNATEBARCODE,Old: " & DGV.CurrentRow.Cells(BatchNo.Name).Value & " New:" & NewBarcode, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Dim IDX As Integer = Val(DGV.CurrentRow.Tag)
                            Cmd_Execute("Update Master_BatchList Set ALTERNATEBARCODE='" & NewBarcode.Replace("'", "''") & "' Where ID=" & IDX)
                        End If
                    End If
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTNPREVIOUS_KeyDown(sender As Object, e As KeyEventArgs) Handles BTN_Select.KeyUp, BTN_Select.KeyDown
        ' Up, Down or Alt on BTN_Select, whether pressed or released, moves focus to the grid.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Menu Then DGV.Focus()
    End Sub

    Private Sub BTN_GridAdjust_Click(sender As Object, e As EventArgs) Handles BTN_GridAdjust.Click
        GridAdjust(GridName, sender, e, "Rep_Grid")
    End Sub

    ''' <summary>
    ''' The chosen file is shown at once but is written to the Image column only for a row with a
    ''' non-zero ID Tag.
    ''' </summary>
    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles LabelControl2.Click
        Using Open As New OpenFileDialog
        Open.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png;"
        If Open.ShowDialog = Windows.Forms.DialogResult.OK Then
            TImage.ImageLocation = Open.FileName
            TImage.Tag = Open.FileName
            If Val(DGV.CurrentRow.Tag) <> 0 Then
                If TImage.Tag <> "" Then
                    WriteImage(TImage.Tag, "Image", "ID=" & Val(DGV.CurrentRow.Tag), "Master_Batchlist", False, 512000)
                End If
            End If
        End If
        End Using
    End Sub

    Private Sub DGV_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEnter
        ' The image is reloaded only when the entered row differs from V. Moving between cells of
        ' one row therefore does not read it again, and a DBNull in the Wastages cell's Tag clears
        ' the picture.
        If V <> e.RowIndex Then
            If IsDBNull(DGV.Rows(e.RowIndex).Cells(Wastages.Name).Tag) = False Then TImage.Image = Get_Image(DGV.Rows(e.RowIndex).Cells(Wastages.Name).Tag) Else TImage.Image = Nothing
        End If
        V = e.RowIndex
    End Sub

End Class
