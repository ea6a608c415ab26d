Imports System.Math

Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the voucher in two stages: it inserts or updates one row in TABLE_Header keyed by
    ''' TInvoice.Text, then writes one TABLE_Body row per grid line. It sets Action to "insert" or
    ''' "update" and returns True only when the header and every body row were written; each failure
    ''' path shows a message and returns False.
    ''' </summary>
    Public Function SaveHeader() As Boolean
        Dim SNO As Integer
        Dim BillTime, RefNo As String
        Dim cashID, Vdate As String
        Dim ID As Decimal
        Dim Action1 As String = ""
        Action = ""
        ' SNO receives the AccountType of the selected account, and later steps branch on whether
        ' it equals 1.
        SNO = General_Class.SingleInteger("Select AccountType From Master_Account Where ID='" & SqlText(TAccount.Tag) & "'", False)

        Dim discID, Narration As String
        ' discID takes the lowest account ID whose AccountType is 16. When the query yields 0, the
        ' bare word Null replaces it so the SQL receives an unquoted NULL for DiscountID.
        discID = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=16", False)
        If discID = 0 Then discID = "Null"
        cashID = ""
        ID = 0
        Dim Status As Boolean = False
        ' The yyyy-MM-dd form keeps the date literal in a fixed order whatever the display format
        ' is.
        Vdate = Format(DateValue, "yyyy-MM-dd")

        BillTime = Format(Now, "hh:mm:ss")
        RefNo = ""
        Narration = ""
        Dim Tnetamount As Decimal
        ' Tnetamount is the net amount rounded to Roundoff decimals, and vartrans is the rounding
        ' difference stored as RoundedPaise. With Roundoff 0, 105.47 gives 105 and a difference of
        ' -0.47. Decimal rounding goes to even at midpoints, so 104.5 gives 104 and 105.5 gives
        ' 106.
        Tnetamount = Math.Round(CDec(NetAmountLBL.Text), Roundoff)
        Dim vartrans As Decimal
        vartrans = Tnetamount - CDec(NetAmountLBL.Text)
        ' A DBNull tag becomes 1 before it is spliced unquoted into the Account column and, for
        ' SNO 1, into cashID.
        If IsDBNull(TAccount.Tag) Then TAccount.Tag = 1
        ' For SNO 1, the account itself goes into CashAccount, and CashReceipt gets the net amount
        ' rounded to a whole number. Otherwise the unquoted literal Null goes into CashAccount and
        ' CashReceipt gets 0.
        If SNO = 1 Then
            cashID = TAccount.Tag
            ID = Math.Round(Val(NetAmountLBL.Text))
        Else
            cashID = "Null"
            ID = 0
        End If

        Dim Duedays As Integer = 0


        ' In NEW mode, General_Class.InvoiceID supplies the voucher number before the existence
        ' check below, and that check then decides between insert and update.
        If Mode.ToUpper = "NEW" Then


            TInvoice.Text = General_Class.InvoiceID(Salestype.Text, TABLE & "_Header", "", "", 0, "", "")

        End If

        ' Due days are read only when SNO is not 1, and isnull turns a missing value into 0. Only
        ' the INSERT writes this value, into Remarks6.
        If SNO <> 1 Then
            Duedays = General_Class.SingleInteger("select isnull(Duedays,0)  from Master_Account  Where ID='" & SqlText(TAccount.Tag) & "'", False)
        End If


        Dim RefDateStr As String = ""

        ' An empty RefDate.Tag becomes an unquoted NULL; otherwise the tag is quoted as a date
        ' literal.
        If RefDate.Tag = "" Then
            RefDateStr = "NULL"
        Else
            RefDateStr = "'" & SqlText(RefDate.Tag) & "'"
        End If


        ' The header is inserted when no row with this VNo exists and updated otherwise, so saving
        ' again under the same number overwrites rather than duplicates.
        If General_Class.SingleInteger("Select Count(*) From " & TABLE & "_Header Where VNO='" & SqlText(TInvoice.Text) & "'", False) = 0 Then

            ' TotalItems is RowCount - 1, which matches the body loop's upper bound of RowCount -
            ' 2. Numeric IDs (Account, Contra, CashAccount, DiscountID) are spliced unquoted, so
            ' each must be a number or the word Null. Systemname keeps only the part of the
            ' SERVERNAME caption before the first backslash.
            Status = General_Class.Cmd_Execute("INSERT INTO " & TABLE & "_Header(VNo, Account,Contra,Pricelist,Date,BillTime,Quantity,TotalItems,Tax,Discount,Discount1,NetAmount,Systemname,Username,Status,CashAccount,CashReceipt,RoundedPaise,InvoiceValue,TowardsVNo,DiscountID,Gross,Netcharges,Company,ESTIMATEVALUE,RefVNo,Salesman,Message,Remarks6,RefDate,Remarks5)" &
                                               "VALUES ('" & SqlText(TInvoice.Text) & "' ," & TAccount.Tag & " ," & Salestype.Tag &
                                               ",'STANDARD','" & Vdate & "' ,'" & BillTime & "' ,'" & SqlText(QuantityLBL.Text) & "','" & PGrid.RowCount - 1 & "','" & SqlText(TaxLBL.Text) & "','" & SqlText(DiscountLBL.Text) & "','" & Val(CashDiscounttxt.Text) & "','" & SqlText(NetAmountLBL.Text) & "','" & SqlText(CType(MAINFORM.SERVERNAME, DevExpress.XtraBars.BarItem).Caption.Split("\")(0)) & "','" & Val(BTN_Local_UserID.Tag) & "',1," & cashID & ",'" & ID & "','" & vartrans & "','" & Tnetamount & "',''," & discID & ",'" & Val(GrossLBL.Text) & "','" & Val(0) & "','" & Val(BTN_Local_CompanyID.Tag) & "','" & Val(EstNetamountLBL.Text) & "','" & RefVNO.Text.Replace("'", "''") & "',Null" & ",N'" & TMessage.Text.Replace("'", "''") & "','" & Val(Duedays) & "'," & RefDateStr & ",N'" & CommodityCode.Text.Replace("'", "''") & "')")
            ' Nothing is written to the body when the header insert fails.
            If Status = False Then
                MsgBox(TInvoice.Text & " storing failed, please check the error")
                Return False
            End If
            Action = "insert"
        Else

            Dim EditCompanyUser As String = ""
            If MAINFORM.GENERAL_OPTIONS_1("EDITCOMPANYUSER") = 1 Then
                EditCompanyUser = ",Username='" & Val(BTN_Local_UserID.Tag) & "',Company='" & Val(BTN_Local_CompanyID.Tag) & "'"
            End If
            ' The update rewrites the header fields and sets Status to 0, whereas the insert sets
            ' it to 1.
            Status = General_Class.Cmd_Execute("UPDATE " & TABLE & "_Header SET Account=" & TAccount.Tag & ",Contra=" & Salestype.Tag & ",Pricelist='STANDARD',Date='" & Vdate & "',BillTime='" & BillTime & "',Quantity='" & SqlText(QuantityLBL.Text) & "',TotalItems='" & PGrid.RowCount - 1 & "',Tax='" & SqlText(TaxLBL.Text) & "',Discount='" & SqlText(DiscountLBL.Text) & "',Discount1='" & Val(CashDiscounttxt.Text) & "',NetAmount='" & SqlText(NetAmountLBL.Text) & "',Systemname='" & SqlText(CType(MAINFORM.SERVERNAME, DevExpress.XtraBars.BarItem).Caption.Split("\")(0)) & "',Status=0,TowardsVNo=''" & ",DiscountID=" & discID & ",Gross='" & Val(GrossLBL.Text) & "',InvoiceValue='" & Tnetamount & "',RoundedPaise='" & vartrans & "',CashAccount=" & cashID & ",CashReceipt='" & ID & "',ESTIMATEVALUE='" & Val(EstNetamountLBL.Text) & "',Message=N'" & TMessage.Text.Replace("'", "''") & "',RefVNO='" & RefVNO.Text.Replace("'", "''") & "',RefDate=N'" & SqlText(RefDate.Text) & "',Remarks5=N'" & CommodityCode.Text.Replace("'", "''") & "'  Where VNo='" & SqlText(TInvoice.Text) & "'")
            ' Body rows are deleted only after the header update succeeds, so the loop below can
            ' re-insert every line without duplicating the old ones.
            If Status Then General_Class.Cmd_Execute("Delete from " & TABLE & "_body where vno='" & SqlText(TInvoice.Text) & "'")
            Action = "update"
        End If
        If Status Then
            ' Rows 0 to RowCount - 2 are saved, which leaves out the grid's last row.
            For I = 0 To PGrid.RowCount - 2

                AssignInfo(I)
                Dim OrderDeliveryFields As String
                Dim OrderDeliveryValues As String
                Dim OrderDeliveryID As String
                OrderDeliveryFields = " OrderNo,MaterialNo,DeliveryNo,"
                OrderDeliveryValues = " '','','',"
                OrderDeliveryID = ""

                If Not PGrid.Rows(I).Cells("OrderDeliveryVNo").Value Is Nothing Then
                    OrderDeliveryID = PGrid.Rows(I).Cells("OrderDeliveryVNo").Value.ToString.ToLower
                End If

                If Salestype.Text.ToString.ToLower.Split("_")(0) = "purchase" Then

                    If OrderDeliveryID.Contains("so") Then
                        OrderDeliveryValues = " '" & SqlText(OrderDeliveryID) & "','','',"
                    ElseIf OrderDeliveryID.Contains("mr") Then
                        OrderDeliveryValues = " '','" & SqlText(OrderDeliveryID) & "','',"
                    ElseIf OrderDeliveryID.Contains("dn") Then
                        OrderDeliveryValues = " '','','" & SqlText(OrderDeliveryID) & "',"
                    End If
                End If
                ' DBNull in Weight or WeightScale is replaced with an empty string before the
                ' values are read into the INSERT.
                If IsDBNull(PGrid.Rows(I).Cells("Weight").Value) Then PGrid.Rows(I).Cells("Weight").Value = ""
                If IsDBNull(PGrid.Rows(I).Cells("WeightScale").Value) Then PGrid.Rows(I).Cells("WeightScale").Value = ""
                Dim packageqty As Decimal = 1
                Try
                    If MAINFORM.GENERAL_OPTIONS_1("MEDICAL") = 1 Or MAINFORM.GENERAL_OPTIONS_1("PACKQTY") = 1 Then
                        If Val(PGrid.Rows(I).Cells("Package").Value) = 0 Then
                            packageqty = 1
                        End If
                    End If
                Catch ex As Exception

                End Try

                ' UnitPurchaserate is PurchaseRate divided by packageqty; for example, a rate of
                ' 50 with packageqty 1 stores 50. A failed division is swallowed, which leaves the
                ' undivided rate.
                Dim unitrate As Decimal = Val(PGrid.Rows(I).Cells("PurchaseRate").Value)
                Try
                    unitrate = unitrate / packageqty
                Catch ex As Exception

                End Try
                Try
                    ' When MEDICAL or PACKQTY is on, free quantity is taken out of UnitQty in the
                    ' grid cell itself, for example 12 - 2 = 10. A later save of the same grid
                    ' therefore starts from the reduced value.
                    If MAINFORM.GENERAL_OPTIONS_1("MEDICAL") = 1 Or MAINFORM.GENERAL_OPTIONS_1("PACKQTY") = 1 Then
                        PGrid.Rows(I).Cells("UnitQty").Value = Val(PGrid.Rows(I).Cells("UnitQty").Value) - Val(PGrid.Rows(I).Cells("FreeProductQty").Value)
                    End If

                Catch ex As Exception

                End Try

                ' The value list must stay in the same order as the column list. BatchNO,
                ' FreeProduct and Tax are written from their Tags without quotes, so those Tags
                ' must be numeric IDs. The splinclrate value fills both Remarks2 and SPInclrate.
                Action1 = ("INSERT INTO " & TABLE & "_Body (VNo,Product,Package,BatchNo,SalesRate,MRPRate,Purchaserate,UnitPurchaserate,Gross,Quantity,Pricelist,Unit,FreeProduct,FreeProductQty,DiscountRate,DiscountAmount,Tax,TaxAmount,NetAmount, Variance,Weightscale,Weight,Inclrate,Company,Username,Systemname,Remarks2,othercostrate1,othercostrate2,othercostamount1,othercostamount2,deductionrate1,deductionamount1,Cessrate,Cessamount,SPInclrate,DiffGain,OldSPInclRate,OldStockbal) VALUES ('" & SqlText(TInvoice.Text) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("Product").Tag) & "','" & SqlText(PGrid.Rows(I).Cells("Package").Value) &
                                                       "'," & PGrid.Rows(I).Cells("BatchNO").Tag &
                                                       ",'" & SqlText(PGrid.Rows(I).Cells("Salesrate").Value) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("MRPRate").Value) &
                                                       "' ,'" & SqlText(PGrid.Rows(I).Cells("Purchaserate").Value) & "','" & Val(unitrate) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("Gross").Value) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("Quantity").Value) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("Pricelist").Value) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("Unit").Tag) &
                                                       "'," & PGrid.Rows(I).Cells("FreeProduct").Tag & ",'" & Val(PGrid.Rows(I).Cells("FreeProductQty").Value) &
                                                       "','" & Val(PGrid.Rows(I).Cells("DiscountRate").Value) &
                                                       "','" & Val(PGrid.Rows(I).Cells("DiscountAmount").Value) &
                                                       "'," & PGrid.Rows(I).Cells("Tax").Tag &
                                                       ",'" & SqlText(PGrid.Rows(I).Cells("TaxAmount").Value) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("NetAmount").Value) &
                                                       "', '" & Val(PGrid.Rows(I).Cells("Variance").Value) &
                                                       "','" & SqlText(PGrid.Rows(I).Cells("WeightScale").Value) &
                                                       "','" & Val(PGrid.Rows(I).Cells("Weight").Value) &
                                                       "','" & Val(PGrid.Rows(I).Cells("inclrate").Value) &
                                                       "','" & Val(BTN_Local_CompanyID.Tag) &
                                                       "','" & Val(BTN_Local_UserID.Tag) &
                                                       "','" & SqlText(CType(MAINFORM.Systemname, DevExpress.XtraBars.BarItem).Caption) &
                                                       "','" & Val(PGrid.Rows(I).Cells("splinclrate").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells("othercostrate1").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells("othercostrate2").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells("othercostamount1").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells("othercostamount2").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells("deductionrate1").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells("deductionamount1").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells(CessRate.Name).Value) &
                                                "','" & Val(PGrid.Rows(I).Cells(Cessamount.Name).Value) &
                                                "','" & Val(PGrid.Rows(I).Cells("splinclrate").Value) &
                                                "','" & Val(PGrid.Rows(I).Cells(DiffGain.Name).Value) &
                                                "','" & Val(PGrid.Rows(I).Cells(OldSPLRate.Name).Value) &
                                                "','" & Val(PGrid.Rows(I).Cells(OldStockbal.Name).Value) &
                                                  "')")
                ' When a body row fails, the header row for this VNo is deleted and the message
                ' shows a 1-based row number. For example, I = 0 reports row 1.
                If Not General_Class.Cmd_Execute(Action1) Then

                    Status = General_Class.Cmd_Execute("Delete from " & TABLE & "_header where vno='" & SqlText(TInvoice.Text) & "'")
                    MsgBox(TInvoice.Text & " failed,Please Check the Error In Row No." & I + 1)
                    Return False
                End If
                Try
                    ' Master rates are updated only for rows whose Tag is 1, and any exception
                    ' there is swallowed so the save itself still counts as successful.
                    If Val(PGrid.Rows(I).Tag) = 1 Then
                        If TABLE.ToUpper = "PURCHASE" Then
                            If Val(PGrid.Rows(I).Cells("splInclrate").Value) > 0 Then
                                ' For PURCHASE with a positive special inclusive rate, the batch
                                ' and the product both take the new rate stamped with today's
                                ' date. The product's BatchID then points at this row's batch.
                                General_Class.Cmd_Execute("Update Master_Batchlist Set BatchDate=Convert(Date,Getdate()),SPLInclRate='" & Val(PGrid.Rows(I).Cells("splInclrate").Value) & "' Where ID='" & Val(PGrid.Rows(I).Cells("BatchNO").Tag) & "'")
                                General_Class.Cmd_Execute("Update Master_Product Set BDate=Convert(Date,Getdate()),SPLInclRate='" & Val(PGrid.Rows(I).Cells("splInclrate").Value) & "' Where ID='" & Val(PGrid.Rows(I).Cells(Product.Name).Tag) & "'")

                                General_Class.Cmd_Execute("Update Master_Product Set BatchID='" & Val(PGrid.Rows(I).Cells(BatchNO.Name).Tag) & "' Where ID='" & Val(PGrid.Rows(I).Cells(Product.Name).Tag) & "'")
                            End If
                        Else
                            If TABLE.ToUpper = "OPENINGSTOCK" Then
                                ' For OPENINGSTOCK, the rate is written only where the batch or
                                ' product has none yet (NULL or 0). BatchID is set whatever the
                                ' rate was.
                                General_Class.Cmd_Execute("Update Master_Batchlist Set SPLInclRate='" & Val(PGrid.Rows(I).Cells("splInclrate").Value) & "' Where ID='" & Val(PGrid.Rows(I).Cells("BatchNO").Tag) & "' And IsNull(SPLInclRate,0)=0")
                                General_Class.Cmd_Execute("Update Master_Product Set SPLInclRate='" & Val(PGrid.Rows(I).Cells("splInclrate").Value) & "' Where ID='" & Val(PGrid.Rows(I).Cells(Product.Name).Tag) & "'  And IsNull(SPLInclRate,0)=0")
                                General_Class.Cmd_Execute("Update Master_Product Set BatchID='" & Val(PGrid.Rows(I).Cells(BatchNO.Name).Tag) & "' Where ID='" & Val(PGrid.Rows(I).Cells(Product.Name).Tag) & "'")
                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try

            Next
            ' Every failed body insert has already returned, so Status is still True here after a
            ' complete save.
            If Status Then
                Return Status
            End If
            MsgBox(TInvoice.Text & " failed, please check the error")
            Return False
        Else
            ' This path is reached when the header update failed.
            MsgBox(TInvoice.Text & " failed, please check the error")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Turns any value into text for a quoted SQL literal by doubling single quotes; Nothing and
    ''' DBNull become an empty string. For example, O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function
End Class
