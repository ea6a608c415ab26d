''' <summary>
''' Maintains per-product weight bands of wastage and making charges in Master_WMTable through the
''' GV grid. Picking an item type fills the category list, picking a category fills the item list,
''' and picking an item stores its product Id in Product.Tag and loads that product's bands.
''' Product.Tag is the shared key for every insert, reload and delete. Each grid row's Tag holds its
''' Master_WMTable Id, which edits and deletes use to address the row. Adding appends a band,
''' editing rewrites the whole row, and deleting reloads the grid.
''' </summary>
Public Class MASTER_TABLEFORMAT
    Private Sub Itemtype_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Itemtype.SelectedIndexChanged
        Dim dr As New DataTable
        dr = Get_Datatable("Select Name  from Master_Group WHERE TYPE='" & Replace(Itemtype.Text, "'", "''") & "' and category='Product'")
        Itemcategory.Properties.items.clear()
        For i As Integer = 0 To dr.Rows.Count - 1
            Itemcategory.Properties.items.add(dr.Rows(i)(0))
        Next
    End Sub

    Private Sub Itemcategory_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Itemcategory.SelectedIndexChanged
        Dim dr As New DataTable
        dr = Get_Datatable("Select Name  from Master_Product WHERE Category='" & Replace(Itemcategory.Text, "'", "''") & "' ")
        Itemname.Properties.items.clear()
        For i As Integer = 0 To dr.Rows.Count - 1
            Itemname.Properties.items.add(dr.Rows(i)(0))
        Next
    End Sub

    Private Sub GC_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GC.CustomButtonClick
        Dim I As Decimal = 0
        If GV.RowCount <> 0 Then I = GV.Rows(GV.Rows.Count - 1).Cells(WeightTo.Name).Value
        ' Product.Tag is zero until an item has been picked, so no band is added before then.
        If Val(Product.Tag) <> 0 Then
            ' The new band starts just above the previous upper bound and spans one unit. For
            ' example, a last WeightTo of 5 gives 5.001 to 6, and an empty grid gives 0.001 to 1.
            Dim F As Decimal = I + 0.001
            Dim G As Decimal = I + 1
            ' H is read before Rows.Add, so it is the index the new row will take.
            Dim H As Decimal = GV.Rows.Count
            ' This timestamp is written with the row so that the query below can find the inserted
            ' record again.
            Dim Nw As String = Format(Now, "ddMMyyy hh:mm:ss tt")
            If Cmd_Execute("Insert Into Master_WMTable(Product,WeightFrom,WeightTo,Wastages,MakingCharges,Time)Values('" & Val(Product.Tag) & "','" & F & "','" & G & "',0,0,'" & Nw & "')") Then
                GV.Rows.Add()
                GV.Rows(H).Cells(WeightFrom.Name).Value = F
                GV.Rows(H).Cells(WeightTo.Name).Value = G
                GV.Rows(H).Cells(DeleteButton.Name).Value = "Delete"
                ' The new record's Id is looked up by product, bounds and timestamp, and stored in
                ' the row Tag for later edits and deletes.
                GV.Rows(H).Tag = SingleInteger("Select Id from Master_WMTable Where Product='" & Val(Product.Tag) & "' And Weightfrom='" & F & "' And Weightto='" & G & "' And Time='" & Nw & "'", False)
            End If
        End If
    End Sub

    Private Sub GV_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GV.CellEndEdit
        ' Whatever cell was edited, all four values of the row are written back. Val turns blank
        ' or non-numeric cells into 0.
        Dim A As Decimal = Val(e.RowIndex)
        Dim B As Decimal = Val(GV.Rows(A).Cells(WeightFrom.Name).Value)
        Dim C As Decimal = Val(GV.Rows(A).Cells(WeightTo.Name).Value)
        Dim D As Decimal = Val(GV.Rows(A).Cells(Wastages.Name).Value)
        Dim M As Decimal = Val(GV.Rows(A).Cells(MakingCharge.Name).Value)
        Dim ID As Decimal = Val(GV.Rows(A).Tag)
        If Cmd_Execute("Update Master_WMTable Set WeightFrom='" & B & "',WeightTo='" & C & "' ,Wastages='" & D & "',MakingCharges='" & M & "' Where Id='" & ID & "'") Then
        End If
    End Sub

    Private Sub Itemname_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Itemname.SelectedIndexChanged
        ' The product Id looked up by name becomes the key that LoadGrid and the add button use.
        Product.Tag = SingleInteger("Select Id from Master_product where Name='" & Replace(Itemname.Text, "'", "''") & "'", False)
        Product.Text = Itemname.Text
        LoadGrid(Val(Product.Tag))
    End Sub
    Public Sub LoadGrid(ByVal Id As Integer)
        ' Any exception is swallowed, so the grid may be left with only the rows added before the
        ' failure.
        Try
            Dim DT As New DataTable
            GV.Rows.Clear()
            ' Ordering by WeightFrom keeps the highest band last, which the add button reads to
            ' pick the next bounds.
            DT = Get_Datatable("Select Id,Product,WeightFrom,WeightTo,Wastages,MakingCharges from Master_WMTable Where Product='" & Id & "' Order By Weightfrom")
            For i As Integer = 0 To DT.Rows.Count - 1
                GV.Rows.Add()
                GV.Rows(i).Tag = Val(DT.Rows(i)("ID"))
                GV.Rows(i).Cells(WeightFrom.Name).Value = Val(DT.Rows(i)("WeightFrom"))
                GV.Rows(i).Cells(WeightTo.Name).Value = Val(DT.Rows(i)("WeightTo"))
                GV.Rows(i).Cells(Wastages.Name).Value = Val(DT.Rows(i)("Wastages"))
                GV.Rows(i).Cells(MakingCharge.Name).Value = Val(DT.Rows(i)("MakingCharges"))
                GV.Rows(i).Cells(DeleteButton.Name).Value = "Delete"
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GV_CellMouseDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles GV.CellMouseDoubleClick
        ' A row index of -1 is a header click. Only double-clicks on a data row's Delete cell go
        ' on.
        If e.RowIndex >= 0 AndAlso GV.Columns(e.ColumnIndex).Name = DeleteButton.Name Then
            If Cus_Msg_Box("Delete " & GV.Rows(e.RowIndex).Cells(WeightFrom.Name).Value, "Confirm to Delete " & GV.Rows(e.RowIndex).Cells(WeightFrom.Name).Value & "?", False, "", "YESNO") = "YES" Then
                If Cmd_Execute("Delete from Master_WMTable Where Id=" & Val(GV.Rows(e.RowIndex).Tag)) Then
                    ' Reloading rather than removing one row keeps the row positions and Tags
                    ' matched to the database.
                    LoadGrid(Val(Product.Tag))
                End If
            End If
        End If
    End Sub
End Class
