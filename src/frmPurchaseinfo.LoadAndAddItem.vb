Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraEditors.DateEdit
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.XtraMessageBox
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters


Partial Public Class frmPurchaseinfo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the form from one stored purchase, selected by ID from the tables named by TABLE. The
    ''' header row goes into the form's fields and the body rows go into PGrid, then Accountinfor
    ''' and Calculation run. If either query throws, its message is shown and the method exits, so
    ''' the later steps, including Accountinfor and Calculation, are skipped.
    ''' </summary>
    Public Sub Loaddata()
        Try
            Dim dt As New DataTable
            ' IsNull supplies defaults for the optional header columns. The salesman and verifier
            ' names are looked up from Master_account by their IDs.
            dt = Get_Datatable("Select IsNull(Type,'') as Type,IsNull(Costcenter,0) as Costcenter,VNo,IsNull(Location,0) as Location, Account,Contra,Term,IsNull(Remarks5,'') as CommodityCode,Pricelist,Date,BillTime,Quantity,TotalItems,Tax,Discount,NetAmount,Systemname,IsNull(Estimatevalue,0) as Estimatevalue,Username,Status,CashAccount,CashReceipt,RoundedPaise,InvoiceValue,TowardsVNo,Taxable,Company,ESTIMATEVALUE,RefVNo,isnull(Salesman,'') as Salesman,IsNull(Verified,'') as Verified,(Select Name from Master_account where id=p.salesman) as SalesmanName,(Select Name from Master_account where id=p.Verified) as VerifiedName,Message,Remarks6,RefDate,Remarks5,BillPcs,BillWeight From " & TABLE & "_Header P Where ID='" & ID & "'")
            ' When no header row matches, the header fields keep their current values and the body
            ' is still loaded.
            If dt.Rows.Count <> 0 Then
                Dim I As Integer = 0
                ' Only the account and cost centre IDs are set here, into Tag; this method does
                ' not fill their text.
                TAccount.Tag = dt.Rows(I)("Account")
                TCostcenter.Tag = dt.Rows(I)("costcenter")
                Location.Tag = Val(dt.Rows(I)("Location"))
                TInvoice.Text = dt.Rows(I)("VNo")
                LTerm.Text = dt.Rows(I)("Term")
                ' The date is shown in the dd/MMM/yyyy form, its Tag holds the yyyy-MM-dd form,
                ' and datevalue keeps the raw value.
                TDate.Text = Format(dt.Rows(I)("Date"), "dd/MMM/yyyy")
                TDate.Tag = Format(dt.Rows(I)("Date"), "yyyy-MM-dd")
                datevalue = dt.Rows(I)("Date")
                RefVNO.Text = dt.Rows(I)("RefVNo").ToString
                ' Type becomes both the window title and this label's caption.
                Me.Text = dt.Rows(I)("Type")
                LabelControl2.Text = dt.Rows(I)("Type")
                EstLInvoiceamount.Text = dt.Rows(I)("Estimatevalue")
                ' Val of ToString turns a null column into 0, because DBNull converts to an empty
                ' string.
                BillWeight.Text = Val(dt.Rows(I)("BillWeight").ToString)
                BillPcs.Text = Val(dt.Rows(I)("BillPcs").ToString)
                Purchasetype.Text = dt.Rows(I)("CommodityCode")
                ' A null RefDate leaves RefDate's text and Tag as they were.
                If Not IsDBNull(dt.Rows(I)("RefdATE")) Then
                    RefDate.Text = Format(dt.Rows(I)("RefdATE"), "dd/MM/yyyy")
                    RefDate.Tag = Format(dt.Rows(I)("RefdATE"), "yyyy-MM-dd")
                End If
                ' Each name goes to its H field as text (null becomes empty), and each ID goes to
                ' its Tag field.
                HSalesman = dt.Rows(I)("Salesmanname").ToString
                HSalesmanTag = dt.Rows(I)("Salesman")
                HVerified = dt.Rows(I)("VerifiedName").ToString
                HVerifiedTag = dt.Rows(I)("Verified")

            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Try
            Dim dt As New DataTable
            ' Loads every body line whose IDV is this purchase. Product, purity and tax names come
            ' from master-table subqueries, and missing amounts default to 0.
            dt = Get_Datatable("Select ID,VNo,Product,(Select Name from Master_Product Where B.Product=ID) as Name,IsNull((Select Barcode from Master_Product Where B.Product=ID),'') as Barcode,ProductType,Purity as PurityID,IsNull((Select Name from Master_Group Where id=B.Purity),'') as Purity,Pricetype,BatchNo,Quantity,Weight,PurityLessWeight,NetWeight,ISNULL(Wastagesrate,0) AS Wastagesrate,ISNULL(Wastages,0) AS Wastages,Touch,PureWeight,Purchaserate,IsNull(DiscountAmount,0) as DiscountAmount,isnull(MakingCharge,0) as MakingCharge,Isnull(AddCharge,0) as Addcharge,ISNULL(StAmount,0) AS Stamount,isnull(Taxable,0) as Taxable,IsNull((Select Name from Master_Account Where ID=B.Tax),'') as TaxName,(Select TaxRate from Master_Account Where ID=B.Tax) as TaxRate,IsNull(Tax,0) as Tax,IsNull(TaxAmount,0) as Taxamount,isnull(HMRate,0) as HMRate,IsNull(HMGross,0) as HMGross,isnull((Select Name from Master_Account Where ID=B.HMTax),'') as HMTaxName,isnull((Select TaxRate from Master_Account Where ID=B.HMTax),0) as HMTaxRate,isnull(HmTax,0) as HMTax,IsNull(HMTaxamount,0) as HMTaxamount,isNull(HMAmount,0) as HMAmount,IsNull(NetAmount,0) as Netamount,IsNull(Tcs,0) as Tcs,isnull(TcsAmount,0) as TcsAmount,isnull(NetValue,0) as Netvalue,Inclrate,Company,Username,Systemname,isnull(Remarks1,'') as remarks1,IsNull(Dustweight,0) as DustWeight from " & TABLE & "_Body B Where IDV='" & ID & "'")
            ' Rows(i) is the row just added only when PGrid starts empty. Rows already in the grid
            ' would offset this pairing.
            For i As Integer = 0 To dt.Rows.Count - 1
                PGrid.Rows.Add()
                ' The row's Tag holds the stored body ID. In Est2OldPurchase mode it is set to 0,
                ' which drops that link.
                PGrid.Rows(i).Tag = dt.Rows(i)("ID")
                If Me.AccessibleDescription = "Est2OldPurchase" Then
                    PGrid.Rows(i).Tag = 0
                End If
                ' Throughout, a cell's Value holds the display name and its Tag holds the ID, as
                ' with Product, Purity, Tax and HMTax.
                PGrid.Rows(i).Cells(Barcode.Name).Value = dt.Rows(i)("Barcode")
                PGrid.Rows(i).Cells(Product.Name).Value = dt.Rows(i)("Name")
                PGrid.Rows(i).Cells(Product.Name).Tag = dt.Rows(i)("Product")
                PGrid.Rows(i).Cells(ProductType.Name).Value = dt.Rows(i)("ProductType")
                PGrid.Rows(i).Cells(Purity.Name).Tag = Val(dt.Rows(i)("PurityID"))
                PGrid.Rows(i).Cells(Purity.Name).Value = dt.Rows(i)("Purity")
                PGrid.Rows(i).Cells(Quantity.Name).Value = Val(dt.Rows(i)("Quantity"))
                PGrid.Rows(i).Cells(GrsWt.Name).Value = Val(dt.Rows(i)("Weight"))
                PGrid.Rows(i).Cells(LessWt.Name).Value = Val(dt.Rows(i)("PurityLessWeight"))
                PGrid.Rows(i).Cells(NetWt.Name).Value = Val(dt.Rows(i)("NetWeight"))
                PGrid.Rows(i).Cells(Touch.Name).Value = Val(dt.Rows(i)("Touch"))
                PGrid.Rows(i).Cells(WastagesRate.Name).Value = Val(dt.Rows(i)("WastagesRate"))
                PGrid.Rows(i).Cells(Wastages.Name).Value = Val(dt.Rows(i)("Wastages"))
                PGrid.Rows(i).Cells(PureWeight.Name).Value = Val(dt.Rows(i)("PureWeight"))
                PGrid.Rows(i).Cells(PurchaseRate.Name).Value = Val(dt.Rows(i)("PurchaseRate"))
                PGrid.Rows(i).Cells(Stoneamount.Name).Value = Val(dt.Rows(i)("Stamount"))
                PGrid.Rows(i).Cells(Mc.Name).Value = Val(dt.Rows(i)("MakingCharge"))
                PGrid.Rows(i).Cells(Discount.Name).Value = Val(dt.Rows(i)("Discountamount"))
                PGrid.Rows(i).Cells(Additional.Name).Value = Val(dt.Rows(i)("addCharge"))
                PGrid.Rows(i).Cells(Taxable.Name).Value = Val(dt.Rows(i)("Taxable"))
                PGrid.Rows(i).Cells(Tax.Name).Value = dt.Rows(i)("TaxName")
                PGrid.Rows(i).Cells(Tax.Name).Tag = Val(dt.Rows(i)("Tax"))
                ' The tax rate goes into ToolTipText, matching frmPurchaseproduct, whose
                ' Calculation reads GST rates from a tooltip. TaxRate has no IsNull in the query,
                ' so ToString with Val maps a null rate to 0.
                PGrid.Rows(i).Cells(Tax.Name).ToolTipText = Val(dt.Rows(i)("TaxRate").ToString)
                PGrid.Rows(i).Cells(Taxamount.Name).Value = Val(dt.Rows(i)("Taxamount"))
                PGrid.Rows(i).Cells(HMRate.Name).Value = Val(dt.Rows(i)("HMRate"))
                PGrid.Rows(i).Cells(HMGross.Name).Value = Val(dt.Rows(i)("HMGross"))
                PGrid.Rows(i).Cells(HMTax.Name).Value = dt.Rows(i)("HMTaxName")
                PGrid.Rows(i).Cells(HMTax.Name).Tag = Val(dt.Rows(i)("HMTax"))
                PGrid.Rows(i).Cells(HMTax.Name).ToolTipText = Val(dt.Rows(i)("HMTaxRate"))
                PGrid.Rows(i).Cells(HMTaxamount.Name).Value = Val(dt.Rows(i)("HMTaxamount"))
                PGrid.Rows(i).Cells(HMAmount.Name).Value = Val(dt.Rows(i)("HMAmount"))
                PGrid.Rows(i).Cells(Netamount.Name).Value = Val(dt.Rows(i)("Netamount"))
                PGrid.Rows(i).Cells(TCS.Name).Value = Val(dt.Rows(i)("TCS"))
                PGrid.Rows(i).Cells(TCSAmt.Name).Value = Val(dt.Rows(i)("TCSAmount"))
                PGrid.Rows(i).Cells(Netvalue.Name).Value = Val(dt.Rows(i)("Netvalue"))
                ' Remarks1 is kept both in the Netvalue cell's Tag and in the Remarks column.
                PGrid.Rows(i).Cells(Netvalue.Name).Tag = dt.Rows(i)("REmarks1")
                PGrid.Rows(i).Cells(Remarks.Name).Value = dt.Rows(i)("REmarks1")
                PGrid.Rows(i).Cells(EditButton.Name).Value = "Edit"
                ' The LessWt cell's Value is the less weight and its Tag is the dust weight, the
                ' same pairing BTNNEw takes from Frm.DustWt.
                PGrid.Rows(i).Cells(LessWt.Name).Tag = Val(dt.Rows(i)("DustWeight"))

            Next
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' Runs only after both loads succeed.
        Accountinfor()
        Calculation()
    End Sub

    ''' <summary>
    ''' Opens frmPurchaseproduct for a new line, carrying the purchase type. On OK it appends one
    ''' PGrid row copied from the dialog's fields, using the same cell layout Loaddata uses.
    ''' </summary>
    Private Sub BTNNEw_Click(sender As Object, e As EventArgs) Handles BTNNEw.Click


        Dim Frm As New frmPurchaseproduct
        Frm.PURCHASETYPE = Purchasetype.Text
        If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim I As Integer = PGrid.Rows.Count
            PGrid.Rows.Add()
            PGrid.Rows(I).Cells(Barcode.Name).Value = Frm.Itemcode.Text
            PGrid.Rows(I).Cells(Product.Name).Value = Frm.Itemname.Text
            ' Val turns a missing Tag into 0 for the product, purity, GST and hallmark tax IDs.
            PGrid.Rows(I).Cells(Product.Name).Tag = Val(Frm.Itemname.Tag)
            PGrid.Rows(I).Cells(ProductType.Name).Value = Frm.Itemtype.Text
            PGrid.Rows(I).Cells(Purity.Name).Value = Frm.Purity.Text
            PGrid.Rows(I).Cells(Purity.Name).Tag = Val(Frm.Purity.Tag)
            PGrid.Rows(I).Cells(Quantity.Name).Value = Val(Frm.Pcs.Text)
            PGrid.Rows(I).Cells(GrsWt.Name).Value = Val(Frm.Grossweight.Text)
            PGrid.Rows(I).Cells(LessWt.Name).Value = Val(Frm.Lesswt.Text)
            PGrid.Rows(I).Cells(LessWt.Name).Tag = Val(Frm.DustWt.Text)
            PGrid.Rows(I).Cells(NetWt.Name).Value = Val(Frm.Netweight.Text)
            PGrid.Rows(I).Cells(Touch.Name).Value = Val(Frm.Touch.Text)
            PGrid.Rows(I).Cells(WastagesRate.Name).Value = Val(Frm.WastageRate.Text)
            PGrid.Rows(I).Cells(Wastages.Name).Value = Val(Frm.Wastages.Text)
            PGrid.Rows(I).Cells(PureWeight.Name).Value = Val(Frm.Purewt.Text)
            PGrid.Rows(I).Cells(PurchaseRate.Name).Value = Val(Frm.Rate.Text)
            PGrid.Rows(I).Cells(Stoneamount.Name).Value = Val(Frm.Mc.Text)
            PGrid.Rows(I).Cells(Mc.Name).Value = Val(Frm.Mc.Text)
            PGrid.Rows(I).Cells(Discount.Name).Value = Val(Frm.Discount.Text)
            PGrid.Rows(I).Cells(Additional.Name).Value = Val(Frm.Addcharge.Text)
            ' Grossamount is the dialog's taxable figure: the basis (pure weight, or pieces for a
            ' piece-rated item) times the rate, plus MC and additional charge, minus discount.
            PGrid.Rows(I).Cells(Taxable.Name).Value = Val(Frm.Grossamount.Text)
            PGrid.Rows(I).Cells(Tax.Name).Value = Frm.GST.Text
            PGrid.Rows(I).Cells(Tax.Name).Tag = Val(Frm.GST.Tag)
            ' The dialog's SetTax stores the tax rate in ToolTip, so Val reads it as a number.
            PGrid.Rows(I).Cells(Tax.Name).ToolTipText = Val(Frm.GST.ToolTip)
            PGrid.Rows(I).Cells(Taxamount.Name).Value = Val(Frm.GSTAmount.Text)
            PGrid.Rows(I).Cells(HMRate.Name).Value = Val(Frm.HMRate.Text)
            PGrid.Rows(I).Cells(HMGross.Name).Value = Val(Frm.HMGross.Text)
            PGrid.Rows(I).Cells(HMTax.Name).Value = Frm.HMTax.Text
            PGrid.Rows(I).Cells(HMTax.Name).Tag = Val(Frm.HMTax.Tag)
            PGrid.Rows(I).Cells(HMTax.Name).ToolTipText = Val(Frm.HMTax.ToolTip)
            PGrid.Rows(I).Cells(HMTaxamount.Name).Value = Val(Frm.HMTaxamt.Text)
            ' HMAmount is built from two dialog fields. For example, 2 pieces at an HM rate of 45
            ' give an HMGross of 90, and 18% tax adds 16.2, so HMAmount is 106.2.
            PGrid.Rows(I).Cells(HMAmount.Name).Value = Val(Frm.HMTaxamt.Text) + Val(Frm.HMGross.Text)
            PGrid.Rows(I).Cells(Netamount.Name).Value = Val(Frm.Netamount.Text)

            PGrid.Rows(I).Cells(TCS.Name).Value = Val(Frm.TCS.Text)
            PGrid.Rows(I).Cells(TCSAmt.Name).Value = Val(Frm.TCSAmount.Text)
            ' NetValue is the net amount plus the TCS amount.
            PGrid.Rows(I).Cells(Netvalue.Name).Value = Val(Frm.NetValue.Text)
            PGrid.Rows(I).Cells(Netvalue.Name).Tag = Frm.Remark.Text
            PGrid.Rows(I).Cells(Remarks.Name).Value = Frm.Remark.Text
            PGrid.Rows(I).Cells(EditButton.Name).Value = "Edit"


        End If
        ' The dialog is disposed whether it closed with OK or not, after every needed value has
        ' been copied out.
        Frm.Dispose()
        ' Both labels are zeroed on every path, just before Calculation runs.
        LTaxable.Text = 0
        LTax.Text = 0
        Calculation()
    End Sub

End Class
