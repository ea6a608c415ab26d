Imports System
Imports System.Data
Imports System.Math
Imports SelnoNix.General_Class
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills PGrid with the lines of voucher VNo, read from TableName's _Header and _Body tables,
    ''' one grid row per body row in body ID order. It also copies header values from the first line
    ''' into the form's controls. A non-empty OrderNo only switches on the order receipt filter; its
    ''' value is never used in the query.
    ''' </summary>
    Public Sub VIEWRowAdd(ByVal TableName As String, ByVal VNo As String, Optional ByVal OrderNo As String = "")
        Try
            With PGrid
                ' Rows are cleared first, so a call that finds no data or fails part way leaves
                ' the grid empty or only partly filled.
                .Rows.Clear()
                Dim SFilter As String = ""
                ' With the filter, a body line is kept only when its Sales_OrderReceipt quantity
                ' for the same VNo, product and batch is non-zero. A line with no receipt row
                ' gives NULL, which fails the <> 0 test in SQL, so that line is dropped too.
                If OrderNo <> "" Then SFilter = " And (Select Quantity From Sales_OrderReceipt Where VNo=SB.VNo And Product=SB.Product And BatchNo=SB.BatchNo)<>0"

                ' Nullable money and quantity columns are wrapped in IsNull so the later Val and
                ' Decimal.Round calls get numbers. The filter on SH.VNo keeps only body rows whose
                ' header matches, so the right join returns no unmatched body rows. Batch size,
                ' style, color and pattern are turned into names through Master_BatchList and
                ' their master tables.
                DT = Get_Datatable("Select (Select IsNull(Shortname,'') From Master_Product Where Id=SB.Product) As Shortname,(Select IsNull(Wholesale,'') From Master_Product Where Id=SB.Product) As Wholesale,IsNull(SB.Remarks2,'') as SPLInclrate,SB.Pricelist ,IsNull((Select HUID From Master_BatchList  Where SB.BatchNo =ID),'') as HUID,isnull(discount1,0) as discount1,IsNull(OldSPInclRate,0) as OldSPInclRate,IsNull(OldStockbal,0) as OldStockbal ,Message,(Select BWeight From Master_BatchList  Where SB.BatchNo =ID) as BWeight,IsNull(deductionrate1,0) as deductionrate1,IsNull(deductionamount1,0) as deductionamount1,IsNull(sb.CessRate,0) as CessRate,IsNull(sb.CessAmount,0) as CessAmount,IsNull(SB.Othercostrate1,0) as Othercostrate1,IsNull(SB.Othercostrate2,0) as Othercostrate2,IsNull(Othercostamount1,0) as Othercostamount1,IsNull(Othercostamount2,0) as Othercostamount2, SB.Product ,ISNull(ESTIMATEVALUE,0) as ESTIMATEVALUE,(Select Min(Comment1) From Master_BatchList  Where SB.BatchNo =ID) as Comment1,(Select Min(Comment3) From Master_BatchList  Where SB.BatchNo =ID) as Comment3,sb.inclrate,Sb.Weightscale,sb.weight,SH.TowardsVNo,SB.Pricelist as BPriceList,IsNull(SB.Gross,0) As Gross,SB.Package,SB.BatchNo as BatchID,(Select BatchNo From Master_BatchList Where ID=SB.BatchNo) as BatchNo,IsNull(SB.DiscountRate,0) As DiscountRate,IsNull(SB.DiscountAmount,0)  As DiscountAmount,IsNull(SB.PurchaseRate,0)  As PurchaseRate,IsNull(SB.MRPRate,0)  As  MRPRate,IsNull(SB.SalesRate,0)  As SalesRate,IsNull(SB.Quantity,0)  As Quantity,SB.Unit,IsNull(SB.UnitQty,0)  As  UnitQty,(Select Name From Master_Product Where ID=SB.FreeProduct) As FreeProductName,SB.FreeProduct,IsNull(SB.FreeProductQty,0)  As FreeProductQty ,IsNull((Select Name From Master_Size Where ID=(Select Min(Size) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BSize,IsNull((Select Name From Master_Style Where ID=(Select Min(Style) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=(Select Min(Color) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=(Select Min(Pattern) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BPattern,SB.TAX,IsNull(SB.TAXAmount,0)  As TAXAmount,IsNull(SB.NetAmount,0) As NetAmount,SH.Account,SH.Salesman,SH.Doctor,SH.Patient ,SH.Date,IsNull(SH.RefVNo,'') as RefVNo,IsNull(SH.RefDate,'') as RefDate,IsNull(SH.Remarks5,'') as CommodityCode,ISNull(SB.ID,0) as SBID,IsNull(SB.DiffGain,0) as DiffGain From " & TableName & "_Header SH Right Join " & TableName & "_Body SB On SH.VNo =SB.VNo Where SH.VNo='" & Replace(VNo, "'", "''") & "' " & SFilter & " Order by sb.ID")
                If DT.Rows.Count = 0 Then
                    ' ViewData is raised and the method returns before any grid row is added.
                    MsgBox("NO DATA!") : ViewData = True : Exit Sub
                End If
                For i = 0 To DT.Rows.Count - 1
                    Mode = "VIEW"
                    ' DataView is True only while the last row is being added and is lowered right
                    ' after, so code that reacts to the add sees True only for the final line.
                    If DT.Rows.Count - 1 = i Then DataView = True
                    .Rows.Add()
                    DataView = False
                    Grid_Row_Clear(i)
                    ' Header columns repeat on every joined row, so they are read once, from the
                    ' first line. Each read has its own Try so one bad value does not skip the
                    ' rest.
                    If i = 0 Then
                        Try
                            BTNDELETE.Visible = True
                            BTNReprint.Visible = True
                            EstNetamountLBL.Text = Val(DT.Rows(i)("ESTIMATEVALUE"))
                            RefVNO.Tag = Format(DT.Rows(i)("RefVNo"), "yyyy-MM-dd")
                            RefDate.Text = Format(DT.Rows(i)("RefVNo"), "dd/MM/yyyy")
                        Catch ex As Exception
                        End Try
                        Try
                            ' When the RefDate column converts, it replaces the text set just
                            ' above.
                            RefDate.Text = DT.Rows(i)("RefDate")
                        Catch ex As Exception
                        End Try
                        Try
                            CashDiscounttxt.Text = Val(DT.Rows(i)("Discount1"))
                        Catch ex As Exception
                        End Try
                        Try
                            CommodityCode.Text = DT.Rows(i)("CommodityCode")
                        Catch ex As Exception
                        End Try
                        DateValue = DT.Rows(i)("Date")
                        ' The date is shown in long form with weekday, day, month name and year,
                        ' while DateValue keeps the raw value.
                        TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
                        DateValue = DT.Rows(i)("Date")
                        TAccount.Tag = DT.Rows(i)("Account")
                        ' The header's Account ID is shown as the account's name, and the ID stays
                        ' in the Tag.
                        TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(i)("Account") & "'")
                        TMessage.Text = DT.Rows(i)("Message")
                    End If
                    ' Product-level settings are looked up per row and kept in tags: the row tag
                    ' holds the product's Batch value, and the Weightscale and inclrate cells hold
                    ' the matching Master_Product values.
                    .Rows(i).Tag = SingleInteger("Select Batch From Master_Product Where ID='" & DT.Rows(i)("Product") & "'", False)
                    .Rows(i).Cells("Weightscale").Tag = SingleInteger("Select Weightscale From Master_Product Where ID='" & DT.Rows(i)("Product") & "'", False)
                    .Rows(i).Cells("inclrate").Tag = SingleInteger("Select inclrate From Master_Product Where ID='" & DT.Rows(i)("Product") & "'", False)
                    .Rows(i).Cells("BatchNO").Value = DT.Rows(i)("BatchNO")
                    .Rows(i).Cells(HUID.Name).Value = DT.Rows(i)(HUID.Name)
                    ' The HUID cell shows the batch's HUID, while its Tag carries the product's
                    ' Wholesale value as a number.
                    .Rows(i).Cells(HUID.Name).Tag = Val(DT.Rows(i)("WholeSale"))
                    .Rows(i).Cells(Barcode.Name).Value = DT.Rows(i)("BatchNO")
                    .Rows(i).Cells(PRICELIST.Name).Value = DT.Rows(i)(PRICELIST.Name)
                    .Rows(i).Cells("inclrate").Value = DT.Rows(i)("inclrate")
                    ' The BatchNO cell shows the batch number text, but its Tag holds the batch
                    ' ID; the order receipt lookup further down uses this Tag.
                    .Rows(i).Cells("BatchNO").Tag = DT.Rows(i)("BatchID")
                    Try
                        .Rows(i).Cells(ID.Name).Value = Val(DT.Rows(i)("SBID"))
                        .Rows(i).Cells(DiffGain.Name).Value = Val(DT.Rows(i)("DiffGain"))
                        .Rows(i).Cells(OldSPLRate.Name).Value = Val(DT.Rows(i)("OldSPInclRate"))
                        .Rows(i).Cells(OldStockbal.Name).Value = Val(DT.Rows(i)("OldStockbal"))
                    Catch ex As Exception

                    End Try
                    Try
                        ' Remarks1 is filled only when the batch's Comment1 is non-zero. The
                        ' Double is scaled by a factor just above 1 before Decimal.Round, which
                        ' rounds halves to even. This makes a value such as 2.345 become 2.35
                        ' instead of 2.34.
                        If Val(DT.Rows(i)("Comment1")) <> 0 Then
                            Dim Comment1 As Decimal = Val(DT.Rows(i)("Comment1")) * 1.000000001
                            .Rows(i).Cells("Remarks1").Value = Decimal.Round(Comment1, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        ' Style 103 formats the expiry as dd/mm/yyyy, and a missing date becomes
                        ' an empty string. This lookup and the next two read Master_BatchList by
                        ' product and batch number text, not by batch ID.
                        .Rows(i).Cells("BExpiryDate").Value = SingleString("Select IsNull(CONVERT(Nvarchar(20),Expirydate,103),'') as BExpirydate  From Master_BatchList Where Product='" & Replace(DT.Rows(i)("Product").ToString, "'", "''") & "' And BatchNo='" & Replace(DT.Rows(i)("BatchNO").ToString, "'", "''") & "'")
                    Catch ex As Exception
                    End Try

                    Try
                        .Rows(i).Cells("BDescription").Value = SingleString("Select IsNull(BDescription,'')  From Master_BatchList Where Product='" & Replace(DT.Rows(i)("Product").ToString, "'", "''") & "' And BatchNo='" & Replace(DT.Rows(i)("BatchNO").ToString, "'", "''") & "'")
                    Catch ex As Exception

                    End Try
                    Try
                        ' The BMFRDate cell is filled from the batch's Comment2 text.
                        .Rows(i).Cells("BMFRDate").Value = SingleString("Select IsNull(Comment2,'')  From Master_BatchList Where Product='" & Replace(DT.Rows(i)("Product").ToString, "'", "''") & "' And BatchNo='" & Replace(DT.Rows(i)("BatchNO").ToString, "'", "''") & "'")
                    Catch ex As Exception

                    End Try
                    Try
                        .Rows(i).Cells("BWeight").Value = DT.Rows(i)("BWeight")
                    Catch ex As Exception
                    End Try
                    .Rows(i).Cells("Product").Tag = DT.Rows(i)("PRODUCT")
                    .Rows(i).Cells(Shortname.Name).Value = DT.Rows(i)("Shortname")
                    ' Company, benefit, location and product name are separate lookups on
                    ' Master_Product; the product ID stays in the Product cell's Tag set just
                    ' above.
                    .Rows(i).Cells("Company").Value = SingleString("Select Parent From Master_Product Where ID='" & DT.Rows(i)("Product") & "'")
                    .Rows(i).Cells("Benefit").Value = SingleString("SELECT NAME FROM Master_Benefit WHERE ID IN ( SELECT BenefitName FROM Master_Product WHERE ID='" & DT.Rows(i)("Product") & "')")
                    .Rows(i).Cells("Location").Value = SingleString("SELECT NAME FROM Master_Location WHERE ID IN ( SELECT Location FROM Master_Product WHERE ID='" & DT.Rows(i)("Product") & "')")

                    .Rows(i).Cells("Product").Value = SingleString("Select Name From Master_Product  Where ID='" & DT.Rows(i)("Product") & "'")
                    ' BalanceQty shows the batch's current quantity in Master_BatchList, not the
                    ' quantity on this voucher.
                    .Rows(i).Cells("BalanceQty").Value = SingleString("Select Quantity  From Master_BatchList Where Product='" & Replace(DT.Rows(i)("Product").ToString, "'", "''") & "' And BatchNo='" & Replace(DT.Rows(i)("BatchNO").ToString, "'", "''") & "'")
                    .Rows(i).Cells("Barcode").Value = DT.Rows(i)("BatchNO")
                    .Rows(i).Cells("Package").Value = DT.Rows(i)("Package")
                    .Rows(i).Cells("DiscountRate").Value = DT.Rows(i)("DiscountRate")
                    .Rows(i).Cells("DiscountAmount").Value = DT.Rows(i)("DiscountAmount")
                    .Rows(i).Cells("PurchaseRate").Value = Val(DT.Rows(i)("PurchaseRate"))
                    Try
                        ' MRP gets the same small upward scaling before rounding to 2 places; a
                        ' failed conversion leaves the cell unchanged.
                        .Rows(i).Cells("MRPRate").Value = Decimal.Round(CDec(Val(DT.Rows(i)("MRPRate")) * 1.0000001), 2)
                    Catch ex As Exception
                    End Try

                    ' SalesRate is rounded without the scaling, so a midpoint rounds to even here:
                    ' 2.345 becomes 2.34. The TEXTILES branch below may overwrite it.
                    .Rows(i).Cells("SalesRate").Value = Decimal.Round(DT.Rows(i)("SalesRate"), 2)
                    .Rows(i).Cells("Tax").Tag = DT.Rows(i)("Tax")
                    .Rows(i).Cells("inclrate").Value = DT.Rows(i)("inclrate")
                    .Rows(i).Cells("inclrate").ToolTipText = DT.Rows(i)("inclrate")
                    ' The Tax cell shows the tax account's name with its ID in the Tag, and
                    ' TAXAmount's Tag holds that account's TaxRate.
                    .Rows(i).Cells("Tax").Value = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(i)("Tax") & "'")
                    .Rows(i).Cells("Gross").Value = DT.Rows(i)("Gross")
                    .Rows(i).Cells("TaxAmount").Value = DT.Rows(i)("TaxAmount")
                    .Rows(i).Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & DT.Rows(i)("Tax") & "'")
                    ' Quantity keeps three decimals, rounding halves to even: 1.2345 becomes
                    ' 1.234.
                    .Rows(i).Cells("Quantity").Value = Decimal.Round(DT.Rows(i)("Quantity"), 3)
                    .Rows(i).Cells("Pricelist").Value = DT.Rows(i)("BPricelist")

                    ' The test is case-insensitive and uses TableName. For sales order and
                    ' delivery note tables, the quantity is replaced by the receipt quantity
                    ' matched on VNo, product and batch ID, and the source VNo is kept in
                    ' OrderDeliveryVNo. A fresh invoice number for the form's own TABLE is then
                    ' generated on every such row.
                    If TableName.ToLower.Contains("salesorder") Or TableName.ToLower.Contains("deliverynote") Then
                        Dim Qty As Decimal = CDec(General_Class.SingleDouble("Select Quantity From Sales_OrderReceipt Where VNo='" & Replace(VNo, "'", "''") & "' And Product='" & DT.Rows(i)("PRODUCT") & "' And BatchNo='" & .Rows(i).Cells("BatchNO").Tag & "' "))
                        .Rows(i).Cells("Quantity").Value = Qty
                        .Rows(i).Cells("OrderDeliveryVNo").Value = VNo
                        TInvoice.Text = General_Class.InvoiceID(Salestype.Text, TABLE & "_Header", "", "", 0, "", "")
                    End If
                    Try
                        .Rows(i).Cells("BSize").Value = DT.Rows(i)("BSize")
                        .Rows(i).Cells("BPattern").Value = DT.Rows(i)("BPattern")
                        .Rows(i).Cells("BStyle").Value = DT.Rows(i)("BStyle")
                        .Rows(i).Cells("BColor").Value = DT.Rows(i)("BColor")
                    Catch ex As Exception
                    End Try
                    .Rows(i).Cells("UnitQty").Value = DT.Rows(i)("UnitQty")
                    .Rows(i).Cells("UnitQty").Tag = SingleInteger("Select Qty From  Master_Pricelist Where ID='" & DT.Rows(i)("Unit") & "'", False)
                    ' With the MEDICAL or PACKQTY option, the unit multiplier in UnitQty's Tag
                    ' becomes the line's Package instead of the price list Qty. A Package of 0 is
                    ' first written back into DT as 1, so the multiplier is never zero.
                    If MAINFORM.GENERAL_OPTIONS_1("MEDICAL") = 1 Or MAINFORM.GENERAL_OPTIONS_1("PACKQTY") = 1 Then
                        If Val(DT.Rows(i)("Package")) = 0 Then DT.Rows(i)("Package") = 1
                        .Rows(i).Cells("UnitQty").Tag = Val(DT.Rows(i)("Package"))
                    End If
                    .Rows(i).Cells("Unit").Tag = DT.Rows(i)("Unit")
                    .Rows(i).Cells("Unit").Value = SingleString("Select (Select Name From Master_Unit Where ID=P.Unit) From  Master_Pricelist P Where ID='" & DT.Rows(i)("Unit") & "'")
                    .Rows(i).Cells("FreeProduct").Value = DT.Rows(i)("FreeProductName")
                    .Rows(i).Cells("FreeProduct").Tag = DT.Rows(i)("FreeProduct")
                    .Rows(i).Cells("weightscale").Value = DT.Rows(i)("weightscale")
                    .Rows(i).Cells("weight").Value = DT.Rows(i)("weight")
                    .Rows(i).Cells("FreeProductQty").Value = Decimal.Round(DT.Rows(i)("FreeProductQty"), 2)
                    .Rows(i).Cells("NetAmount").Value = Decimal.Round(DT.Rows(i)("NetAmount"), 2)
                    Try
                        .Rows(i).Cells("BComment3").Value = DT.Rows(i)("Comment3")
                    Catch ex As Exception
                    End Try
                    ' Totals are recomputed after each row is added, and the account labels are
                    ' refreshed, so both stay current even if a later row throws.
                    Summations("View")
                    Try
                        ' Under TEXTILES, SalesRate and Remarks1 are rounded again with the upward
                        ' scaling, overriding the values set earlier; 2.345 now gives 2.35.
                        If MAINFORM.GENERAL_OPTIONS_1("TEXTILES") = 1 Then
                            Dim SalesRate As Decimal = Val(DT.Rows(i)("SalesRate")) * 1.0000000001
                            Dim Comment1 As Decimal = Val(DT.Rows(i)("Comment1")) * 1.0000000001
                            .Rows(i).Cells("SalesRate").Value = Decimal.Round(SalesRate, 2)
                            .Rows(i).Cells("Remarks1").Value = Decimal.Round(Comment1, 2)
                        End If
                    Catch ex As Exception
                    End Try
                    Accountinfor()
                    Try
                        ' The extra rate, cost, deduction and cess columns are copied inside one
                        ' Try, so a failure on one skips all the ones after it.
                        .Rows(i).Cells("splinclrate").Value = DT.Rows(i)("splinclrate")
                        .Rows(i).Cells("othercostrate1").Value = DT.Rows(i)("othercostrate1")
                        .Rows(i).Cells("othercostrate2").Value = DT.Rows(i)("othercostrate2")
                        .Rows(i).Cells("othercostamount1").Value = DT.Rows(i)("othercostamount1")
                        .Rows(i).Cells("othercostamount2").Value = DT.Rows(i)("othercostamount2")
                        .Rows(i).Cells("deductionrate1").Value = DT.Rows(i)("deductionrate1")
                        .Rows(i).Cells("deductionamount1").Value = DT.Rows(i)("deductionamount1")
                        .Rows(i).Cells(CessRate.Name).Value = DT.Rows(i)("CessRate")
                        .Rows(i).Cells(Cessamount.Name).Value = DT.Rows(i)("CessAmount")
                    Catch ex As Exception
                    End Try
                    Roundof_info(i, 2)
                    Try
                        ' TotalWeight is the weight times the quantity to 3 places, for example
                        ' 2.5 × 4 = 10. A quantity that cannot be multiplied throws, and the cell
                        ' is left unset.
                        .Rows(i).Cells(TotalWeight.Name).Value = Math.Round((Val(.Rows(i).Cells(Weight.Name).Value) * .Rows(i).Cells(Quantity.Name).Value), 3)
                    Catch ex As Exception

                    End Try
                Next
            End With
        Catch ex As Exception
            ' Any other error is shown and ends the load; rows added so far stay in the grid.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
