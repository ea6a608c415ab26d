' Loads a saved sales order and its line items into the form and recomputes the line and total
' amounts. LoadData reads the header and body rows for the current ID. It fills the labels, the
' payment fields and PGrid. RowSummations checks each grid row and recalculates its taxable, tax
' and net amounts. It then totals weight and amount and calls Sub_total and Summation. Summation
' builds tender, balance and net amount from the payment fields and LAmount, so it must run after
' LAmount is set. Loadvno assigns a new voucher number only when ID is 0.
Partial Public Class frmOrderform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' F9 runs the same handler as the tender button, passing on the key event arguments.
    ''' </summary>
    Private Sub frmOrderform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F9 Then
            BTN_Tender_F9_Click(sender, e)
        End If


    End Sub
    Public Sub Loadvno()
        ' For a new order, strips "O-" from existing numbers, takes the highest numerically and
        ' adds 1, so O-41 and O-9 give O-42. With no matching rows, Max is null, IsNull gives 0,
        ' and the result is O-1.
        If ID = 0 Then LVNo.Text = "O-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'O-',''))) as ID from Sales_Order_Header Where VNo Like 'O-%')T", False)
    End Sub
    Public Sub LoadData()
        If ID <> 0 Then
            Dim Dt As New DataTable
            ' Advance is NetAmount minus Balance minus Cashrefund, so 5000, 1200 and 0 give 3800,
            ' shown in LTender. Name, address and phone come from Master_Account via subqueries on
            ' Account.
            Dt = Get_Datatable("SELECT VNo,IsNull(Type,'Order') as Type,Date,Account,IsNull(Netamount,0) as Netamount,IsNull(OldItems,0) as OldItems,Weight,Convert(Decimal(15,2),IsNull(NetAmount,0)-Balance-IsNull(Cashrefund,0)) as Advance,(Select Name from Master_Account Where ID=H.Account) as Name,(Select Address1+' '+City from Master_Account Where ID=H.Account) as Address,(Select Phone1 from Master_Account Where ID=H.Account) as Phone,Amount,IsNull(TERM,'Cash') as TERM,Chequedate,IsNull(ChequeNo,'') as ChequeNo,IsNull(Cheque,0) as Cheque,IsNull(UPI,0) as UPI,IsNull(UPIService,'') as UPIService,IsNull(CardType,'') as CardType,IsNull(Card,0) as Card,IsNull(Credit,0) as Credit,IsNull(CashAccount,0) as CashAccount,IsNull(CashReceipt,0) as CashReceipt,IsNull(Balance,0) as Balance,IsNull(Voucher,0) as Voucher,isnull(xerox,'') as xerox,isnull(sampledetails,'') as sampledetails,isnull(otherdetails,'') as otherdetails,Isnull(Salesman,0) as Salesman  FROM Sales_Order_Header H where ID='" & ID & "'")
            If Dt.Rows.Count <> 0 Then
                With Me
                    ' The caption takes the order type, defaulting to "Order". RowSummations
                    ' compares Me.Text with "Order" to decide whether a zero rate is an error.
                    .Text = Dt.Rows(0)("Type")
                    .LVNo.Text = Dt.Rows(0)("VNo")
                    .LAccount.Text = Dt.Rows(0)("Name")
                    .LAccount.Tag = Dt.Rows(0)("Account")
                    .LAddress.Text = Dt.Rows(0)("Address").ToString
                    .LPhone.Text = Dt.Rows(0)("Phone").ToString
                    .LAmount.Text = Dt.Rows(0)("Amount")
                    .LWeight.Text = Dt.Rows(0)("Weight")
                    .LDate.Text = Format(Dt.Rows(0)("Date"), "dd/MM/yyyy")
                    ' The display uses dd/MM/yyyy, while the Tag keeps the yyyy-MM-dd form.
                    .LDate.Tag = Format(Dt.Rows(0)("Date"), "yyyy-MM-dd")
                    ' These payment parts stay in fields and are summed later by Summation into
                    ' the tender.
                    CashReceipt = Val(Dt.Rows(0)("CashReceipt"))
                    Cheque = Val(Dt.Rows(0)("Cheque"))
                    Credit = Val(Dt.Rows(0)("Credit"))
                    UPI = Val(Dt.Rows(0)("UPI"))
                    .LOldPurchase.Text = Val(Dt.Rows(0)("OldItems"))
                    .LNetamount.Text = Val(Dt.Rows(0)("Netamount"))
                    Card = Val(Dt.Rows(0)("Card"))
                    Voucher = Val(Dt.Rows(0)("Voucher"))
                    ' A null cheque date leaves ChequeDate at whatever value it already held.
                    If IsDBNull(Dt.Rows(0)("ChequeDate")) = False Then
                        ChequeDate = Format(Dt.Rows(0)("ChequeDate"), "yyyy-MM-dd")
                    End If
                    ChequeNo = Dt.Rows(0)("ChequeNo")
                    CardTYpe = Dt.Rows(0)("CardTYpe")
                    UPIService = Dt.Rows(0)("UPIService")
                    Term = Dt.Rows(0)("Term")
                    .LBalance.Text = Dt.Rows(0)("Balance")
                    .LTender.Text = Dt.Rows(0)("Advance")
                    ' Any exception here is swallowed, and the assignments after the failing one
                    ' are skipped.
                    Try
                        xerox = Dt.Rows(0)("xerox")
                        sampledetails = Dt.Rows(0)("sampledetails")
                        otherdetails = Dt.Rows(0)("otherdetails")
                        SalesmanID = Dt.Rows(0)("Salesman")
                    Catch ex As Exception

                    End Try

                End With
                Dim Dt1 As New DataTable
                Dt1 = Get_Datatable("SELECT  A_ID,VNo,(Select Name from Master_Product Where ID=B.Product) as Productname,IsNull(Description,'') as Description,Product ,Batch,Quantity,Weight ,WastageRate,MakingCharge,Rate,Tax ,Taxable ,TaxAmount,Netamount FROM Sales_Order_Body B where ID='" & ID & "'")
                ' Rows(i) refers to the row just added only when the grid holds no data rows
                ' before loading.
                For i = 0 To Dt1.Rows.Count - 1
                    PGrid.Rows.Add()
                    ' The row Tag keeps the body A_ID, and the product cell Tag keeps the product
                    ' ID.
                    PGrid.Rows(i).Tag = Dt1.Rows(i)("A_ID")
                    Try
                        PGrid.Rows(i).Cells(Productname.Name).Value = Dt1.Rows(i)("Productname")
                        PGrid.Rows(i).Cells(Productname.Name).Tag = Dt1.Rows(i)("Product")
                        PGrid.Rows(i).Cells(Batch.Name).Value = Dt1.Rows(i)("Batch")
                        PGrid.Rows(i).Cells(Weight.Name).Value = Dt1.Rows(i)("Weight")
                        PGrid.Rows(i).Cells(WastageRate.Name).Value = Dt1.Rows(i)("WastageRate")
                        PGrid.Rows(i).Cells(MakingCharges.Name).Value = Dt1.Rows(i)("MakingCharge")
                        PGrid.Rows(i).Cells(Rate.Name).Value = Dt1.Rows(i)("Rate")
                        PGrid.Rows(i).Cells(Taxable.Name).Value = Dt1.Rows(i)("Taxable")
                        PGrid.Rows(i).Cells(Tax.Name).Value = Dt1.Rows(i)("Tax")
                        PGrid.Rows(i).Cells(TaxAmount.Name).Value = Dt1.Rows(i)("Taxamount")
                        PGrid.Rows(i).Cells(Amount.Name).Value = Dt1.Rows(i)("Netamount")
                        PGrid.Rows(i).Cells(Description.Name).Value = Dt1.Rows(i)("Description")
                    Catch ex As Exception

                    End Try

                Next

            End If
        End If

        ' This test uses the flag as it stood before the refresh below.
        If Enable_Gold_Silver_Prefix_Sales_And_Pure = 1 Then OPrefix = "G"

        Try
            ' A missing option or a failed read is swallowed and leaves the flag unchanged.
            Enable_Gold_Silver_Prefix_Sales_And_Pure = Val(MAINFORM.GENERAL_OPTIONS_1.Item("Enable_Gold_Silver_Prefix_Sales_And_Pure"))
        Catch ex As Exception

        End Try

    End Sub
    Public Sub RowSummations()
        Dim Taxable_Amount, Tax_Amount, Net_Amount, Total_Amount, Total_Weight As Decimal
        ' Stops at Count - 2, leaving out the last row, which is the grid's blank entry row.
        For i = 0 To PGrid.Rows.Count - 2
            ' Row errors are cleared and then appended, so a row with several problems lists each,
            ' such as "(3) Invalid Productname(3) Invalid Weight".
            PGrid.Rows(i).ErrorText = ""
            ' A name made only of spaces counts as empty.
            If Convert.ToString(PGrid.Rows(i).Cells(Productname.Name).Value).Replace(" ", "") = "" Then
                PGrid.Rows(i).ErrorText = "(" & (i + 1) & ") Invalid Productname"
                PGrid.Rows(i).Cells(Productname.Name).ErrorText = "Invalid Productname"
            Else
                PGrid.Rows(i).Cells(Productname.Name).ErrorText = ""
            End If
            If Val(PGrid.Rows(i).Cells(Weight.Name).Value) = 0 Then
                PGrid.Rows(i).ErrorText += "(" & (i + 1) & ") Invalid Weight"
                PGrid.Rows(i).Cells(Weight.Name).ErrorText = "Invalid Weight"
            Else
                PGrid.Rows(i).Cells(Weight.Name).ErrorText = ""
            End If
            ' Rate is required only when the form type is "Order".
            If Me.Text = "Order" Then
                If Val(PGrid.Rows(i).Cells(Rate.Name).Value) = 0 Then
                    PGrid.Rows(i).ErrorText += "(" & (i + 1) & ") Invalid Rate"
                    PGrid.Rows(i).Cells(Rate.Name).ErrorText = "Invalid Rate"
                Else
                    PGrid.Rows(i).Cells(Rate.Name).ErrorText = ""
                End If
            End If


            ' Taxable = (weight + weight × wastage%) × rate + making charge. For example, weight
            ' 10, wastage 8, rate 5000 and making 1500 give 10.8 × 5000 + 1500 = 55500.
            Taxable_Amount = (Val(PGrid.Rows(i).Cells(Weight.Name).Value) + (Val(PGrid.Rows(i).Cells(Weight.Name).Value) * Val(PGrid.Rows(i).Cells(WastageRate.Name).Value) * 0.01)) * Val(PGrid.Rows(i).Cells(Rate.Name).Value) + Val(PGrid.Rows(i).Cells(MakingCharges.Name).Value)
            PGrid.Rows(i).Cells(Taxable.Name).Value = Math.Round(Taxable_Amount, 2)
            ' Tax uses the unrounded taxable value, so 3% of 55500 gives 1665 and a net of 57165.
            Tax_Amount = Math.Round(Taxable_Amount * Val(PGrid.Rows(i).Cells(Tax.Name).Value) * 0.01, 2)
            PGrid.Rows(i).Cells(TaxAmount.Name).Value = Math.Round(Tax_Amount, 2)
            Net_Amount = Math.Round(Taxable_Amount + Tax_Amount, 2)
            PGrid.Rows(i).Cells(Amount.Name).Value = Math.Round(Net_Amount, 2)
            ' Rows flagged with errors are still added to both totals.
            Total_Amount += Net_Amount
            Total_Weight += Val(PGrid.Rows(i).Cells(Weight.Name).Value)
        Next
        ' Sub_total runs before the weight and amount labels are refreshed.
        Call Sub_total()
        LWeight.Text = Math.Round(Total_Weight, 2)
        LAmount.Text = Math.Round(Total_Amount, 2)
        Call Summation()
    End Sub
    Public Sub Summation()
        ' With amount 57165, tender 20000 and old purchase 5000, balance is 32165 and net is
        ' 52165. The net value is not rounded.
        LTender.Text = Card + CashReceipt + Credit + Cheque + Voucher + UPI
        LBalance.Text = Math.Round(Val(LAmount.Text) - Val(LTender.Text) - Val(LOldPurchase.Text), 2)
        LNetamount.Text = Val(LAmount.Text) - Val(LOldPurchase.Text)
    End Sub

End Class
