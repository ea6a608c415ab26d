''' <summary>
''' The day's tally shown inside Daily_Tally_Generate (TopLevel False): each tank's stock from
''' Tank_Reading (opening, receipt, sales, book closing, dip stock and variation), then the sales
''' by meter against the sales by bill. Datevalue is the day as yyyy-MM-dd. The grid is handed
''' to the print through My.Settings.Daily_DGV with the title in Daily_ReportTitle.
''' </summary>
Public Class Daily_Tally_Analysis
    Public Datevalue As String = ""

    Private Sub Daily_Tally_Analysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Datevalue = "" Then Datevalue = Format(Now.Date, "yyyy-MM-dd")
        Loaddate()
    End Sub

    Private Function AddLine(ByVal Particular As String, Optional ByVal Opening As Object = Nothing, Optional ByVal Receipt As Object = Nothing, Optional ByVal Sales As Object = Nothing, Optional ByVal Closing As Object = Nothing, Optional ByVal DipStock As Object = Nothing, Optional ByVal Variation As Object = Nothing) As Integer
        Dim R As Integer = DGV.Rows.Add()
        DGV.Rows(R).Cells(Particulars.Name).Value = Particular
        DGV.Rows(R).Cells(Me.Opening.Name).Value = Opening
        DGV.Rows(R).Cells(Me.Receipt.Name).Value = Receipt
        DGV.Rows(R).Cells(Me.Sales.Name).Value = Sales
        DGV.Rows(R).Cells(Me.Closing.Name).Value = Closing
        DGV.Rows(R).Cells(Me.DipStock.Name).Value = DipStock
        DGV.Rows(R).Cells(Me.Variation.Name).Value = Variation
        Return R
    End Function

    Private Sub AddHead(ByVal Title As String)
        Dim R As Integer = AddLine(Title)
        DGV.Rows(R).DefaultCellStyle.BackColor = Color.SteelBlue
        DGV.Rows(R).DefaultCellStyle.ForeColor = Color.White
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
            Label1.Text = "DAILY TALLY : " & Format(CDate(Datevalue), "dd/MM/yyyy")

            Dim dt As DataTable = General_Class.Get_Datatable("Select (Select Name from Tank_Master Where ID=T.TankName) as Tank,OpeningStock,Receipt,Sales,ClosingStock,ClosingQty,Variation from Tank_Reading T Where Date='" & D & "' Order By TankName")
            AddHead("TANK STOCK")
            If Not dt Is Nothing Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    AddLine(Convert.ToString(dt.Rows(i)("Tank")), Format(Dec(dt.Rows(i)("OpeningStock")), "0.000"), Format(Dec(dt.Rows(i)("Receipt")), "0.000"), Format(Dec(dt.Rows(i)("Sales")), "0.000"), Format(Dec(dt.Rows(i)("ClosingStock")), "0.000"), Format(Dec(dt.Rows(i)("ClosingQty")), "0.000"), Format(Dec(dt.Rows(i)("Variation")), "0.000"))
                Next
            End If

            ' Meter against bills: the meter value is quantity sold times the rate of each pump.
            Dim MeterTotal As Decimal = General_Class.SingleDecimal("Select IsNull(Sum(Convert(Decimal(15,2),IsNull(Balance,0)*IsNull(Salesrate,0))),0) from Pumpreading_Body Where Date='" & D & "'")
            Dim MeterQty As Decimal = General_Class.SingleDecimal("Select IsNull(Sum(Balance),0) from Pumpreading_Body Where Date='" & D & "'")
            ' Bills of the sales series, the estimate series (InvoiceType ESTIMATE IN SALES) apart: their
            ' value after old gold and discount (InvoiceValue), what they left unpaid (as the account
            ' ledger takes it), the cash they took in net of the refund and the old gold (Netcharges).
            Dim Bill As String = "IsNull(InvoiceValue,IsNull(NetAmount,0))"
            Dim Due As String = "IsNull(Credit," & Bill & "-IsNull(CashReceipt,0)+IsNull(CashRefund,0)-IsNull(BankReceipt,0)-IsNull(Card,0)-IsNull(UPI,0)-IsNull(Cheque,0)-IsNull(Voucher,0))"
            Dim Series As String = "IsNull(InvoiceType,'')<>'ESTIMATE IN SALES'"
            dt = General_Class.Get_Datatable("Select IsNull(Sum(Case When " & Series & " Then " & Bill & " Else 0 End),0) as BillTotal,IsNull(Sum(Case When " & Series & " And " & Due & ">0 Then " & Due & " Else 0 End),0) as CreditTotal,IsNull(Sum(Case When " & Series & " Then IsNull(CashReceipt,0)-IsNull(CashRefund,0) Else 0 End),0) as CashBills,IsNull(Sum(Case When " & Series & " Then IsNull(Netcharges,0) Else 0 End),0) as OldGold,IsNull(Sum(Case When " & Series & " Then 0 Else " & Bill & " End),0) as Estimates from Sales_Header Where Date='" & D & "'")
            Dim BillTotal As Decimal = Dec(dt.Rows(0)("BillTotal"))
            AddHead("SALES TALLY")
            AddLine("SALES BY METER", Sales:=Format(MeterQty, "0.000"), Variation:=Format(MeterTotal, "0.00"))
            AddLine("SALES BY BILL", Variation:=Format(BillTotal, "0.00"))
            AddLine("CREDIT BILLS", Variation:=Format(Dec(dt.Rows(0)("CreditTotal")), "0.00"))
            AddLine("CASH BILLS", Variation:=Format(Dec(dt.Rows(0)("CashBills")), "0.00"))
            AddLine("OLD GOLD", Variation:=Format(Dec(dt.Rows(0)("OldGold")), "0.00"))
            AddLine("ESTIMATE BILLS", Variation:=Format(Dec(dt.Rows(0)("Estimates")), "0.00"))
            Dim R As Integer = AddLine("DIFFERENCE (METER - BILL)", Variation:=Format(MeterTotal - BillTotal, "0.00"))
            DGV.Rows(R).DefaultCellStyle.Font = New Font(DGV.Font, FontStyle.Bold)
        Catch ex As Exception
            General_Class.Error_Update(ex.Message)
        End Try
        My.Settings.Daily_DGV = DGV
        My.Settings.Daily_ReportTitle = Label1.Text
    End Sub
End Class
