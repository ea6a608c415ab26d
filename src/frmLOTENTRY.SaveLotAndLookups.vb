Partial Public Class frmLOTENTRY

    ''' <summary>
    ''' Saves the lot in Master_LotEntry, the table tag entry reads its lots from (product as product ID,
    ''' designer as account ID, purity as group ID), then opens tag entry for the lot once per tag
    ''' asked for in No of Tags, until one is cancelled.
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' An item name and a non-zero gross weight are required before anything is saved.
        If Itemname.Text.Trim = "" Or Val(GrsWeight.Text) = 0 Then
            General_Class.Cus_Msg_Box("Lot", "Item Name and Grs Weight are needed")
            Exit Sub
        End If
        Dim DesignerId As Integer = General_Class.SingleInteger("Select ID From Master_Account Where Name='" & Designer.Text.Replace("'", "''") & "'", False)
        ' The purity is looked up only among Category 'Purity' groups, so a same-named group of
        ' another category is never taken.
        Dim PurityId As Integer = General_Class.SingleInteger("Select ID From Master_Group Where Category='Purity' And Name='" & PPurity.Text.Replace("'", "''") & "'", False)
        Dim ProductId As Integer = General_Class.SingleInteger("Select ID From Master_Product Where Name='" & Itemname.Text.Replace("'", "''") & "'", False)
        Dim Dt As Date = Now.Date
        ' When the date editor holds no Date, today's date is used.
        If TypeOf TDate.EditValue Is Date Then Dt = CDate(TDate.EditValue)
        If ID = 0 Then
            ' If the insert fails, the method exits, so tag entry never opens for an unsaved lot.
            If Not General_Class.Cmd_Execute("Insert Into Master_LotEntry(Date,BillNo,Designer,GrsWeight,LotNo,OrderNo,Pcs,PPurity,Productname,PTouch,PWastagesRate,VAType,WeightRate) Values('" & Format(Dt, "yyyy-MM-dd") & "','" & BillNo.Text.Replace("'", "''") & "','" & DesignerId & "','" & Val(GrsWeight.Text) & "','" & LotNo.Text.Replace("'", "''") & "','" & OrderNo.Text.Replace("'", "''") & "','" & Val(Pcs.Text) & "','" & PurityId & "','" & ProductId & "','" & Val(PTouch.Text) & "','" & Val(PWastagesRate.Text) & "','" & VAType.Text.Replace("'", "''") & "','" & Val(TWeightrate.Text) & "')") Then Exit Sub
            ' The new lot's ID is read back as the highest ID in the table. Tag entry then
            ' receives it as LotNo.
            ID = General_Class.SingleInteger("Select Max(ID) From Master_LotEntry", False)
        Else
            ' LotNo is not in this update, so editing never changes a saved lot's number.
            If Not General_Class.Cmd_Execute("Update Master_LotEntry Set Date='" & Format(Dt, "yyyy-MM-dd") & "',BillNo='" & BillNo.Text.Replace("'", "''") & "',Designer='" & DesignerId & "',GrsWeight='" & Val(GrsWeight.Text) & "',OrderNo='" & OrderNo.Text.Replace("'", "''") & "',Pcs='" & Val(Pcs.Text) & "',PPurity='" & PurityId & "',Productname='" & ProductId & "',PTouch='" & Val(PTouch.Text) & "',PWastagesRate='" & Val(PWastagesRate.Text) & "',VAType='" & VAType.Text.Replace("'", "''") & "',WeightRate='" & Val(TWeightrate.Text) & "' Where ID='" & ID & "'") Then Exit Sub
        End If
        ' At least one tag entry is opened. For example, a blank or 0 gives one and 3 gives up to
        ' three.
        For i As Integer = 1 To Math.Max(1, CInt(Val(TagNo.Text)))
            Dim Tag As New frmTagEntry_II
            Tag.LotNo = ID
            ' Cancelling a tag entry stops further ones. The form closes either way.
            If Tag.ShowDialog() <> DialogResult.OK Then Exit For
        Next
        Close()
    End Sub

    Private Sub Designer_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Designer.ButtonClick
        Using frmsearch = New frmSEARCHDIALOG
            frmsearch.Tag = "ACCOUNT"
            ' Only accounts of type 4 are offered, and only the name is copied. The name is
            ' resolved to an ID on save.
            frmsearch.AccessibleDescription = " AND accounttype IN (4)"
            If frmsearch.ShowDialog = Windows.Forms.DialogResult.OK Then Designer.Text = frmsearch.SEARCHTXT.Text
        End Using
    End Sub

    ''' <summary>
    ''' Bill No is picked from the supplier's purchase lines not yet lotted; the line gives the bill
    ''' number, the product and the weight.
    ''' </summary>
    Private Sub BillNo_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BillNo.ButtonClick
        Using frmsearch = New frmSEARCHDIALOG
            frmsearch.Tag = "LOT_PURCHASEBILL"
            ' The chosen designer's account ID is passed in AccessibleName, so the search lists
            ' that supplier's bills.
            frmsearch.AccessibleName = General_Class.SingleInteger("Select ID From Master_Account Where Name='" & Designer.Text.Replace("'", "''") & "'", False)
            ' Fields are read only when a grid row is actually current.
            If frmsearch.ShowDialog = Windows.Forms.DialogResult.OK AndAlso frmsearch.DGV.CurrentRow IsNot Nothing Then
                BillNo.Text = frmsearch.SEARCHTXT.Text
                Itemname.Text = frmsearch.DGV.CurrentRow.Cells("Product").Value
                GrsWeight.Text = frmsearch.DGV.CurrentRow.Cells("Weight").Value
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Close()
    End Sub
End Class
