''' <summary>
''' The day's report shown inside Daily_Generate (TopLevel False): pump meter sales from
''' Pumpreading_Body, the credit and cash bills of Sales_Header, the cash receipts and payments
''' of the cash vouchers (Cash_Header AccountType 1), and the cash in hand that follows.
''' Datevalue is the day as yyyy-MM-dd. The grid is handed to Daily_Generate's print through
''' My.Settings.Daily_DGV with the title in Daily_ReportTitle.
''' </summary>
Public Class Daily_Analysis
    Public Datevalue As String = ""

    Private Sub Daily_Analysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Datevalue = "" Then Datevalue = Format(Now.Date, "yyyy-MM-dd")
        Loaddate()
    End Sub

    Private Function AddLine(ByVal Particular As String, Optional ByVal Opening As Object = Nothing, Optional ByVal Closing As Object = Nothing, Optional ByVal Testing As Object = Nothing, Optional ByVal Qty As Object = Nothing, Optional ByVal Rate As Object = Nothing, Optional ByVal Amount As Object = Nothing) As Integer
        Dim R As Integer = DGV.Rows.Add()
        DGV.Rows(R).Cells(Particulars.Name).Value = Particular
        DGV.Rows(R).Cells(Me.Opening.Name).Value = Opening
        DGV.Rows(R).Cells(Me.Closing.Name).Value = Closing
        DGV.Rows(R).Cells(Me.Testing.Name).Value = Testing
        DGV.Rows(R).Cells(Me.Qty.Name).Value = Qty
        DGV.Rows(R).Cells(Me.Rate.Name).Value = Rate
        DGV.Rows(R).Cells(Me.Amount.Name).Value = Amount
        Return R
    End Function

    Private Sub AddHead(ByVal Title As String)
        Dim R As Integer = AddLine(Title)
        DGV.Rows(R).DefaultCellStyle.BackColor = Color.SteelBlue
        DGV.Rows(R).DefaultCellStyle.ForeColor = Color.White
        DGV.Rows(R).DefaultCellStyle.Font = New Font(DGV.Font, FontStyle.Bold)
    End Sub

    Private Sub AddTotal(ByVal Title As String, ByVal Amount As Decimal)
        Dim R As Integer = AddLine(Title, Amount:=Format(Amount, "0.00"))
        DGV.Rows(R).DefaultCellStyle.Font = New Font(DGV.Font, FontStyle.Bold)
    End Sub

    Private Function Dec(ByVal V As Object) As Decimal
        If V Is Nothing OrElse IsDBNull(V) Then Return 0
        Return Val(Convert.ToString(V))
    End Function

    ''' <summary>Rebuilds the grid for Datevalue.</summary>
    Public Sub Loaddate()
        Try
            DGV.Rows.Clear()
            Dim D As String = Datevalue.Replace("'", "''")
            Label1.Text = "DAILY REPORT : " & Format(CDate(Datevalue), "dd/MM/yyyy")

            ' Meter sales: one line per pump; Balance is the quantity sold.
            Dim MeterTotal As Decimal = 0
            Dim dt As DataTable = General_Class.Get_Datatable("Select (Select Name from Master_Account Where ID=P.Pumpname) as Pump,Opening,Closing,Testing,Balance,Salesrate from Pumpreading_Body P Where Date='" & D & "' Order By Pumpname")
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                AddHead("METER SALES")
                For i As Integer = 0 To dt.Rows.Count - 1
                    Dim Amt As Decimal = Math.Round(Dec(dt.Rows(i)("Balance")) * Dec(dt.Rows(i)("Salesrate")), 2)
                    MeterTotal += Amt
                    AddLine(Convert.ToString(dt.Rows(i)("Pump")), Format(Dec(dt.Rows(i)("Opening")), "0.000"), Format(Dec(dt.Rows(i)("Closing")), "0.000"), Format(Dec(dt.Rows(i)("Testing")), "0.000"), Format(Dec(dt.Rows(i)("Balance")), "0.000"), Format(Dec(dt.Rows(i)("Salesrate")), "0.00"), Format(Amt, "0.00"))
                Next
                AddTotal("TOTAL METER SALES", MeterTotal)
            End If

            ' Bills of the sales series, the estimate series (InvoiceType ESTIMATE IN SALES) apart: credit is
            ' what a bill left unpaid (as the account ledger takes it), per account; cash what the bills took
            ' in net of the refund; old gold what they took in old items (Netcharges).
            Dim Series As String = "IsNull(InvoiceType,'')<>'ESTIMATE IN SALES'"
            Dim Due As String = "IsNull(Credit,IsNull(InvoiceValue,IsNull(NetAmount,0))-IsNull(CashReceipt,0)+IsNull(CashRefund,0)-IsNull(BankReceipt,0)-IsNull(Card,0)-IsNull(UPI,0)-IsNull(Cheque,0)-IsNull(Voucher,0))"
            Dim CreditTotal As Decimal = 0
            dt = General_Class.Get_Datatable("Select (Select Name from Master_Account Where ID=S.Account) as Account,Count(*) as Bills,Sum(" & Due & ") as Amount from Sales_Header S Where Date='" & D & "' And " & Series & " And " & Due & ">0 Group By Account Order By Account")
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                AddHead("CREDIT SALES")
                For i As Integer = 0 To dt.Rows.Count - 1
                    CreditTotal += Dec(dt.Rows(i)("Amount"))
                    AddLine(Convert.ToString(dt.Rows(i)("Account")), Qty:=dt.Rows(i)("Bills"), Amount:=Format(Dec(dt.Rows(i)("Amount")), "0.00"))
                Next
                AddTotal("TOTAL CREDIT SALES", CreditTotal)
            End If
            Dim Cash As String = "IsNull(CashReceipt,0)-IsNull(CashRefund,0)"
            dt = General_Class.Get_Datatable("Select IsNull(Sum(Case When " & Series & " Then " & Cash & " Else 0 End),0) as CashBills,IsNull(Sum(Case When " & Series & " Then IsNull(Netcharges,0) Else 0 End),0) as OldGold,IsNull(Sum(Case When " & Series & " Then 0 Else " & Cash & " End),0) as Estimates from Sales_Header Where Date='" & D & "'")
            Dim CashBills As Decimal = Dec(dt.Rows(0)("CashBills")), OldGold As Decimal = Dec(dt.Rows(0)("OldGold")), Estimates As Decimal = Dec(dt.Rows(0)("Estimates"))
            If CashBills <> 0 Or OldGold <> 0 Or Estimates <> 0 Then
                AddHead("CASH SALES")
                AddTotal("CASH BILLS", CashBills)
                AddTotal("OLD GOLD", OldGold)
                AddTotal("ESTIMATE BILLS", Estimates)
            End If

            ' Cash vouchers of the day.
            Dim ReceiptTotal As Decimal = 0, PaymentTotal As Decimal = 0
            dt = General_Class.Get_Datatable("Select VNo,(Select Name from Master_Account Where ID=B.Account) as Account,IsNull(Credit,0) as Credit,IsNull(Debit,0) as Debit from Cash_Body B Where VNo In (Select VNo from Cash_Header Where AccountType=1 And Date='" & D & "') Order By VNo")
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                AddHead("CASH RECEIPTS")
                For i As Integer = 0 To dt.Rows.Count - 1
                    If Dec(dt.Rows(i)("Credit")) <> 0 Then
                        ReceiptTotal += Dec(dt.Rows(i)("Credit"))
                        AddLine(dt.Rows(i)("VNo") & " " & Convert.ToString(dt.Rows(i)("Account")), Amount:=Format(Dec(dt.Rows(i)("Credit")), "0.00"))
                    End If
                Next
                AddTotal("TOTAL RECEIPTS", ReceiptTotal)
                AddHead("CASH PAYMENTS")
                For i As Integer = 0 To dt.Rows.Count - 1
                    If Dec(dt.Rows(i)("Debit")) <> 0 Then
                        PaymentTotal += Dec(dt.Rows(i)("Debit"))
                        AddLine(dt.Rows(i)("VNo") & " " & Convert.ToString(dt.Rows(i)("Account")), Amount:=Format(Dec(dt.Rows(i)("Debit")), "0.00"))
                    End If
                Next
                AddTotal("TOTAL PAYMENTS", PaymentTotal)
            End If

            ' Cash in hand: with pump readings the cash sales are the meter sales less the credit
            ' bills; without them, the cash the bills and the estimates took in.
            Dim CashSales As Decimal = IIf(MeterTotal <> 0, MeterTotal - CreditTotal, CashBills + Estimates)
            AddHead("SUMMARY")
            AddTotal("CASH SALES", CashSales)
            AddTotal("ADD RECEIPTS", ReceiptTotal)
            AddTotal("LESS PAYMENTS", PaymentTotal)
            AddTotal("NET CASH", CashSales + ReceiptTotal - PaymentTotal)
        Catch ex As Exception
            General_Class.Error_Update(ex.Message)
        End Try
        My.Settings.Daily_DGV = DGV
        My.Settings.Daily_ReportTitle = Label1.Text
    End Sub
End Class
