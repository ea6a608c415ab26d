' Turns one or more batch or product IDs into a single filled-in row of the sales-return grid
' PGrid. The input is checked and joined into an ID list, Master_BatchList is right-joined to
' Master_Product, and only the first returned row is used. BATCHEXIST decides whether to reuse an
' existing grid row or append one, and lines of the original sale picked by SVNoID overwrite
' weight, rate and tax fields. Tax, company, salesman and stock warning are then set, and
' RowSummations, Summations, Check_Error_Grid and JEWELEDIT run in that order. Any exception ends
' the work silently, leaving whatever was already written to the row.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' BatchValue is a comma-separated list of IDs; when Indexfrom is "Product" they are matched
    ''' against product IDs, otherwise against batch IDs.
    ''' </summary>
    Public Sub Grid_Row_BatchAdd_Only(ByVal BatchValue As String, ByVal Indexfrom As String)
        Try

            If BatchValue = "" Then Exit Sub
            ' ToIdList returns an empty string if any part fails to parse, so "12, 7" continues as
            ' "12,7" while "12,x" or "5," makes the method exit with nothing added.
            Dim IdList As String = ToIdList(BatchValue)
            If IdList = "" Then Exit Sub
            ' With the batch filter, product rows that have no batch drop out because a null B.ID
            ' cannot match. With the product filter the right join still returns them, with
            ' BatchID 0 and BatchNo 'BASE'.
            Dim Filter As String = " Where B.ID in(  " & IdList & ") "
            If Indexfrom = "Product" Then
                Filter = " Where P.ID in(  " & IdList & ") "
            End If
            DT = General_Class.Get_Datatable("Select IsNull(B.ID,0) as BatchID,IsNull(B.HUID,'') as HUID,P.ID as Product,IsNull(B.Quantity,0) as Quantity,IsNull(StoneWeight,0) as Stoneweight,IsNull(B.PTax,P.Tax) as PTax,P.Type as ProductType,P.Pricetype,P.Pricetype as Weightscale,0 as Batch,P.Name,P.Unit,(Select Name from Master_Unit where ID=P.Unit) as Unitname,0 as InclRate,P.Parent,IsNull(B.Package,'') as Package,IsNull(B.BatchNO,'BASE') AS BatchNo,IsNull(B.Discount,0) as Discount,IsNull(B.MRP,0) as MRP,IsNull(B.SalesRate,0) as Salesrate,IsNull(B.SalesRate1,0) as Salesrate1,IsNull(B.SalesRate2,0) as Salesrate2,IsNull(B.SalesRate3,0) as Salesrate3,IsNull(B.STax,P.Tax) as Tax,IsNull(B.PurchaseRate,0) as PurchaseRate,IsNull(B.Code,0) as Code,IsNull(B.FreeProduct,0) as FreeProduct ,IsNull((Select Name From Master_Product Where ID=B.FreeProduct),'') AS FreeProductName," _
                          & "IsNull((Select Name From Master_Size Where ID=B.Size),'') AS BSize,IsNull((Select Name From Master_Style Where ID=B.Style),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=B.Color),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=B.Pattern),'') AS BPattern,B.FreeProductQty,IsNull(B.BDescription,'') as BDescription,IsNull(B.BWeight,0) as BWeight,IsNull(B.Wastages,0) as Wastages,IsNull(B.MakingCharge,0) as MakingCharge From Master_BatchList B Right Join Master_Product P On B.Product=P.ID " & Filter & " ")
            ' Even when several IDs match, only row 0 is put into the grid; the other rows are
            ' ignored.
            If DT.Rows.Count = 0 Then Exit Sub

            Dim j As Integer = 0

            ' A return of 10001 is handled as "no row to reuse", so a new row is appended and its
            ' index is used. Any other value is taken directly as the row index.
            j = BATCHEXIST(DT.Rows(0).Item("BatchID"), 0, "ExistQty")

            If j = 10001 Then
                PGrid.Rows.Add()
                j = PGrid.Rows.Count - 1
            End If
            TBatchNo.Clear()
            Dim Qty1 As Double = 0
            ' The quantity is 1 whenever TQuantity is visible or reads zero; only a hidden,
            ' non-zero TQuantity supplies the amount, e.g. hidden "3" gives 3.
            If Val(TQuantity.Text) = 0 Or TQuantity.Visible Then Qty1 = 1 Else Qty1 = Val(TQuantity.Text)

            ' The value BATCHEXIST returns in "Qty" mode, not Qty1 itself, is what ends up in the
            ' Quantity cell.
            PGrid.Rows(j).Cells("Quantity").Value = BATCHEXIST(DT.Rows(0).Item("BatchID"), Qty1, "Qty")
            PGrid.Rows(j).Cells("Product").Tag = DT.Rows(0).Item("Product")
            PGrid.CurrentCell = PGrid.Rows(j).Cells("Product")
            Dim BaseQty As Decimal = Val(DT.Rows(0).Item("Quantity"))
            ' The batch's stock quantity is kept here and checked further down to flag negative
            ' stock.
            PGrid.Rows(j).Cells("BALANCEQTY").Value = BaseQty
            PGrid.Rows(j).Cells(Me.WastagesRate.Name).Tag = DT.Rows(0).Item("Producttype")
            PGrid.Rows(j).Cells("Company").Value = DT.Rows(0).Item("Parent")
            PGrid.Rows(j).Cells("Product").Value = DT.Rows(0).Item("Name")
            PGrid.Rows(j).Cells(Me.Description.Name).Value = PGrid.Rows(j).Cells("Product").Value
            PGrid.Rows(j).Cells(Me.HUID.Name).Value = DT.Rows(0).Item(Me.HUID.Name)
            PGrid.Rows(j).Cells("BatchNO").Value = DT.Rows(0).Item("BatchNO")
            PGrid.Rows(j).Cells("Unit").Tag = DT.Rows(0).Item("Unit")
            PGrid.Rows(j).Cells("Unit").Value = DT.Rows(0).Item("UnitName")
            PGrid.Rows(j).Cells(Me.ProductType.Name).Value = DT.Rows(0).Item("ProductType")
            PGrid.Rows(j).Cells("BatchNO").Tag = DT.Rows(0).Item("BatchID")
            PGrid.Rows(j).Cells("PRICELIST").Value = DT.Rows(0).Item("Pricetype")
            PGrid.Rows(j).Cells("SalesRate").Value = Decimal.Round(DT.Rows(0).Item("SalesRate"), 2)

            ' For weight-wise pricing, the batch sales rate is replaced by the current metal rate
            ' shown in the matching label. A type outside the five cases keeps the batch rate, and
            ' a non-numeric label gives 0.
            If PGrid.Rows(j).Cells(Me.PRICELIST.Name).Value = "Weight Wise Rate" Then
                Select Case PGrid.Rows(j).Cells(Me.ProductType.Name).Value.ToString.ToLower
                    Case "gold" : PGrid.Rows(j).Cells("SalesRate").Value = Val(LGold.Text)
                    Case "silver" : PGrid.Rows(j).Cells("SalesRate").Value = Val(LSilver.Text)
                    Case "bronze" : PGrid.Rows(j).Cells("SalesRate").Value = Val(LBronze.Text)
                    Case "diamond" : PGrid.Rows(j).Cells("SalesRate").Value = Val(LDiamond.Text)
                    Case "platinum" : PGrid.Rows(j).Cells("SalesRate").Value = Val(LPlatinum.Text)
                End Select
            End If

            Try
                ' PTAX already falls back to the product tax in the query, so 0 is stored only
                ' when both are null.
                If IsDBNull(DT.Rows(0).Item("PTAX")) Then PGrid.Rows(j).Cells("TAX").Tag = 0 Else PGrid.Rows(j).Cells("TAX").Tag = DT.Rows(0).Item("PTAX")
            Catch ex As Exception
            End Try

            Try
                ' Values come from the original sale voucher identified by SVNoID: matched by
                ' batch number when a batch exists, otherwise by product. They overwrite
                ' SalesRate, including any metal rate set above. If one query throws, the fields
                ' after it in this block keep their earlier values.
                If Val(Val(DT.Rows(0).Item("BatchID"))) <> 0 Then
                    PGrid.Rows(j).Cells(Me.Weight.Name).Value = General_Class.SingleDecimal("Select Weight from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND BATCHNO=" & Val(DT.Rows(0).Item("BatchID")))
                    PGrid.Rows(j).Cells(Me.WastagesRate.Name).Value = General_Class.SingleDecimal("Select WastagesRate from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "')  AND BATCHNO=" & Val(DT.Rows(0).Item("BatchID")))
                    PGrid.Rows(j).Cells(Me.MakingCharge.Name).Value = General_Class.SingleDecimal("Select MakingCharge from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND BATCHNO=" & Val(DT.Rows(0).Item("BatchID")))
                    PGrid.Rows(j).Cells(Me.LessStoneWeight.Name).Value = General_Class.SingleDecimal("Select LessStoneWeight from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND BATCHNO=" & Val(DT.Rows(0).Item("BatchID")))
                    PGrid.Rows(j).Cells(Me.TAX.Name).Tag = General_Class.SingleDecimal("Select Tax from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND BATCHNO=" & Val(DT.Rows(0).Item("BatchID")))
                    PGrid.Rows(j).Cells(Me.SalesRate.Name).Value = General_Class.SingleDecimal("Select Salesrate from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND BATCHNO=" & Val(DT.Rows(0).Item("BatchID")))
                Else
                    PGrid.Rows(j).Cells(Me.Weight.Name).Value = General_Class.SingleDecimal("Select Weight from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND PRODUCT=" & Val(DT.Rows(0).Item("Product")))
                    PGrid.Rows(j).Cells(Me.WastagesRate.Name).Value = General_Class.SingleDecimal("Select WastagesRate from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "')  AND PRODUCT=" & Val(DT.Rows(0).Item("Product")))
                    PGrid.Rows(j).Cells(Me.MakingCharge.Name).Value = General_Class.SingleDecimal("Select MakingCharge from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND PRODUCT=" & Val(DT.Rows(0).Item("Product")))
                    PGrid.Rows(j).Cells(Me.LessStoneWeight.Name).Value = General_Class.SingleDecimal("Select LessStoneWeight from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND PRODUCT=" & Val(DT.Rows(0).Item("Product")))
                    PGrid.Rows(j).Cells(Me.TAX.Name).Tag = General_Class.SingleDecimal("Select Tax from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND PRODUCT=" & Val(DT.Rows(0).Item("Product")))
                    PGrid.Rows(j).Cells(Me.SalesRate.Name).Value = General_Class.SingleDecimal("Select Salesrate from Sales_Body Where VNo=(Select VNo From Sales_Header Where ID='" & CStr(SVNoID) & "') AND PRODUCT=" & Val(DT.Rows(0).Item("Product")))
                End If
            Catch ex As Exception
            End Try

            PGrid.Rows(j).Cells("MRPRate").Value = Decimal.Round(CDec(Val(DT.Rows(0).Item("MRP"))), 2)
            PGrid.Rows(j).Cells("Code").Value = DT.Rows(0).Item("Code")
            PGrid.Rows(j).Cells("PurchaseRate").Value = DT.Rows(0).Item("PurchaseRate")
            Dim ProductAmt As Decimal = Decimal.Round(PGrid.Rows(j).Cells("SalesRate").Value, 2)
            Dim DisRate As Decimal = Val(DT.Rows(0).Item("Discount"))
            PGrid.Rows(j).Cells("DiscountRate").Value = DisRate
            ' A missing or zero tax falls back to the lowest-ID tax account (AccountType 50) whose
            ' rate is zero.
            If PGrid.Rows(j).Cells("TAX").Tag Is Nothing Then
                PGrid.Rows(j).Cells("TAX").Tag = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=50  AND TAXRATE=0", False)
            Else
                If Val(PGrid.Rows(j).Cells("TAX").Tag) = 0 Then
                    PGrid.Rows(j).Cells("TAX").Tag = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=50  AND TAXRATE=0", False)
                End If
            End If
            ' The tag holds the tax percentage read from the chosen tax account.
            PGrid.Rows(j).Cells("TAXAmount").Tag = General_Class.SingleDouble("Select TaxRate From Master_Account Where ID='" & Val(PGrid.Rows(j).Cells("TAX").Tag) & "'")
            ' Tax is charged on the rate after discount, e.g. 3% with SalesRate 5000 and
            ' DiscountRate 200 gives 0.03 × 4800 = 144.
            PGrid.Rows(j).Cells("TAXAmount").Value = (Val(PGrid.Rows(j).Cells("TAXAmount").Tag) / 100) * (PGrid.Rows(j).Cells("SalesRate").Value - Val(PGrid.Rows(j).Cells("DiscountRate").Value))
            PGrid.Rows(j).Cells("TAX").Value = General_Class.SingleString("Select Name From Master_Account Where ID='" & Val(PGrid.Rows(j).Cells("TAX").Tag) & "'")
            ' The CODE cell set from the batch Code above is replaced here by the value Get_Code
            ' derives from the purchase rate.
            PGrid.Rows(j).Cells("CODE").Value = General_Class.Get_Code(PGrid.Rows(j).Cells("PurchaseRate").Value)

            Try
                PGrid.Rows(j).Cells("BSize").Value = DT.Rows(0).Item("BSize")
                ' The company looked up from the batch replaces the Parent value written to this
                ' cell earlier. A failure here also skips the pattern, colour and style cells.
                PGrid.Rows(j).Cells("Company").Tag = General_Class.SingleString("Select Companyname From Master_BatchList where ID='" & DT.Rows(0).Item("BatchID") & "'")
                PGrid.Rows(j).Cells("Company").Value = General_Class.SingleString("Select Name From Master_Company where ID='" & Val(PGrid.Rows(j).Cells("Company").Tag) & "'")
                PGrid.Rows(j).Cells("BPattern").Value = DT.Rows(0).Item("BPattern")
                PGrid.Rows(j).Cells("BColor").Value = DT.Rows(0).Item("BColor")
                PGrid.Rows(j).Cells("BStyle").Value = DT.Rows(0).Item("BStyle")
            Catch ex As Exception
            End Try
            ' The status is cleared first, so a warning left by a previous item does not carry
            ' over to a row with stock.
            LStatus.Text = ""
            ' A zero or negative balance marks the row in red underline and shows NEGATIVE STOCK.
            ' Rows are only ever marked, never refused.
            If PGrid.Rows(j).Cells("BALANCEQTY").Value <= 0 Then
                Try
                    PGrid.Rows(j).DefaultCellStyle.ForeColor = Color.Red
                    PGrid.Rows(j).DefaultCellStyle.Font = New Font(PGrid.RowsDefaultCellStyle.Font, FontStyle.Underline)
                    LStatus.Text = "NEGATIVE STOCK"
                Catch ex As Exception
                End Try
            End If

            Try
                ' The salesman defaults to the lowest-ID account of AccountType 6, with its name
                ' shown and its ID kept in the tag.
                PGrid.Rows(j).Cells("Salesman").Tag = General_Class.SingleInteger("Select Min(ID) from Master_Account Where AccountType=6", False)
                PGrid.Rows(j).Cells("Salesman").Value = General_Class.SingleString("Select Name from Master_Account Where ID=" & Val(PGrid.Rows(j).Cells("Salesman").Tag) & "")
            Catch ex As Exception
            End Try

            ' The row total is worked out before the form totals that depend on it. Validation and
            ' JEWELEDIT then run on the finished row.
            RowSummations(j, "")
            Summations("")
            Check_Error_Grid(j)
            JEWELEDIT(j, False)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each comma-separated part is trimmed and must parse as a Long. It is rebuilt with the
    ''' invariant culture, so only plain integers reach the SQL IN list. A single bad or empty part
    ''' makes the whole result "".
    ''' </summary>
    Private Shared Function ToIdList(ByVal Value As String) As String
        Dim Ids As New System.Collections.Generic.List(Of String)
        For Each Part As String In Value.Split(","c)
            Dim Id As Long
            If Not Long.TryParse(Part.Trim(), Id) Then Return ""
            Ids.Add(Id.ToString(System.Globalization.CultureInfo.InvariantCulture))
        Next
        Return String.Join(",", Ids.ToArray())
    End Function

End Class
