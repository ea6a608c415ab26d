' Loads one saved voucher from a header/body table pair and fills the purchase form's header
' fields and product grid for viewing. A single joined query returns one row per body line of the
' voucher, in body ID order. It can optionally be narrowed to lines whose order receipt quantity
' is nonzero. The first row supplies the header fields, and every row fills the grid row with the
' same index, with extra per-product lookups against the master tables. Summations and
' Accountinfor are re-run after each row, and the form-level flags Mode, DataView and ViewData are
' set along the way.
Imports DevExpress.XtraEditors
Imports Microsoft.SqlServer.Management.Smo

Partial Public Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' TableName is a prefix, and "_Header" and "_Body" are appended to it to form the two table
    ''' names. OrderNo is only tested for being non-empty; its value never enters the query.
    ''' </summary>
    Public Sub VIEWRowAdd(ByVal TableName As String, ByVal VNo As String, Optional ByVal OrderNo As String = "")
        Try

            ' Grid rows are later addressed by the loop index i, so the grid must start empty for
            ' row i to line up with DT row i.
            PGrid.Rows.Clear()

            Dim OrderFilter As String = ""
            ' A line is kept only if its Sales_OrderReceipt quantity is nonzero. A line with no
            ' matching receipt row is also dropped, because NULL <> 0 is not true in SQL.
            If OrderNo <> "" Then OrderFilter = " And (Select Quantity From Sales_OrderReceipt Where VNo=SB.VNo And Product=SB.Product And BatchNo=SB.BatchNo)<>0"

            ' The WHERE clause on SH.VNo drops body rows that have no header, so each returned row
            ' carries the voucher's header columns. Missing batch data falls back to BatchID 0 and
            ' the batch code 'BASE'. VNo has its single quotes doubled so that it stays inside the
            ' string literal.
            DT = Get_Datatable("Select  IsNull(Sh.BillPcs,0) as BillPcs,IsNull(Sh.BillWeight,0) as BillWeight,IsNull(Sh.ProductType,'') as HProductType, Sh.ID,IsNull(Sh.Term,'Cash') as Cash,IsNull(Sh.PureSilver,0) as PureSilver,IsNull(Sh.PureGold,0) as PureGold,IsNull(Sb.Netweight,0) as NetWeight,(Select IsNull(Shortname,'') From Master_Product Where Id=SB.Product) As Shortname,IsNull(MakingCharge,0) as MakingCharge,IsNull(Purity,0) as Purity,IsNull(SB.ProductType,'') as ProductType,IsNull(Purity,0) as Purity,IsNull(PurityLessWeight,0) as PurityLessWeight,IsNull(WastagesRate,0) as WastagesRate,(Select IsNull(Wholesale,'') From Master_Product Where Id=SB.Product) As Wholesale,IsNull(SB.Remarks2,'') as SPLInclrate,SB.Pricelist ,IsNull((Select HUID From Master_BatchList  Where SB.BatchNo =ID),'') as HUID,isnull(discount1,0) as discount1,IsNull(SB.PriceType,'') as PriceType,IsNull(OldSPInclRate,0) as OldSPInclRate,IsNull(OldStockbal,0) as OldStockbal ,Message,IsNull(deductionrate1,0) as deductionrate1,IsNull(deductionamount1,0) as deductionamount1,IsNull(sb.CessRate,0) as CessRate,IsNull(sb.CessAmount,0) as CessAmount,IsNull(SB.Othercostrate1,0) as Othercostrate1,IsNull(SB.Othercostrate2,0) as Othercostrate2,IsNull(Othercostamount1,0) as Othercostamount1,IsNull(Othercostamount2,0) as Othercostamount2, SB.Product ,ISNull(ESTIMATEVALUE,0) as ESTIMATEVALUE,IsNull((Select Min(Comment1) From Master_BatchList  Where SB.BatchNo =ID),'') as Comment1,IsNull((Select Min(Comment3) From Master_BatchList  Where SB.BatchNo =ID),'') as Comment3,sb.inclrate,Sb.Weightscale,sb.weight,SH.TowardsVNo,SB.Pricelist as BPriceList,IsNull(SB.Taxable,0) As Taxable,SB.Package,iSnULL(SB.BatchNo,0) as BatchID,isNull((Select BatchNo From Master_BatchList Where ID=SB.BatchNo),'BASE') as BatchNo,IsNull(SB.DiscountRate,0) As DiscountRate,IsNull(SB.DiscountAmount,0)  As DiscountAmount,IsNull(SB.PurchaseRate,0)  As PurchaseRate,IsNull(SB.MRPRate,0)  As  MRPRate,IsNull(SB.SalesRate,0)  As SalesRate,IsNull(SB.Quantity,0)  As Quantity,SB.Unit,IsNull(SB.UnitQty,0)  As  UnitQty,(Select Name From Master_Product Where ID=SB.FreeProduct) As FreeProductName,SB.FreeProduct,IsNull(SB.FreeProductQty,0)  As FreeProductQty ,IsNull((Select Name From Master_Size Where ID=(Select Min(Size) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BSize,IsNull((Select Name From Master_Style Where ID=(Select Min(Style) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=(Select Min(Color) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=(Select Min(Pattern) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BPattern,SB.TAX,IsNull(SB.TAXAmount,0)  As TAXAmount,IsNull(SB.NetAmount,0) As NetAmount,SH.Account,SH.Salesman,SH.Doctor,SH.Patient ,SH.Date,IsNull(SH.RefVNo,'') as RefVNo,IsNull(SH.RefDate,'') as RefDate,IsNull(SH.Remarks5,'') as CommodityCode,ISNull(SB.ID,0) as SBID,IsNull(SB.DiffGain,0) as DiffGain From " & TableName & "_Header SH Right Join " & TableName & "_Body SB On SH.VNo =SB.VNo Where SH.VNo='" & Replace(VNo, "'", "''") & "' " & OrderFilter & " Order by sb.ID")

            ' On an empty result, the grid has already been cleared. ViewData is set to True and
            ' nothing else is filled.
            If DT.Rows.Count = 0 Then MsgBox("NO DATA!") : ViewData = True : Exit Sub

            For i As Integer = 0 To DT.Rows.Count - 1

                Mode = "VIEW"
                ' DataView is True only during the Rows.Add call for the last row and is reset
                ' right after. Any code reading it during that call therefore sees it set for the
                ' final row only.
                If DT.Rows.Count - 1 = i Then DataView = True

                PGrid.Rows.Add()
                DataView = False
                ' The new row is reset through Grid_Row_Clear before any of its cells are filled.
                Grid_Row_Clear(i)

                ' Header values are repeated on every joined row, so they are read once from the
                ' first row.
                If i = 0 Then

                    ' All of these assignments share one Try. An exception at any step silently
                    ' skips the rest of the line, which is why RefDate, discount and commodity
                    ' code are also set separately below.
                    Try : BTNDELETE.Visible = True : BTNReprint.Visible = True : EstLInvoiceamount.Text = Val(DT.Rows(i).Item("ESTIMATEVALUE")) : RefVNO.Text = DT.Rows(i).Item("RefVNo") : RefDate.Text = Format(DT.Rows(i).Item("RefdATE"), "dd/MM/yyyy") : LSilverWeight.Text = Val(DT.Rows(i).Item("PureSilver")) : LGoldWeight.Text = Val(DT.Rows(i).Item("PureGold")) : LPRODUCTTYPE.Text = DT.Rows(i).Item("HProductType") : BillWeight.Text = Val(DT.Rows(i).Item("BillWeight")) : BillPcs.Text = Val(DT.Rows(i).Item("BillPcs")) : Catch ex As Exception : End Try

                    ' This overwrites any formatted RefDate from the line above with the raw
                    ' column value.
                    Try : RefDate.Text = DT.Rows(i).Item("RefDate") : Catch ex As Exception : End Try
                    Try : CashDiscounttxt.Text = Val(DT.Rows(i).Item("Discount1")) : Catch ex As Exception : End Try
                    Try : CommodityCode.Text = DT.Rows(i).Item("CommodityCode") : Catch ex As Exception : End Try
                    ' The date is shown as the weekday name, day, month name and four-digit year,
                    ' separated by commas.
                    DateValue = DT.Rows(i).Item("Date") : TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
                    DateValue = DT.Rows(i).Item("Date")

                    ' The Tag keeps the account ID while the Text shows the name looked up for
                    ' that ID.
                    TAccount.Tag = DT.Rows(i).Item("Account") : TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(i).Item("Account") & "'")
                    TMessage.Text = DT.Rows(i).Item("Message")

                    ' Val yields 0 if the header ID is not numeric.
                    VNoId = Val(DT.Rows(i).Item("Id"))
                End If

                ' Each product triggers several separate single-value queries against
                ' Master_Product, one per setting copied into a Tag or cell.
                PGrid.Rows(i).Tag = SingleInteger("Select Batch From Master_Product Where ID='" & DT.Rows(i).Item("Product") & "'", False)

                PGrid.Rows(i).Cells("Weightscale").Tag = SingleInteger("Select Weightscale From Master_Product Where ID='" & DT.Rows(i).Item("Product") & "'", False)
                PGrid.Rows(i).Cells("inclrate").Tag = SingleInteger("Select inclrate From Master_Product Where ID='" & DT.Rows(i).Item("Product") & "'", False)
                PGrid.Rows(i).Cells("BatchNO").Value = DT.Rows(i).Item("BatchNO")
                PGrid.Rows(i).Cells(HUID.Name).Value = DT.Rows(i).Item(HUID.Name)
                PGrid.Rows(i).Cells(MakingCharge.Name).Value = DT.Rows(i).Item(MakingCharge.Name)
                PGrid.Rows(i).Cells(WastagesRate.Name).Value = DT.Rows(i).Item(WastagesRate.Name)

                PGrid.Rows(i).Cells(ProductType.Name).Value = DT.Rows(i).Item(ProductType.Name)
                ' The HUID cell's Tag carries the product's Wholesale value through Val, so a
                ' non-numeric value becomes 0.
                PGrid.Rows(i).Cells(HUID.Name).Tag = Val(DT.Rows(i).Item("WholeSale"))
                PGrid.Rows(i).Cells(Barcode.Name).Value = DT.Rows(i).Item("BatchNO")

                PGrid.Rows(i).Cells(PRICELIST.Name).Value = DT.Rows(i).Item(PRICELIST.Name)
                PGrid.Rows(i).Cells(Pricetype.Name).Value = DT.Rows(i).Item(Pricetype.Name)

                PGrid.Rows(i).Cells(Purity.Name).Value = DT.Rows(i).Item(Purity.Name)
                PGrid.Rows(i).Cells(NetWeight.Name).Value = DT.Rows(i).Item(NetWeight.Name)
                PGrid.Rows(i).Cells("inclrate").Value = DT.Rows(i).Item("inclrate")
                ' The BatchNO cell shows the batch code in Value and keeps the batch ID in Tag,
                ' which is 0 when the line has no batch.
                PGrid.Rows(i).Cells("BatchNO").Tag = DT.Rows(i).Item("BatchID")
                PGrid.Rows(i).Cells("Product").Tag = DT.Rows(i).Item("PRODUCT")
                PGrid.Rows(i).Cells(Purity.Name).Tag = DT.Rows(i).Item(Purity.Name)
                PGrid.Rows(i).Cells(PurityLessWeight.Name).Value = DT.Rows(i).Item(PurityLessWeight.Name)

                PGrid.Rows(i).Cells(Shortname.Name).Value = DT.Rows(i).Item("Shortname")


                PGrid.Rows(i).Cells("Company").Value = SingleString("Select Parent From Master_Product Where ID='" & DT.Rows(i).Item("Product") & "'")
                PGrid.Rows(i).Cells("Location").Value = SingleString("SELECT NAME FROM Master_Location WHERE ID IN ( SELECT Location FROM Master_Product WHERE ID='" & DT.Rows(i).Item("Product") & "')")
                PGrid.Rows(i).Cells("Product").Value = SingleString("Select Name From Master_Product  Where ID='" & DT.Rows(i).Item("Product") & "'")
                ' Balance is matched by product and batch code text, which may be the fallback
                ' 'BASE'.
                PGrid.Rows(i).Cells("BalanceQty").Value = SingleString("Select Quantity  From Master_BatchList Where Product='" & DT.Rows(i).Item("Product") & "' And BatchNo='" & Replace(DT.Rows(i).Item("BatchNO").ToString, "'", "''") & "'")

                PGrid.Rows(i).Cells("Barcode").Value = DT.Rows(i).Item("BatchNO")
                PGrid.Rows(i).Cells(ProductType.Name).Value = DT.Rows(i).Item(ProductType.Name)

                PGrid.Rows(i).Cells("Package").Value = DT.Rows(i).Item("Package")
                PGrid.Rows(i).Cells("DiscountRate").Value = DT.Rows(i).Item("DiscountRate")
                PGrid.Rows(i).Cells("DiscountAmount").Value = DT.Rows(i).Item("DiscountAmount")
                PGrid.Rows(i).Cells("PurchaseRate").Value = Val(DT.Rows(i).Item("PurchaseRate"))
                ' The factor 1 + 1e-7 nudges values sitting at a rounding midpoint upward before
                ' Math.Round, which rounds halves to even. For example, 10.005 alone rounds to
                ' 10.00, but 10.0050010005 rounds to 10.01. If this fails, the cell is left as it
                ' was.
                Try : PGrid.Rows(i).Cells("MRPRate").Value = Math.Round(CDec(Val(DT.Rows(i).Item("MRPRate")) * (1 + 1 / 10000000)), 2) : Catch ex As Exception : End Try
                PGrid.Rows(i).Cells("SalesRate").Value = Math.Round(CDec(DT.Rows(i).Item("SalesRate")), 2)

                ' The Tax cell keeps the tax account ID in Tag, its name in Value (set below), and
                ' the TAXAmount Tag holds that account's TaxRate.
                PGrid.Rows(i).Cells("Tax").Tag = DT.Rows(i).Item("Tax")
                PGrid.Rows(i).Cells("inclrate").Value = DT.Rows(i).Item("inclrate")
                PGrid.Rows(i).Cells("inclrate").ToolTipText = DT.Rows(i).Item("inclrate")
                PGrid.Rows(i).Cells("Tax").Value = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(i).Item("Tax") & "'")
                PGrid.Rows(i).Cells(Taxable.Name).Value = DT.Rows(i).Item(Taxable.Name)
                PGrid.Rows(i).Cells("TaxAmount").Value = DT.Rows(i).Item("TaxAmount")
                PGrid.Rows(i).Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & DT.Rows(i).Item("Tax") & "'")
                ' Quantity keeps three decimals, while rates and amounts are rounded to two.
                PGrid.Rows(i).Cells("Quantity").Value = Math.Round(CDec(DT.Rows(i).Item("Quantity")), 3)
                PGrid.Rows(i).Cells("Pricelist").Value = DT.Rows(i).Item("BPricelist")
                ' The batch attribute names share one Try, so a failure leaves the remaining
                ' attributes unset.
                Try
                    PGrid.Rows(i).Cells("BSize").Value = DT.Rows(i).Item("BSize")
                    PGrid.Rows(i).Cells("BPattern").Value = DT.Rows(i).Item("BPattern")
                    PGrid.Rows(i).Cells("BStyle").Value = DT.Rows(i).Item("BStyle")
                    PGrid.Rows(i).Cells("BColor").Value = DT.Rows(i).Item("BColor")
                Catch ex As Exception

                End Try

                ' The Unit cell's Tag keeps the unit ID while its Value shows the unit name.
                PGrid.Rows(i).Cells("Unit").Tag = DT.Rows(i).Item("Unit")

                PGrid.Rows(i).Cells("Unit").Value = SingleString("Select Name From Master_Unit Where ID='" & DT.Rows(i).Item("Unit") & "'")
                PGrid.Rows(i).Cells("weightscale").Value = DT.Rows(i).Item("weightscale")
                PGrid.Rows(i).Cells("weight").Value = DT.Rows(i).Item("weight")

                PGrid.Rows(i).Cells("NetAmount").Value = Math.Round(CDec(DT.Rows(i).Item("NetAmount")), 2)

                ' Totals and account info are recomputed after every row, so only the call on the
                ' last row reflects the whole voucher.
                Summations("View")

                Accountinfor()

                ' The deduction amount is written after Summations has run for this row.
                Try : PGrid.Rows(i).Cells("deductionamount1").Value = DT.Rows(i).Item("deductionamount1") : Catch ex As Exception : End Try

            Next



        Catch ex As Exception
            ' Any unguarded failure ends loading at that row; the grid rows and header fields
            ' already filled remain on the form.
            MsgBox(ex.Message)
        Finally
        End Try
    End Sub

End Class
