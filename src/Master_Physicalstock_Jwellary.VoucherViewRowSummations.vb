' Loads a saved voucher into the PGrid line grid and recomputes the amounts of one grid row.
' VIEWRowAdd reads the header and body rows of one voucher and copies each body row into a new
' grid row, with IDs in cell Tags and display names in cell Values. It fills the header fields
' from the first row and calls Summations after every row. RowSummations works one row out from
' its own cells. It turns weight, wastage and purity into a billing quantity for weight-priced
' lines, then applies purchase rate, making charge, discount and the tax rate that VIEWRowAdd
' stored in the TAXAmount cell's Tag.
Partial Public Class Master_Physicalstock_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds the grid from scratch for voucher VNo in the tables TableName_Header and
    ''' TableName_Body. When OrderNo is non-empty, only body lines whose matching Sales_OrderReceipt
    ''' line still has a non-zero Quantity are loaded.
    ''' </summary>
    Public Sub VIEWRowAdd(ByVal TableName As String, ByVal VNo As String, Optional ByVal OrderNo As String = "")
        Try
            PGrid.Rows.Clear()
            Dim OrderCon As String = ""
            If OrderNo <> "" Then
                ' The subquery matches on the body row's own VNo, Product and BatchNo, so a line
                ' with no receipt row gives NULL and is dropped as well as one with Quantity 0.
                OrderCon = " And (Select Quantity From Sales_OrderReceipt Where VNo=SB.VNo And Product=SB.Product And BatchNo=SB.BatchNo)<>0"
            End If
            ' Nullable columns come back as 0 or '' so the grid never receives DBNull. A body row
            ' without a batch gets BatchID 0 and BatchNo 'BASE'. Quotes in VNo are doubled, and
            ' ordering by SB.ID keeps grid rows in entry order.
            DT = Get_Datatable("Select IsNull(Sh.ProductType,'') as HProductType,IsNull(SH.Message,'') as Message,IsNull(Sb.Netweight,0) as NetWeight,(Select IsNull(Shortname,'') From Master_Product Where Id=SB.Product) As Shortname,IsNull(MakingCharge,0) as MakingCharge,IsNull(Purity,0) as Purity,IsNull(SB.ProductType,'') as ProductType,IsNull(Purity,0) as Purity,IsNull(WastagesRate,0) as WastagesRate,(Select IsNull(Wholesale,'') From Master_Product Where Id=SB.Product) As Wholesale,IsNull(SB.Remarks2,'') as SPLInclrate,SB.Pricelist ,IsNull((Select HUID From Master_BatchList  Where SB.BatchNo =ID),'') as HUID,isnull(discount1,0) as discount1,IsNull(SB.PriceType,'') as PriceType,IsNull(OldSPInclRate,0) as OldSPInclRate,IsNull(OldStockbal,0) as OldStockbal ,Message,IsNull(deductionrate1,0) as deductionrate1,IsNull(deductionamount1,0) as deductionamount1,IsNull(sb.CessRate,0) as CessRate,IsNull(sb.CessAmount,0) as CessAmount,IsNull(SB.Othercostrate1,0) as Othercostrate1,IsNull(SB.Othercostrate2,0) as Othercostrate2,IsNull(Othercostamount1,0) as Othercostamount1,IsNull(Othercostamount2,0) as Othercostamount2, SB.Product ,ISNull(ESTIMATEVALUE,0) as ESTIMATEVALUE,IsNull((Select Min(Comment1) From Master_BatchList  Where SB.BatchNo =ID),'') as Comment1,IsNull((Select Min(Comment3) From Master_BatchList  Where SB.BatchNo =ID),'') as Comment3,sb.inclrate,Sb.Weightscale,sb.weight,SH.TowardsVNo,SB.Pricelist as BPriceList,IsNull(SB.Taxable,0) As Taxable,SB.Package,iSnULL(SB.BatchNo,0) as BatchID,isNull((Select BatchNo From Master_BatchList Where ID=SB.BatchNo),'BASE') as BatchNo,IsNull(SB.DiscountRate,0) As DiscountRate,IsNull(SB.DiscountAmount,0)  As DiscountAmount,IsNull(SB.PurchaseRate,0)  As PurchaseRate,IsNull(SB.MRPRate,0)  As  MRPRate,IsNull(SB.SalesRate,0)  As SalesRate,IsNull(SB.Quantity,0)  As Quantity,SB.Unit,IsNull(SB.UnitQty,0)  As  UnitQty,(Select Name From Master_Product Where ID=SB.FreeProduct) As FreeProductName,SB.FreeProduct,IsNull(SB.FreeProductQty,0)  As FreeProductQty ,IsNull((Select Name From Master_Size Where ID=(Select Min(Size) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BSize,IsNull((Select Name From Master_Style Where ID=(Select Min(Style) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=(Select Min(Color) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=(Select Min(Pattern) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BPattern,SB.TAX,IsNull(SB.TAXAmount,0)  As TAXAmount,IsNull(SB.NetAmount,0) As NetAmount,SH.Account,SH.Salesman,SH.Doctor,SH.Patient ,SH.Date,IsNull(SH.RefVNo,'') as RefVNo,IsNull(SH.RefDate,'') as RefDate,IsNull(SH.Remarks5,'') as CommodityCode,ISNull(SB.ID,0) as SBID,IsNull(SB.DiffGain,0) as DiffGain From " & TableName & "_Header SH Right Join " & TableName & "_Body SB On SH.VNo =SB.VNo Where SH.VNo='" & Replace(VNo, "'", "''") & "' " & OrderCon & " Order by sb.ID")
            ' The grid was already cleared above, so an unknown voucher leaves it empty, sets
            ' ViewData and returns before any header field is touched.
            If DT.Rows.Count = 0 Then
                MsgBox("NO DATA!")
                ViewData = True
                Exit Sub
            End If
            For RI As Integer = 0 To DT.Rows.Count - 1
                ' Mode is set to VIEW before each Rows.Add, so any code run by adding the row sees
                ' view mode.
                Mode = "VIEW"
                ' DataView is True only while the final row is added and is reset right after, so
                ' code that reads it during the add sees it once per load.
                If DT.Rows.Count - 1 = RI Then DataView = True
                PGrid.Rows.Add()
                DataView = False
                Grid_Row_Clear(RI)
                ' Header values are the same on every joined row, so the buttons, cash discount,
                ' date and message are taken from the first row only.
                If RI = 0 Then
                    Try
                        BTNDELETE.Visible = True
                        BTNReprint.Visible = True
                    Catch ex As Exception
                    End Try
                    Try
                        CashDiscounttxt.Text = Val(DT.Rows(RI)("Discount1"))
                    Catch ex As Exception
                    End Try
                    DateValue = DT.Rows(RI)("Date")
                    ' The date is shown in long form, for example "Monday,  05 , June,  2023".
                    TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
                    DateValue = DT.Rows(RI)("Date")
                    TMessage.Text = DT.Rows(RI)("Message")
                End If

                ' The row Tag holds the product's Batch setting, and the Weightscale and inclrate
                ' cell Tags hold the product master's values. These are separate from the voucher
                ' values put in the same cells' Value below.
                PGrid.Rows(RI).Tag = SingleInteger("Select Batch From Master_Product Where ID='" & DT.Rows(RI)("Product") & "'", False)
                PGrid.Rows(RI).Cells("Weightscale").Tag = SingleInteger("Select Weightscale From Master_Product Where ID='" & DT.Rows(RI)("Product") & "'", False)
                PGrid.Rows(RI).Cells("inclrate").Tag = SingleInteger("Select inclrate From Master_Product Where ID='" & DT.Rows(RI)("Product") & "'", False)
                PGrid.Rows(RI).Cells("BatchNO").Value = DT.Rows(RI)("BatchNO")
                PGrid.Rows(RI).Cells(HUID.Name).Value = DT.Rows(RI)(HUID.Name)
                PGrid.Rows(RI).Cells(MakingCharge.Name).Value = DT.Rows(RI)(MakingCharge.Name)
                PGrid.Rows(RI).Cells(WastagesRate.Name).Value = DT.Rows(RI)(WastagesRate.Name)
                PGrid.Rows(RI).Cells(ProductType.Name).Value = DT.Rows(RI)(ProductType.Name)
                ' The HUID cell's Tag carries the product's Wholesale value as a number.
                PGrid.Rows(RI).Cells(HUID.Name).Tag = Val(DT.Rows(RI)("WholeSale"))
                PGrid.Rows(RI).Cells(Barcode.Name).Value = DT.Rows(RI)("BatchNO")
                PGrid.Rows(RI).Cells(PRICELIST.Name).Value = DT.Rows(RI)(PRICELIST.Name)
                PGrid.Rows(RI).Cells(Pricetype.Name).Value = DT.Rows(RI)(Pricetype.Name)

                PGrid.Rows(RI).Cells(Purity.Name).Value = DT.Rows(RI)(Purity.Name)
                PGrid.Rows(RI).Cells(NetWeight.Name).Value = DT.Rows(RI)(NetWeight.Name)

                PGrid.Rows(RI).Cells("inclrate").Value = DT.Rows(RI)("inclrate")
                PGrid.Rows(RI).Cells("BatchNO").Tag = DT.Rows(RI)("BatchID")
                ' The Product cell keeps the product ID in its Tag. Its Value is replaced by the
                ' product name further down, and the lookups below all use the ID from DT rather
                ' than the cell.
                PGrid.Rows(RI).Cells("Product").Tag = DT.Rows(RI)("PRODUCT")
                PGrid.Rows(RI).Cells(Purity.Name).Tag = DT.Rows(RI)(Purity.Name)
                PGrid.Rows(RI).Cells(Shortname.Name).Value = DT.Rows(RI)("Shortname")
                PGrid.Rows(RI).Cells("Company").Value = SingleString("Select Parent From Master_Product Where ID='" & DT.Rows(RI)("Product") & "'")
                PGrid.Rows(RI).Cells("Location").Value = SingleString("SELECT NAME FROM Master_Location WHERE ID IN ( SELECT Location FROM Master_Product WHERE ID='" & DT.Rows(RI)("Product") & "')")
                PGrid.Rows(RI).Cells("Product").Value = SingleString("Select Name From Master_Product  Where ID='" & DT.Rows(RI)("Product") & "'")
                ' Stock on hand is looked up by product and the batch text. A 'BASE' line
                ' therefore matches only a Master_BatchList row whose BatchNo is literally 'BASE'.
                PGrid.Rows(RI).Cells("BalanceQty").Value = SingleString("Select Quantity  From Master_BatchList Where Product='" & DT.Rows(RI)("Product") & "' And BatchNo='" & Replace(DT.Rows(RI)("BatchNO").ToString, "'", "''") & "'")
                PGrid.Rows(RI).Cells("Barcode").Value = DT.Rows(RI)("BatchNO")
                PGrid.Rows(RI).Cells(ProductType.Name).Value = DT.Rows(RI)(ProductType.Name)
                PGrid.Rows(RI).Cells("Package").Value = DT.Rows(RI)("Package")
                PGrid.Rows(RI).Cells("DiscountRate").Value = DT.Rows(RI)("DiscountRate")
                PGrid.Rows(RI).Cells("DiscountAmount").Value = DT.Rows(RI)("DiscountAmount")
                PGrid.Rows(RI).Cells("PurchaseRate").Value = Val(DT.Rows(RI)("PurchaseRate"))
                Try
                    ' Math.Round on a Decimal rounds halves to even, so 2.125 would become 2.12.
                    ' The 1.0000001 factor lifts it to 2.1250002125, which rounds to 2.13. Any
                    ' conversion error just leaves the cell as Grid_Row_Clear left it.
                    PGrid.Rows(RI).Cells("MRPRate").Value = Math.Round(CDec(Val(DT.Rows(RI)("MRPRate")) * 1.0000001), 2)
                Catch ex As Exception
                End Try

                PGrid.Rows(RI).Cells("SalesRate").Value = Math.Round(DT.Rows(RI)("SalesRate"), 2)
                ' The tax account ID is kept in the Tax cell's Tag and its name in the Value. The
                ' account's TaxRate goes into the TAXAmount cell's Tag, where RowSummations reads
                ' it as a percentage.
                PGrid.Rows(RI).Cells("Tax").Tag = DT.Rows(RI)("Tax")

                PGrid.Rows(RI).Cells("inclrate").Value = DT.Rows(RI)("inclrate")
                PGrid.Rows(RI).Cells("inclrate").ToolTipText = DT.Rows(RI)("inclrate")

                PGrid.Rows(RI).Cells("Tax").Value = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(RI)("Tax") & "'")
                PGrid.Rows(RI).Cells(Taxable.Name).Value = DT.Rows(RI)(Taxable.Name)
                PGrid.Rows(RI).Cells("TaxAmount").Value = DT.Rows(RI)("TaxAmount")
                PGrid.Rows(RI).Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & DT.Rows(RI)("Tax") & "'")
                PGrid.Rows(RI).Cells("Quantity").Value = Math.Round(DT.Rows(RI)("Quantity"), 3)
                PGrid.Rows(RI).Cells("Pricelist").Value = DT.Rows(RI)("BPricelist")
                Try
                    PGrid.Rows(RI).Cells("BSize").Value = DT.Rows(RI)("BSize")
                    PGrid.Rows(RI).Cells("BPattern").Value = DT.Rows(RI)("BPattern")
                    PGrid.Rows(RI).Cells("BStyle").Value = DT.Rows(RI)("BStyle")
                    PGrid.Rows(RI).Cells("BColor").Value = DT.Rows(RI)("BColor")
                    LPRODUCTTYPE.Text = DT.Rows(RI)("HProductType")
                Catch ex As Exception
                End Try
                ' The unit ID likewise stays in the Tag and its name is shown.
                PGrid.Rows(RI).Cells("Unit").Tag = DT.Rows(RI)("Unit")
                PGrid.Rows(RI).Cells("Unit").Value = SingleString("Select Name From Master_Unit Where ID='" & DT.Rows(RI)("Unit") & "'")
                PGrid.Rows(RI).Cells("weightscale").Value = DT.Rows(RI)("weightscale")
                PGrid.Rows(RI).Cells("weight").Value = DT.Rows(RI)("weight")

                PGrid.Rows(RI).Cells("NetAmount").Value = Math.Round(DT.Rows(RI)("NetAmount"), 2)
                ' Summations runs after each row is filled, so the totals are rebuilt
                ' progressively and are complete once the last row is in.
                Summations("View")
                Try
                    PGrid.Rows(RI).Cells("deductionamount1").Value = DT.Rows(RI)("deductionamount1")
                Catch ex As Exception
                End Try

            Next
        Catch ex As Exception
            ' Any failure clears the whole grid, so a partly loaded voucher is never left on
            ' screen.
            PGrid.Rows.Clear()
            MsgBox(ex.Message)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates grid row RN in place and writes back Purity, NetWeight, PurchaseRate,
    ''' DiscountAmount, TAXAmount, Taxable, NetAmount and Inclrate. It relies on the tax-rate Tag
    ''' that VIEWRowAdd sets on the TAXAmount cell.
    ''' </summary>
    Public Sub RowSummations(ByVal RN As Integer, Optional ByVal Sender As String = "")


        ' Several locals share names with form-level grid columns, which is why the column names
        ' are reached through Me below.
        Dim Quantity, SalesRate, DiscountRate, DiscountAmount, Inclrate As Decimal
        Dim Amount, TaxableAmount, TAXAmount, NetAmount As Decimal
        Dim Purity, MakingCharge As Decimal
        Dim PRate As Decimal

        Dim WeightScaleValue, WastagesRate As Decimal

        Quantity = 0
        SalesRate = 0
        DiscountRate = 0
        DiscountAmount = 0
        Purity = 0
        Inclrate = 0
        Purity = 0
        Amount = 0
        PRate = 0

        TaxableAmount = 0
        TAXAmount = 0
        NetAmount = 0
        MakingCharge = 0

        WeightScaleValue = 0
        Dim WeightValue As Decimal = 0
        WastagesRate = 0
        Try
            Quantity = Val(PGrid.Rows(RN).Cells(Me.Quantity.Name).Value)
            ' SalesRate starts as the row's quantity, and piece-priced lines keep it.
            SalesRate = Val(PGrid.Rows(RN).Cells("Quantity").Value)


            ' A zero or blank purity is treated as 100% and written back to the cell, so later
            ' calculations and the grid agree.
            If Val(PGrid.Rows(RN).Cells(Me.Purity.Name).Value) = 0 Then
                PGrid.Rows(RN).Cells(Me.Purity.Name).Value = 100
                Purity = 100
            Else
                Purity = Val(PGrid.Rows(RN).Cells(Me.Purity.Name).Value)
            End If

            If PGrid.Rows(RN).Cells(Pricetype.Name).Value = "Weight Wise Rate" Then

                WeightValue = Val(PGrid.Rows(RN).Cells("weight").Value)
                WastagesRate = Val(PGrid.Rows(RN).Cells(Me.WastagesRate.Name).Value)

                ' For weight 10, wastage 5 and purity 91.6, this gives (10 + 0.5) × 0.916 = 9.618
                ' as the billing quantity.
                SalesRate = (WeightValue + ((WeightValue * WastagesRate) * 0.01)) * (Purity * 0.01)


                ' NetWeight is the pure content only, without wastage: 10 × 0.916 = 9.16 in the
                ' same example.
                PGrid.Rows(RN).Cells(NetWeight.Name).Value = ((Purity * 0.01) * Val(PGrid.Rows(RN).Cells(Weight.Name).Value))

            ElseIf PGrid.Rows(RN).Cells(Pricetype.Name).Value = "Piece Wise Rate" Then

                ' Piece-wise lines, and any price type that is not matched here, bill on quantity
                ' × purchase rate.
                SalesRate = SalesRate

            End If
            ' On PURCHASE_6 weight-priced lines, the purchase rate is replaced by the gold or
            ' silver rate shown on the form labels, based on the row's ProductType.
            If Salestype.Text = "PURCHASE_6" And PGrid.Rows(RN).Cells(Pricetype.Name).Value = "Weight Wise Rate" Then
                If PGrid.Rows(RN).Cells(ProductType.Name).Value = "Gold" Then
                    PGrid.Rows(RN).Cells(PurchaseRate.Name).Value = LGold.Text
                End If

                If PGrid.Rows(RN).Cells(ProductType.Name).Value = "Silver" Then
                    PGrid.Rows(RN).Cells(PurchaseRate.Name).Value = LSilver.Text
                End If

            End If
            PRate = Val(PGrid.Rows(RN).Cells("PurchaseRate").Value)
            MakingCharge = Val(PGrid.Rows(RN).Cells(Me.MakingCharge.Name).Value)
            ' DiscountAmount is still 0 at this point, so Amount is SalesRate × PRate +
            ' MakingCharge. For example, 9.618 × 5000 + 500 = 48590.
            Amount = SalesRate * PRate - DiscountAmount + MakingCharge

            DiscountRate = Val(PGrid.Rows(RN).Cells("DiscountRate").Value)
            DiscountRate = Val(PGrid.Rows(RN).Cells("DiscountRate").Value)
            ' The discount is worked out from Amount, shown in its own cell and taken off Amount,
            ' so Taxable, tax and NetAmount are after discount.
            DiscountAmount = (DiscountRate / 100) * Amount
            Amount = Amount - DiscountAmount


            PGrid.Rows(RN).Cells("DiscountAmount").Value = DiscountAmount

            ' The rate from the Tag is a percentage. At 3%, 47618.2 gives 1428.546.
            PGrid.Rows(RN).Cells("TAXAmount").Value = (Val(PGrid.Rows(RN).Cells("TAXAmount").Tag) / 100) * Amount

            ' Tax is read back from the cell, so NetAmount uses the figure that is displayed:
            ' 47618.2 + 1428.546 = 49046.746.
            TAXAmount = PGrid.Rows(RN).Cells("TAXAmount").Value

            NetAmount = Amount + TAXAmount

            PGrid.Rows(RN).Cells(Taxable.Name).Value = Amount

            PGrid.Rows(RN).Cells("NetAmount").Value = NetAmount

            ' Inclrate is net amount per billing unit, 49046.746 / 9.618 ≈ 5099.47 in the example.
            ' A zero SalesRate makes this Decimal division throw. The empty Catch swallows it,
            ' leaving the Inclrate cell unchanged while the cells above are already updated.
            Inclrate = NetAmount / SalesRate

            PGrid.Rows(RN).Cells("Inclrate").Value = Inclrate

        Catch ex As Exception
        Finally
        End Try
    End Sub

End Class
