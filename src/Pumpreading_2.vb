Imports System.Data.SqlClient
Imports SelnoNix.General_Class
Partial Public Class Pumpreading_2
    Inherits DevExpress.XtraEditors.XtraForm

    Sub SalesComparision()

        ' SalesComparision rebuilds DGV2 from scratch for the date in Datevalue. ss is the index
        ' of the next row to fill, and it must advance in step with Rows.Add so that each Cells
        ' write lands on a row that already exists.
        DGV2.Rows.Clear()
        Dim T4 As New DataTable
        ' Sums quantity and net amount per product parent for sales lines dated Datevalue. Only
        ' salesmen whose account has accounttype 6 and isgroup 0 are counted. The derived table T
        ' looks up each line's parent and header date through correlated subqueries.
        T4 = Get_Datatable("Select Parent,  Sum(Quantity ) as Qty,SUM(NETAMOUNT) AS VALUE from (SELECT (Select Name From Master_Product Where ID=SB.Product) As Product,(Select Parent From Master_Product Where ID=SB.Product) As Parent,Inclrate  AS Salesrate,Quantity,Gross,TaxAmount,NetAmount,(Select Date From Sales_Header  Where SB.VNo=VNo ) as Date  FROM Sales_Body sb Where Salesman in (select ID from master_account where accounttype=6 and isgroup=0) And (Select Date From Sales_Header  Where SB.VNo=VNo )='" & Datevalue & "') T  Group by Parent")

        ' Each iteration of the loop below writes five rows per parent group: the group total,
        ' Credit Sales, Cash Sales, Pump Reading Sales and Pending Cash Sales. The totals after
        ' the loop add up the matching rows of every group.
        Dim ss As Integer = 0
        Dim parent As String = ""
        Dim pendcashamount, pendcashqty As Decimal
        Dim pumpreadingcashsalesqty, pumpreadingamount, pumpreadingqty As Decimal
        Dim actualsalesqty, actualsalesamount As Decimal
        Dim creditsalesqty, creditsalesamount, cashsalesqty, cashsalesamount As Decimal
        Dim Pumpreadingsales As Decimal
        Dim Creditsales As Decimal
        For i As Integer = 0 To T4.Rows.Count - 1
            DGV2.Rows.Add()

            ' The names do not match the content: Pumpreadingsales receives the summed VALUE
            ' column and Creditsales the summed Qty column of the group row.
            Pumpreadingsales = T4.Rows(i)("Value")
            Creditsales = T4.Rows(i)("Qty")
            DGV2.Rows(ss).DefaultCellStyle.BackColor = Color.LimeGreen
            DGV2.Rows(ss).DefaultCellStyle.ForeColor = Color.White

            DGV2.Rows(ss).Cells(Product.Name).Value = T4.Rows(i)("Parent")
            DGV2.Rows(ss).Cells(Qty.Name).Value = Val(Creditsales)
            DGV2.Rows(ss).Cells(Amount.Name).Value = Val(Pumpreadingsales)

            ' The running totals are read back from the cells just written, so they go through the
            ' same Val conversion as the figures on screen.
            actualsalesqty = actualsalesqty + Val(DGV2.Rows(ss).Cells(Qty.Name).Value)
            actualsalesamount = actualsalesamount + Val(DGV2.Rows(ss).Cells(Amount.Name).Value)

            parent = T4.Rows(i)("Parent")
            ' Single quotes in the parent name are doubled so it can sit inside the quoted
            ' literals of the queries that follow.
            Dim sqlparent As String = Replace(parent, "'", "''")

            ss = ss + 1
            DGV2.Rows.Add()

            DGV2.Rows(ss).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(ss).Cells(Product.Name).Value = "Credit Sales"
            ' Credit figures take every sales line of this parent on the date whose header account
            ' is not 37. There is no salesman filter here, unlike the group query above.
            Dim creditqty As Decimal = SingleDecimal("select SUM(quantity) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account<>37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID) ='" & sqlparent & "' ")
            Dim creditamount As Decimal = SingleDecimal("select SUM(Netamount) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account<>37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID) ='" & sqlparent & "' ")

            DGV2.Rows(ss).Cells(Qty.Name).Value = Val(creditqty)
            DGV2.Rows(ss).Cells(Amount.Name).Value = Val(creditamount)

            creditsalesqty = creditsalesqty + Val(DGV2.Rows(ss).Cells(Qty.Name).Value)
            creditsalesamount = creditsalesamount + Val(DGV2.Rows(ss).Cells(Amount.Name).Value)

            ss = ss + 1
            DGV2.Rows.Add()

            ' Cash figures use the complementary condition, header account equal to 37. So for any
            ' line on the date, credit plus cash covers all its sales of this parent.
            Dim cashqty As Decimal = SingleDecimal("select SUM(quantity) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account=37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID)  ='" & sqlparent & "' ")
            Dim cashamount As Decimal = SingleDecimal("select SUM(Netamount) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account=37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID) ='" & sqlparent & "'")
            DGV2.Rows(ss).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(ss).Cells(Product.Name).Value = "Cash Sales"
            DGV2.Rows(ss).Cells(Qty.Name).Value = Val(cashqty)
            DGV2.Rows(ss).Cells(Amount.Name).Value = Val(cashamount)
            cashsalesqty = cashsalesqty + Val(DGV2.Rows(ss).Cells(Qty.Name).Value)
            cashsalesamount = cashsalesamount + Val(DGV2.Rows(ss).Cells(Amount.Name).Value)

            ss = ss + 1
            DGV2.Rows.Add()

            ' The pump reading quantity is the sum of Balance stored by Save for the date, over
            ' pumps whose Master_Account parent equals this product parent name.
            pumpreadingcashsalesqty = SingleDecimal("select SUM(Balance) from pumpreading_body b WHERE (Select Parent  from Master_Account Where ID=B.pumpname)='" & sqlparent & "' " & " AND DATE='" & Datevalue & "'")
            ' The highest inclusive rate among the account 37 lines of this group values the pump
            ' readings. For example, a Balance of 100 at a rate of 95.5 gives an amount of 9550.
            Dim repsalekrate As Decimal = SingleDecimal("select Max(Inclrate) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account=37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID)  ='" & sqlparent & "' ")
            ' This second Add creates the Pending Cash Sales row in advance. That is why no Add
            ' follows the increment of ss before that row is filled.
            DGV2.Rows.Add()
            DGV2.Rows(ss).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(ss).Cells(Product.Name).Value = "Pump Reading Sales"
            DGV2.Rows(ss).Cells(Qty.Name).Value = Val(pumpreadingcashsalesqty)
            DGV2.Rows(ss).Cells(Amount.Name).Value = Val(pumpreadingcashsalesqty) * repsalekrate
            DGV2.Rows(ss).DefaultCellStyle.ForeColor = Color.Brown
            pumpreadingqty += Val(DGV2.Rows(ss).Cells(Qty.Name).Value)
            pumpreadingamount = pumpreadingamount + Val(DGV2.Rows(ss).Cells(Amount.Name).Value)

            ss = ss + 1
            DGV2.Rows(ss).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(ss).Cells(Product.Name).Value = "Pending Cash Sales"
            ' Pending quantity is the pump reading quantity minus the group's total sold quantity
            ' from the first query. For example, 1200 read and 1150 sold gives 50, valued at
            ' repsalekrate. The result goes negative when more was billed than read.
            DGV2.Rows(ss).Cells(Qty.Name).Value = Val(pumpreadingcashsalesqty - Creditsales)
            DGV2.Rows(ss).Cells(Amount.Name).Value = Val(pumpreadingcashsalesqty - Creditsales) * repsalekrate
            pendcashqty += Val(DGV2.Rows(ss).Cells(Qty.Name).Value)
            pendcashamount += Val(DGV2.Rows(ss).Cells(Amount.Name).Value)
            DGV2.Rows(ss).DefaultCellStyle.ForeColor = Color.Blue
            ss = ss + 1
        Next

        ' After the loop, ss points one past the last pending row, so the header row goes there.
        ' Each summary row below then adds a row before advancing ss.
        DGV2.Rows.Add()
        DGV2.Rows(ss).Cells(Product.Name).Value = "Particular"
        DGV2.Rows(ss).Cells(Qty.Name).Value = "Qty"
        DGV2.Rows(ss).Cells(Amount.Name).Value = "Total"
        DGV2.Rows(ss).DefaultCellStyle.BackColor = Color.Brown
        DGV2.Rows(ss).DefaultCellStyle.ForeColor = Color.White

        DGV2.Rows.Add()
        ss = ss + 1
        DGV2.Rows(ss).Cells(Product.Name).Value = "Actual Sales"
        DGV2.Rows(ss).Cells(Qty.Name).Value = Val(actualsalesqty)
        DGV2.Rows(ss).Cells(Amount.Name).Value = Val(actualsalesamount)


        DGV2.Rows.Add()
        ss = ss + 1
        DGV2.Rows(ss).Cells(Product.Name).Value = "Credit Sales"
        DGV2.Rows(ss).Cells(Qty.Name).Value = Val(creditsalesqty)
        DGV2.Rows(ss).Cells(Amount.Name).Value = Val(creditsalesamount)

        DGV2.Rows.Add()
        ss = ss + 1
        DGV2.Rows(ss).Cells(Product.Name).Value = "Cash Sales"
        DGV2.Rows(ss).Cells(Qty.Name).Value = Val(cashsalesqty)
        DGV2.Rows(ss).Cells(Amount.Name).Value = Val(cashsalesamount)


        DGV2.Rows.Add()
        ss = ss + 1
        DGV2.Rows(ss).Cells(Product.Name).Value = "Pump Reading Sales"
        DGV2.Rows(ss).Cells(Qty.Name).Value = Val(pumpreadingqty)
        DGV2.Rows(ss).Cells(Amount.Name).Value = Val(pumpreadingamount)

        DGV2.Rows.Add()
        ss = ss + 1
        DGV2.Rows(ss).Cells(Product.Name).Value = "Pending Cash Sales"
        DGV2.Rows(ss).Cells(Qty.Name).Value = Val(pendcashqty)
        DGV2.Rows(ss).Cells(Amount.Name).Value = Val(pendcashamount)

    End Sub
    ''' <summary>
    ''' Save replaces the stored pump readings for Datevalue by deleting them and inserting one row
    ''' per grid line. With opt 0 it reports the outcome and reloads the form; with any other value
    ''' it saves without a message.
    ''' </summary>
    Sub Save(ByVal opt As Integer)
        Cmd_Execute("Delete From Pumpreading_Body Where Date='" & Datevalue & "'")
        For i As Integer = 0 To dgv.Rows.Count - 1
            ' A pump cell whose Tag is 0 or not numeric marks a row without a pump, for example a
            ' total row, and that row is not stored.
            If Val(dgv.Rows(i).Cells("GPumpname").Tag) = 0 Then Continue For
            ' Billing is recomputed before each insert. It is the quantity sold on the date by the
            ' salesman whose ID equals the pump Tag, converted to three decimals, and 0 when there
            ' are no such lines.
            dgv.Rows(i).Cells(Billing.Name).Value = SingleDecimal("Select Convert(Decimal(15,3),isNull(Sum(Quantity),0)) From Sales_Body b  Where Salesman='" & Val(dgv.Rows(i).Cells("GPumpname").Tag) & "' And  (Select Date from Sales_header where b.vno=vno)='" & Datevalue & "'")
            ' process is overwritten by every insert, so the message at the end reflects only the
            ' last statement that ran.
            process = Cmd_Execute("Insert Into Pumpreading_Body (Date,Pumpname,Opening,Closing,Testing,Balance,Salesrate,Billing,Missing)Values('" & Datevalue & "','" & Val(dgv.Rows(i).Cells("GPumpname").Tag) & "','" & Val(dgv.Rows(i).Cells("GOpening").Value) & "','" & Val(dgv.Rows(i).Cells("GClosing").Value) & "','" & Val(dgv.Rows(i).Cells("GTesting").Value) & "','" & Val(dgv.Rows(i).Cells("GBalance").Value) & "','" & Val(dgv.Rows(i).Cells(SRate.Name).Value) & "','" & Val(dgv.Rows(i).Cells(Billing.Name).Value) & "','" & Val(dgv.Rows(i).Cells(Missing.Name).Value) & "')")
        Next
        ' Tank readings for the date are deleted only when TDgv has rows. An empty tank grid
        ' therefore leaves earlier tank records for that date in place.
        If TDgv.Rows.Count <> 0 Then
            Cmd_Execute("Delete From Tank_Reading Where Date='" & Datevalue & "'")
            For i As Integer = 0 To TDgv.Rows.Count - 1
                ' Tank rows whose name cell Tag is 0 are skipped, in the same way as pump rows.
                If Val(TDgv.Rows(i).Cells(TankName.Name).Tag) = 0 Then Continue For
                process = Cmd_Execute("Insert Into Tank_Reading(Date,TankName,Openingstock,Receipt,TotalStock,SalesBYMETER,PumpTest,CumulativeSales,Sales,ClosingStock,ClosingDIP,ClosingQTY,Variation)Values('" & Datevalue & "','" & Val(TDgv.Rows(i).Cells(TankName.Name).Tag) & "','" & Val(TDgv.Rows(i).Cells(Openingstock.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(Receipt.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(TotalStock.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(SalesByMETER.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(PUMPTest.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(CumulativeSales.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(NETSales.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(ClosingStock.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(ClosingDIP.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(ClosingQuantity.Name).Value) & "','" & Val(TDgv.Rows(i).Cells(Variation.Name).Value) & "')")
            Next
        End If
        If opt = 0 Then
            If process Then
                MsgBox("Stored Successfully")
                ' Reloading shows the data as stored, including the recomputed Billing values.
                Pumpreading_2_Load(Nothing, Nothing)
            Else
                MsgBox("Stored Failed")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Findtotal recomputes every pump row and writes a subtotal into the row that follows each run
    ''' of rows sharing the same GTesting Tag. It then adds the Total rows into the Grand Total row
    ''' and refreshes the tank grid.
    ''' </summary>
    Sub Findtotal()

        Dim LineNo As Double = 0

        Dim Temppump As String = ""
        Dim Tbalance As Decimal
        Dim end_ As Double = 0
        Dim balancetotal As Double = 0
        Dim Tclosing, Clotel, Tsales As Decimal

        For i As Integer = 0 To dgv.Rows.Count - 1
            ' Total rows are skipped so that they are not treated as pumps. Their cells are
            ' written by the subtotal step instead.
            If dgv.Rows(i).Cells(GPumpname.Name).Value = "Total" Then Continue For
            Temppump = dgv.Rows(i).Cells("GTesting").Tag
            ' Balance is closing minus opening minus testing, rounded to three places and clamped
            ' at zero. For example, opening 1000, closing 1250.5 and testing 5 give 245.5.
            end_ = Val(dgv.Rows(i).Cells("GClosing").Value) - Val(dgv.Rows(i).Cells("GOpening").Value) - Val(dgv.Rows(i).Cells("GTesting").Value)
            end_ = Math.Round(end_, 3)
            If end_ < 0 Then end_ = 0
            dgv.Rows(i).Cells("GBalance").Value = end_
            ' Missing is balance minus Billing, where Billing is the quantity Save derived from
            ' sales lines. Sales value is balance times the row's rate, rounded to two places.
            dgv.Rows(i).Cells(Missing.Name).Value = Math.Round(Val(end_ - Val(dgv.Rows(i).Cells(Billing.Name).Value)), 3)
            dgv.Rows(i).Cells(TotalSales.Name).Value = Math.Round(Val(end_ * dgv.Rows(i).Cells(SRate.Name).Value), 2)

            balancetotal = balancetotal + Val(dgv.Rows(i).Cells("GTesting").Value)
            LineNo = LineNo + Val(end_)

            Try
                Dim temppump1 As Boolean = False
                ' A run ends at the last row, or when the next row's GTesting Tag differs from
                ' this row's Tag.
                If dgv.Rows.Count - 1 = i Then
                    temppump1 = True
                ElseIf Temppump <> dgv.Rows(i + 1).Cells("GTesting").Tag Then
                    temppump1 = True
                Else
                    temppump1 = False
                End If

                '----------------------------------total-----------------------

                Tclosing = Tclosing + Val(dgv.Rows(i).Cells(GBalance.Name).Value)
                ' The subtotal accumulators carry over between rows until a run ends.
                Clotel = Clotel + Val(dgv.Rows(i).Cells(Missing.Name).Value)
                Tsales = Tsales + Val(dgv.Rows(i).Cells(Billing.Name).Value)
                Tbalance = Tbalance + Val(dgv.Rows(i).Cells(GTesting.Name).Value)

                If temppump1 = True Then
                    ' The row right after the run receives the run's balance, Billing, testing and
                    ' missing totals. Its sales value is the subtotal balance times that row's own
                    ' rate. The accumulators are then zeroed so the next run starts fresh.
                    dgv.Rows(i + 1).Cells(GBalance.Name).Value = Tclosing
                    dgv.Rows(i + 1).Cells(TotalSales.Name).Value = Math.Round(Val(Tclosing * dgv.Rows(i + 1).Cells(SRate.Name).Value), 2)
                    dgv.Rows(i + 1).Cells(Billing.Name).Value = Tsales
                    dgv.Rows(i + 1).Cells(GTesting.Name).Value = Tbalance
                    dgv.Rows(i + 1).Cells(Missing.Name).Value = Math.Round(Clotel, 3)
                    Tbalance = 0
                    Tclosing = 0
                    Tsales = 0
                    Clotel = 0
                End If

            Catch ex As Exception
            End Try


        Next


        ' Column Tags serve as accumulators for the Grand Total. They are reset here so that
        ' repeated calls do not keep adding onto earlier sums.
        GBalance.Tag = 0
        TotalSales.Tag = 0
        Billing.Tag = 0
        GTesting.Tag = 0
        Missing.Tag = 0
        For i As Integer = 0 To dgv.Rows.Count - 1
            ' Accumulation and the write happen in one pass, so only Total rows that appear above
            ' the Grand Total row are included in it.
            If dgv.Rows(i).Cells(GPumpname.Name).Value = "Total" Then
                GBalance.Tag = GBalance.Tag + Val(dgv.Rows(i).Cells(GBalance.Name).Value)
                TotalSales.Tag = TotalSales.Tag + Val(dgv.Rows(i).Cells(TotalSales.Name).Value)
                Billing.Tag = Billing.Tag + Val(dgv.Rows(i).Cells(Billing.Name).Value)
                GTesting.Tag = GTesting.Tag + Val(dgv.Rows(i).Cells(GTesting.Name).Value)
                Missing.Tag = Missing.Tag + Val(dgv.Rows(i).Cells(Missing.Name).Value)
            End If
            If dgv.Rows(i).Cells(GPumpname.Name).Value = "Grand Total" Then
                dgv.Rows(i).Cells(GBalance.Name).Value = Math.Round(Val(GBalance.Tag), 3)
                dgv.Rows(i).Cells(TotalSales.Name).Value = Math.Round(Val(TotalSales.Tag), 2)
                dgv.Rows(i).Cells(Billing.Name).Value = Math.Round(Val(Billing.Tag), 3)
                dgv.Rows(i).Cells(GTesting.Name).Value = Math.Round(Val(GTesting.Tag), 3)
                dgv.Rows(i).Cells(Missing.Name).Value = Math.Round(Val(Missing.Tag), 3)
            End If
        Next
        ' Tank values are recalculated after the pump figures, so they see the updated grid.
        LoadTankValues()
    End Sub

    ''' <summary>
    ''' Any finished cell edit in the pump grid triggers a full recalculation of rows, subtotals,
    ''' the grand total and tank values.
    ''' </summary>
    Private Sub dgv_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellEndEdit
        Findtotal()
    End Sub

End Class
