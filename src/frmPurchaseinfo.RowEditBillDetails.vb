Partial Public Class frmPurchaseinfo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Normalises the tags of the TAX and BatchNo cells of row I, so each ends up holding either a
    ''' usable value or the marker "Null".
    ''' </summary>
    Public Sub AssignInfo(ByVal I As Integer)

        ASSINGNULLVALUE(I, "TAX")
        ASSINGNULLVALUE(I, "BatchNo")
    End Sub
    ''' <summary>
    ''' Treats a cell tag as empty when it is Nothing, DBNull or has a numeric value of 0. Val gives
    ''' 0 for "0" and for any text that does not start with a number, so a tag already set to "Null"
    ''' counts as empty again. An empty tag is set to "Null". For the TAX column it is then replaced
    ''' by the ID of a zero-rate tax account when one exists.
    ''' </summary>
    Public Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        Dim CMP As Boolean = False
        ' The checks are chained through CMP so that IsDBNull and Val only run when the earlier
        ' tests have not already marked the tag as empty.
        If PGrid.Rows(I).Cells(COLNAME).Tag Is Nothing Then CMP = True
        If CMP = False Then
            If IsDBNull(PGrid.Rows(I).Cells(COLNAME).Tag) Then CMP = True
        End If
        If CMP = False Then
            ' A tag of "5" is kept, while a tag of "0" or "Null" goes on to be replaced.
            If Val(PGrid.Rows(I).Cells(COLNAME).Tag) = 0 Then CMP = True
        End If
        If CMP = True Then
            PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
            If COLNAME = "TAX" Then
                Dim Y As Integer
                ' The lookup targets an account of type 50 with TAXRATE 0, and a result of 0 is
                ' treated as meaning no such account exists.
                Y = SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                If Y = 0 Then
                    PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
                Else
                    ' Stores the zero-rate account ID in the tag in place of the "Null" marker.
                    PGrid.Rows(I).Cells(COLNAME).Tag = SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Toggles the payment term between CASH and CREDIT. Empty text counts as CASH, so the first
    ''' click gives CREDIT, and any other text is left unchanged.
    ''' </summary>
    Private Sub LTerm_Click(sender As Object, e As EventArgs) Handles LTerm.Click
        If LTerm.Text = "CASH" Or LTerm.Text = "" Then
            LTerm.Text = "CREDIT"
        ElseIf LTerm.Text = "CREDIT" Then
            LTerm.Text = "CASH"
        End If
    End Sub
    ''' <summary>
    ''' Keeps the picked date in three forms: display text as dd/MMM/yyyy, the Tag as yyyy-MM-dd for
    ''' queries, and datevalue as a Date. Cancelling the dialog leaves all three as they were.
    ''' </summary>
    Private Sub TDate_Click(sender As Object, e As EventArgs) Handles TDate.Click
        Using frm As New DATESEARCH
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                TDate.Text = Format(frm.MCalender.SelectionStart.Date, "dd/MMM/yyyy")
                TDate.Tag = Format(frm.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                datevalue = frm.MCalender.SelectionStart.Date
            End If

        End Using
    End Sub
    ''' <summary>
    ''' A click in the edit-button column opens the product dialog prefilled from that row. OK
    ''' writes the dialog fields back into the row, and Abort deletes the row. The tax labels are
    ''' then reset and Calculation runs whatever the dialog result, including Cancel.
    ''' </summary>
    Private Sub PGrid_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles PGrid.CellMouseClick
        If e.ColumnIndex < 0 Then
            Exit Sub
        End If
        If PGrid.Columns(e.ColumnIndex).Name = EditButton.Name Then
            Dim x As Integer
            Dim frm As New frmPurchaseproduct
            x = e.RowIndex
            ' The row Tag holds the saved body-record ID, which is 0 for a row not yet saved, as
            ' the Abort branch below relies on.
            frm.SL = 1
            frm.ID = Val(PGrid.Rows(x).Tag)
            frm.Itemcode.Text = PGrid.Rows(x).Cells(Barcode.Name).Value
            frm.Itemname.Text = PGrid.Rows(x).Cells(Product.Name).Value
            frm.Itemname.Tag = Val(PGrid.Rows(x).Cells(Product.Name).Tag)
            ' Category and price type are not kept in the grid, so they are read from
            ' Master_Product using the product ID stored in the Product cell's Tag.
            frm.Itemcategory.Text = SingleString("Select Category from Master_Product Where ID='" & Val(PGrid.Rows(x).Cells(Product.Name).Tag) & "'")
            frm.Pricetypetxt.Text = SingleString("Select Pricetype from Master_Product Where ID='" & Val(PGrid.Rows(x).Cells(Product.Name).Tag) & "'")
            frm.Itemtype.Text = PGrid.Rows(x).Cells(ProductType.Name).Value
            frm.Purity.Text = PGrid.Rows(x).Cells(Purity.Name).Value
            frm.Purity.Tag = PGrid.Rows(x).Cells(Purity.Name).Tag
            frm.Pcs.Text = Val(PGrid.Rows(x).Cells(Quantity.Name).Value)
            frm.Grossweight.Text = Val(PGrid.Rows(x).Cells(GrsWt.Name).Value)
            frm.Lesswt.Text = Val(PGrid.Rows(x).Cells(LessWt.Name).Value)
            ' The LessWt cell carries the dust weight in its Tag, separate from the less weight in
            ' its Value.
            frm.DustWt.Text = Val(PGrid.Rows(x).Cells(LessWt.Name).Tag)
            frm.Netweight.Text = Val(PGrid.Rows(x).Cells(NetWt.Name).Value)
            frm.Touch.Text = Val(PGrid.Rows(x).Cells(Touch.Name).Value)
            frm.WastageRate.Text = Val(PGrid.Rows(x).Cells(WastagesRate.Name).Value)
            frm.Wastages.Text = Val(PGrid.Rows(x).Cells(Wastages.Name).Value)
            frm.Purewt.Text = Val(PGrid.Rows(x).Cells(PureWeight.Name).Value)
            frm.Rate.Text = Val(PGrid.Rows(x).Cells(PurchaseRate.Name).Value)
            frm.Mc.Text = Val(PGrid.Rows(x).Cells(Stoneamount.Name).Value)
            frm.Mc.Text = Val(PGrid.Rows(x).Cells(Mc.Name).Value)
            frm.Discount.Text = Val(PGrid.Rows(x).Cells(Discount.Name).Value)
            frm.Addcharge.Text = Val(PGrid.Rows(x).Cells(Additional.Name).Value)
            frm.Grossamount.Text = Val(PGrid.Rows(x).Cells(Taxable.Name).Value)
            ' Tax cells keep the display text in Value, an ID in Tag and a further figure in
            ' ToolTipText. All three are handed to the dialog.
            frm.GST.Text = PGrid.Rows(x).Cells(Tax.Name).Value
            frm.GST.Tag = Val(PGrid.Rows(x).Cells(Tax.Name).Tag)
            frm.GSTAmount.Text = Val(PGrid.Rows(x).Cells(Taxamount.Name).Value)
            frm.HMRate.Text = Val(PGrid.Rows(x).Cells(HMRate.Name).Value)
            frm.HMGross.Text = Val(PGrid.Rows(x).Cells(HMGross.Name).Value)
            frm.HMTax.Text = PGrid.Rows(x).Cells(HMTax.Name).Value
            frm.HMTax.Tag = Val(PGrid.Rows(x).Cells(HMTax.Name).Tag)
            frm.HMTax.ToolTip = Val(PGrid.Rows(x).Cells(HMTax.Name).ToolTipText)
            frm.GST.ToolTip = Val(PGrid.Rows(x).Cells(Tax.Name).ToolTipText)
            frm.HMTaxamt.Text = Val(PGrid.Rows(x).Cells(HMTaxamount.Name).Value)
            frm.Netamount.Text = Val(PGrid.Rows(x).Cells(Netamount.Name).Value)
            frm.TCS.Text = Val(PGrid.Rows(x).Cells(TCS.Name).Value)
            frm.TCSAmount.Text = Val(PGrid.Rows(x).Cells(TCSAmt.Name).Value)
            frm.NetValue.Text = Val(PGrid.Rows(x).Cells(Netvalue.Name).Value)
            ' The Netvalue cell's Tag carries the row remark.
            frm.Remark.Text = PGrid.Rows(x).Cells(Netvalue.Name).Tag
            PGrid.Rows(x).Cells(EditButton.Name).Value = "Edit"
            Dim r As DialogResult = frm.ShowDialog
            If r = Windows.Forms.DialogResult.OK Then
                PGrid.Rows(x).Cells(Barcode.Name).Value = frm.Itemcode.Text
                PGrid.Rows(x).Cells(Product.Name).Value = frm.Itemname.Text
                PGrid.Rows(x).Cells(Product.Name).Tag = Val(frm.Itemname.Tag)
                PGrid.Rows(x).Cells(ProductType.Name).Value = frm.Itemtype.Text
                PGrid.Rows(x).Cells(Purity.Name).Value = frm.Purity.Text
                ' The purity group ID is looked up again by name from Master_Group, with single
                ' quotes doubled, so that it matches whatever purity text the dialog returned.
                PGrid.Rows(x).Cells(Purity.Name).Tag = SingleInteger("Select id from Master_Group where name= '" & Replace(frm.Purity.Text, "'", "''") & "'", False)
                PGrid.Rows(x).Cells(Quantity.Name).Value = Val(frm.Pcs.Text)
                PGrid.Rows(x).Cells(GrsWt.Name).Value = Val(frm.Grossweight.Text)
                PGrid.Rows(x).Cells(LessWt.Name).Value = Val(frm.Lesswt.Text)
                ' Writes the dust weight back into the LessWt Tag, mirroring how it was read.
                PGrid.Rows(x).Cells(LessWt.Name).Tag = Val(frm.DustWt.Text)
                PGrid.Rows(x).Cells(NetWt.Name).Value = Val(frm.Netweight.Text)
                PGrid.Rows(x).Cells(Touch.Name).Value = Val(frm.Touch.Text)
                PGrid.Rows(x).Cells(WastagesRate.Name).Value = Val(frm.WastageRate.Text)
                PGrid.Rows(x).Cells(Wastages.Name).Value = Val(frm.Wastages.Text)
                PGrid.Rows(x).Cells(PureWeight.Name).Value = Val(frm.Purewt.Text)
                PGrid.Rows(x).Cells(PurchaseRate.Name).Value = Val(frm.Rate.Text)
                PGrid.Rows(x).Cells(Stoneamount.Name).Value = Val(frm.Mc.Text)
                PGrid.Rows(x).Cells(Mc.Name).Value = Val(frm.Mc.Text)
                PGrid.Rows(x).Cells(Discount.Name).Value = Val(frm.Discount.Text)
                PGrid.Rows(x).Cells(Additional.Name).Value = Val(frm.Addcharge.Text)
                PGrid.Rows(x).Cells(Taxable.Name).Value = Val(frm.Grossamount.Text)
                PGrid.Rows(x).Cells(Tax.Name).Value = frm.GST.Text
                PGrid.Rows(x).Cells(Tax.Name).Tag = Val(frm.GST.Tag)
                PGrid.Rows(x).Cells(Taxamount.Name).Value = Val(frm.GSTAmount.Text)
                PGrid.Rows(x).Cells(HMRate.Name).Value = Val(frm.HMRate.Text)
                PGrid.Rows(x).Cells(HMGross.Name).Value = Val(frm.HMGross.Text)
                PGrid.Rows(x).Cells(HMTax.Name).Value = frm.HMTax.Text
                PGrid.Rows(x).Cells(HMTax.Name).Tag = Val(frm.HMTax.Tag)
                PGrid.Rows(x).Cells(HMTaxamount.Name).Value = Val(frm.HMTaxamt.Text)
                ' HMAmount is derived rather than read from the dialog: for example, an HM tax of
                ' 18 plus an HM gross of 100 gives 118.
                PGrid.Rows(x).Cells(HMAmount.Name).Value = Val(frm.HMTaxamt.Text) + Val(frm.HMGross.Text)
                PGrid.Rows(x).Cells(Netamount.Name).Value = Val(frm.Netamount.Text)
                PGrid.Rows(x).Cells(TCS.Name).Value = Val(frm.TCS.Text)
                PGrid.Rows(x).Cells(TCSAmt.Name).Value = Val(frm.TCSAmount.Text)
                PGrid.Rows(x).Cells(Netvalue.Name).Value = Val(frm.NetValue.Text)
                PGrid.Rows(x).Cells(Netvalue.Name).Tag = frm.Remark.Text
                PGrid.Rows(x).Cells(EditButton.Name).Value = "Edit"
            End If
            ' Abort is the dialog's delete request. An unsaved row (Tag 0) is only removed from
            ' the grid. A saved row is deleted from the TABLE_Body table by ID and removed from
            ' the grid only if that delete reports success.
            If r = Windows.Forms.DialogResult.Abort Then
                If Val(PGrid.Rows(x).Tag) = 0 Then
                    PGrid.Rows.RemoveAt(x)
                Else
                    If Cmd_Execute("Delete from " & TABLE & "_Body Where ID='" & Val(PGrid.Rows(x).Tag) & "'") = True Then
                        PGrid.Rows.RemoveAt(x)
                    End If
                End If
            End If
            ' The taxable and tax totals are zeroed before Calculation runs.
            LTaxable.Text = 0
            LTax.Text = 0
            Calculation()
        End If
    End Sub
    Private Sub GroupControl1_Click(sender As Object, e As EventArgs) Handles GroupControl1.Click
        F4_PurchaseDetails()
    End Sub
    ''' <summary>
    ''' Copies the supplier bill header (bill number, date, supplier, cost centre, amount, types,
    ''' piece and weight counts, salesman and verifier) into Purchaseform. On OK it copies the
    ''' edited values back and calls Accountinfor, then returns True; any other result returns
    ''' False. An exception during the copy-back stops it at that point, but the function still
    ''' returns True.
    ''' </summary>
    Function F4_PurchaseDetails() As Boolean
        Dim frm As New Purchaseform
        frm.TBillNo.Focus()
        frm.TBillNo.Text = RefVNO.Text
        ' When no reference date is set, the dialog starts at today's date in yyyy-MM-dd form.
        If RefDate.Text <> "" Then
            frm.TDate.EditValue = RefDate.Tag
        Else
            frm.TDate.EditValue = Format(Now.Date, "yyyy-MM-dd")
        End If
        frm.Supplier.Text = TAccount.Text
        frm.Supplier.Tag = TAccount.Tag
        frm.CostCenter.Text = TCostcenter.Text
        frm.CostCenter.Tag = TCostcenter.Tag
        frm.TAmount.Text = EstLInvoiceamount.Text
        frm.Taxtype.Text = Taxtype.Text
        frm.TType.Text = Purchasetype.Text
        frm.TPCS.Text = BillPcs.Text
        frm.TWEIGHT.Text = BillWeight.Text
        frm.purchasetype = LabelControl2.Text
        ' The H-prefixed fields keep the salesman and verifier text and tags between openings of
        ' the dialog.
        frm.TSalesman.Text = HSalesman
        frm.TSalesman.Tag = HSalesmanTag
        frm.TVerified.Text = HVerified
        frm.TVerified.Tag = HVerifiedTag
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                RefVNO.Text = frm.TBillNo.Text
                ' Like TDate, the reference date keeps yyyy-MM-dd in its Tag and shows dd/MM/yyyy
                ' as its text.
                RefDate.Tag = Format(CDate(frm.TDate.EditValue), "yyyy-MM-dd")
                RefDate.Text = Format(CDate(frm.TDate.EditValue), "dd/MM/yyyy")
                EstLInvoiceamount.Text = frm.TAmount.Text
                TAccount.Tag = frm.Supplier.Tag
                TAccount.Text = frm.Supplier.Text
                Purchasetype.Text = frm.TType.Text
                BillPcs.Text = frm.TPCS.Text
                BillWeight.Text = frm.TWEIGHT.Text
                HSalesman = frm.TSalesman.Text
                HSalesmanTag = frm.TSalesman.Tag
                HVerified = frm.TVerified.Text
                HVerifiedTag = frm.TVerified.Tag
                Accountinfor()
            Catch ex As Exception

            End Try
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Opens the search dialog in LOCATION mode, selected by its Tag. The chosen location's ID
    ''' comes back in SEARCHTXT.Tag and its name in SEARCHTXT.Text.
    ''' </summary>
    Private Sub Location_Click(sender As Object, e As EventArgs) Handles LabelControl24.Click
        Dim frm As New frmSEARCHDIALOG
        frm.Tag = "LOCATION"
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Location.Tag = frm.SEARCHTXT.Tag
            Location.Text = frm.SEARCHTXT.Text
        End If
    End Sub
    ''' <summary>
    ''' Deletion needs a password that matches an ADMIN user. The same password must also be found
    ''' among ADMIN or MANAGER users, and then a Yes confirmation is required.
    ''' </summary>
    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        Dim frm As New PASSWORDFORM
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The stored password is lower-cased and compared with the lower-cased input, so the
            ' comparison in the next step ignores case.
            Dim p As String = SingleString("Select Password  from Master_User Where UserType ='ADMIN' and Password ='" & Replace(frm.TextBox1.Text, "'", "''") & "'").ToLower
            If (frm.TextBox1.Text.ToLower = p) Then
                If SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Replace(frm.TextBox1.Text, "'", "''") & "'", False) <> 0 Then
                    If MsgBox("Confirm To Delete This " & TInvoice.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Body rows are deleted before the header, and the header is deleted only
                        ' if the body delete succeeded, so a header is never left without the
                        ' chance of its body being removed first.
                        If Cmd_Execute("Delete From purchase_Body Where vno='" & Replace(TInvoice.Text, "'", "''") & "'") Then
                            If Cmd_Execute("Delete From purchase_Header Where vno='" & Replace(TInvoice.Text, "'", "''") & "'") Then
                                MsgBox("Deleted Successfully")
                                ' Setting DialogResult closes this form, and the caller sees OK
                                ' after a successful delete.
                                Me.DialogResult = Windows.Forms.DialogResult.OK
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub BTNReprint_Click(sender As Object, e As EventArgs) Handles BTNReprint.Click
        ' Reprints the current invoice number using the current sales type.
        Set_PrintInfo(Salestype_Text, TInvoice.Text, False, "")
    End Sub
    ''' <summary>
    ''' Ensures a New_Purchase_Prefix settings row exists, created with an empty Value1 if missing.
    ''' It then asks for a new prefix, prefilled with the current one.
    ''' </summary>
    Private Sub ChangePrefixForNewPurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePrefixForNewPurchaseToolStripMenuItem.Click
        If SingleInteger("Select Count(*) From General_Settings Where DESCRIPTION='New_Purchase_Prefix'", False) = 0 Then
            Cmd_Execute("Insert Into General_Settings (Value1,DESCRIPTION)Values('', 'New_Purchase_Prefix')")
        End If
        Dim PREFX As String = SingleString("Select Value1 From General_Settings Where DESCRIPTION='New_Purchase_Prefix'")
        Dim NEWPREFX As String = Cus_Msg_Box("New Purchase Prefix", "Enter New Purchase Prefix", True, PREFX, "OK")
        ' The new prefix is saved, upper-cased and with quotes doubled, only when the confirmation
        ' returns "YES". Any other answer leaves the setting unchanged.
        If Cus_Msg_Box("New Purchase Prefix", "Confirm to update New Purchase Prefix " & NEWPREFX, False, PREFX, "YESNO") = "YES" Then
            Cmd_Execute("Update General_Settings Set Value1='" & Replace(NEWPREFX.ToUpper, "'", "''") & "' Where DESCRIPTION='New_Purchase_Prefix'")
        End If
    End Sub
End Class
