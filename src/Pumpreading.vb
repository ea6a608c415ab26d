' Runs a daily pump-reading screen for one date: it loads, edits and saves meter readings for each
' pump account, and builds a sales reconciliation for the same date. Loaddate fills dgv with pump
' rows grouped by parent, adds a subtotal row after each group and one Grand Total row, then calls
' Findtotal to compute balances and totals. It then fills DGV2 with a per-parent breakdown taken
' from the sales tables. Every query is keyed on the Datevalue field, which is set on load and
' when a new date is picked. Save replaces the stored rows for that date with the grid's pump
' rows, and each cell edit recalculates the totals.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Public Class Pumpreading
    ''' <summary>
    ''' Date in yyyy-MM-dd form, pasted as a literal into every query; Load sets it to today before
    ''' any query runs.
    ''' </summary>
    Dim Datevalue As String = ""
    Dim Tablename As String = "Pumpreading_Body"
    ''' <summary>
    ''' Holds the result of the most recent pump-row insert in Save, which reads it to choose the
    ''' message.
    ''' </summary>
    Dim process As Boolean = False

    ''' <summary>
    ''' Rebuilds both grids from the database for Datevalue. Pump rows come first, then subtotals
    ''' and the grand total, then Findtotal, and DGV2 last, because Findtotal writes into the total
    ''' rows and needs them to exist.
    ''' </summary>
    Public Sub Loaddate()
        Dim I As Integer = 0
        Dim i2 As Decimal = 0
        Dim ppname As String = ""
        dgv.Rows.Clear()
        DGV2.Rows.Clear()

        Dim CNT As Integer = General_Class.SingleInteger("Select Count(*) From Pumpreading_Body Mp Where Date='" & Datevalue & "'", False)
        ' Sorting by Parent then Name keeps the pumps of one parent next to each other, and the
        ' subtotal check below depends on that.
        Dim dtpp As DataTable = General_Class.Get_Datatable("Select ID,Name,Parent From Master_Account Where root='NOSIL' and Isgroup=0 Order By Parent,Name")
        Try
            For J As Integer = 0 To dtpp.Rows.Count - 1
                ppname = dtpp.Rows(J)("Parent")
                dgv.Rows.Add()
                dgv.Rows(I).Cells("GSNo").Value = J + 1
                dgv.Rows(I).Cells("GPumpname").Value = dtpp.Rows(J)(1)
                dgv.Rows(I).Cells("GPumpname").Tag = dtpp.Rows(J)(0)
                ' opt1 is the opening stored for today and opt2 is yesterday's stored closing for
                ' the same pump.
                Dim opt1 As Decimal = Val(General_Class.SingleDecimal("Select Opening From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And  Date='" & Datevalue & "'"))
                Dim opt2 As Decimal = Val(General_Class.SingleDecimal("Select Closing From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And Date='" & Format(CDate(Datevalue).AddDays(-1), "yyyy-MM-dd") & "'"))
                ' The opening shown is always yesterday's closing, and it is coloured red when it
                ' differs from the stored opening. For example, yesterday's closing of 1500.2
                ' against a stored 1498 shows 1500.2 in red.
                If opt1 <> opt2 Then
                    dgv.Rows(I).Cells("GOpening").Style.ForeColor = Color.Red
                    dgv.Rows(I).Cells("GOpening").Value = opt2
                End If
                dgv.Rows(I).Cells("GOpening").Value = opt2
                dgv.Rows(I).Cells("GClosing").Value = Val(General_Class.SingleDecimal("Select Closing From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And  Date='" & Datevalue & "'"))
                dgv.Rows(I).Cells("GTesting").Value = Val(General_Class.SingleDecimal("Select Testing From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And  Date='" & Datevalue & "'"))
                Try
                    ' The parent is kept in the Testing cell's Tag so that Findtotal can see where
                    ' a group ends.
                    dgv.Rows(I).Cells("GTesting").Tag = dtpp.Rows(J)("Parent")
                    ' The rate falls back in steps: the saved rate, then the highest inclusive
                    ' rate this pump sold at that day, then the highest rate for any product with
                    ' the same parent that day, then the price-list rate of the product named
                    ' after the parent. Billing is the quantity sold that day with this pump as
                    ' salesman.
                    dgv.Rows(I).Cells(SRate.Name).Value = General_Class.SingleDecimal("Select Salesrate From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And  Date='" & Datevalue & "'")
                    dgv.Rows(I).Cells(Billing.Name).Value = General_Class.SingleDecimal("Select Convert(Decimal(15,3),Sum(Quantity)) From Sales_Body b  Where Salesman='" & Val(dtpp.Rows(J)(0)) & "' And  (Select Date from Sales_header where b.vno=vno)='" & Datevalue & "'")
                    If dgv.Rows(I).Cells(SRate.Name).Value = 0 Then
                        dgv.Rows(I).Cells(SRate.Name).Value = General_Class.SingleDecimal("Select Convert(Decimal(15,2),Max(inclrate)) From Sales_Body b  Where Salesman='" & Val(dtpp.Rows(J)(0)) & "' And  (Select Date from Sales_header where b.vno=vno)='" & Datevalue & "'")
                        If dgv.Rows(I).Cells(SRate.Name).Value = 0 Then
                            dgv.Rows(I).Cells(SRate.Name).Value = General_Class.SingleDecimal("select Convert(Decimal(15,2),Max(inclrate)) as Rate from sales_body s Where (Select Parent from Master_Product Where s.Product=ID)=(Select Parent from Master_Account Where id='" & Val(dtpp.Rows(J)(0)) & "') And    (Select Date from Sales_header where s.vno=vno)='" & Datevalue & "'")
                            If dgv.Rows(I).Cells(SRate.Name).Value = 0 Then
                                dgv.Rows(I).Cells(SRate.Name).Value = Val(General_Class.SingleDecimal("select Salesrate from Master_Pricelist  Where ProductName  IN (select Id from master_product where NAME ='" & Replace(dtpp.Rows(J)("Parent").ToString, "'", "''") & "' )"))
                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try
                Try
                    Dim sup2prnt As String = ""
                    ' A subtotal follows this row when it is the last account or the next account
                    ' has another parent. With parents A, A, B, subtotals come after the second
                    ' and the third rows.
                    If dtpp.Rows.Count - 1 <> J Then
                        sup2prnt = dtpp.Rows(J + 1)("Parent")
                    End If
                    Dim subtotcall As Boolean = False
                    If dtpp.Rows.Count - 1 = J Then
                        subtotcall = True
                    ElseIf ppname <> sup2prnt Then
                        subtotcall = True
                    Else
                        subtotcall = False
                    End If
                    i2 = i2 + Decimal.Zero
                    If subtotcall Then
                        ' The subtotal row goes right after the current pump row. Findtotal fills
                        ' its figures later, apart from the rate.
                        I = I + 1
                        dgv.Rows.Add()
                        dgv.Rows(I).Cells(GPumpname.Name).Value = "Total"
                        dgv.Rows(I).Cells(GPumpname.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
                        dgv.Rows(I).Cells(GBalance.Name).Value = i2
                        ' The rate is copied from the group's last pump so that Findtotal can
                        ' price the group's total balance.
                        dgv.Rows(I).Cells(SRate.Name).Value = dgv.Rows(I - 1).Cells(SRate.Name).Value
                        dgv.Rows(I).DefaultCellStyle.BackColor = Color.LightGray
                        dgv.Rows(I).Cells(Missing.Name).Style.BackColor = Color.Green
                        dgv.Rows(I).Cells(Missing.Name).Style.ForeColor = Color.White
                        i2 = 0
                    End If
                Catch ex As Exception

                End Try

                ' Moves past the row just written, whether it was a pump row or a subtotal row.
                I = I + 1
            Next
            Try
                dgv.Rows.Add()
                dgv.Rows(I).Cells(GPumpname.Name).Value = "Grand Total"
                dgv.Rows(I).DefaultCellStyle.BackColor = Color.Brown
                dgv.Rows(I).DefaultCellStyle.ForeColor = Color.White
                i2 = 0
            Catch ex As Exception

            End Try
            Try
                PetrolTxt.Text = General_Class.SingleDecimal("Select Petrol from Bunk_Stock Where Date='" & Datevalue & "'")
                DieselTxt.Text = General_Class.SingleDecimal("Select Diesel from Bunk_Stock Where Date='" & Datevalue & "'")
            Catch ex As Exception

            End Try
            If dgv.Rows.Count <> 0 Then
                dgv.Focus()
                ' Places the cursor on the first Closing cell, which is where entry starts.
                dgv.CurrentCell = dgv.Rows(0).Cells("GClosing")
            End If
        Finally

            If dtpp IsNot Nothing Then
                dtpp.Dispose()
            End If
        End Try
        ' Runs only once every total row exists, because it writes sums into those rows.
        Findtotal()

        Dim dtr As DataTable = New DataTable
        ' Returns quantity and net amount per product parent for the date, counting only salesmen
        ' that are non-group accounts of account type 6.
        dtr = General_Class.Get_Datatable("Select Parent,  Sum(Quantity ) as Qty,SUM(NETAMOUNT) AS VALUE from (SELECT (Select Name From Master_Product Where ID=SB.Product) As Product,(Select Parent From Master_Product Where ID=SB.Product) As Parent,Inclrate  AS Salesrate,Quantity,Gross,TaxAmount,NetAmount,(Select Date From Sales_Header  Where SB.VNo=VNo ) as Date  FROM Sales_Body sb Where Salesman in (select ID from master_account where accounttype=6 and isgroup=0) And (Select Date From Sales_Header  Where SB.VNo=VNo )='" & Datevalue & "') T  Group by Parent")

        I = 0
        Dim ActualSales As Decimal = Decimal.Zero
        Dim DGV2_Total_Cashsales As Decimal = Decimal.Zero
        Dim DGV2_Total_Creditsales As Decimal = Decimal.Zero
        Dim PnR_Total_Cashsales As Decimal = Decimal.Zero
        Dim ActualSales_Amount As Decimal = Decimal.Zero
        Dim DGV2_Total_Cashsales_Value As Decimal = Decimal.Zero
        Dim DGV2_Total_Creditsales_Value As Decimal = Decimal.Zero
        Dim PnR_Total_Cashsales_Value As Decimal = Decimal.Zero
        Dim PnRQty As Decimal = Decimal.Zero
        Dim PnRValue As Decimal = Decimal.Zero
        For k As Integer = 0 To dtr.Rows.Count - 1
            DGV2.Rows.Add()
            ' DGVQTY is kept so that Pending can subtract actual sales from the pump volume.
            Dim DGVValue As Decimal = dtr.Rows(k)("Value")
            Dim DGVQTY As Decimal = dtr.Rows(k)("Qty")
            DGV2.Rows(I).DefaultCellStyle.BackColor = Color.LimeGreen
            DGV2.Rows(I).DefaultCellStyle.ForeColor = Color.White
            DGV2.Rows(I).Cells(Product.Name).Value = dtr.Rows(k)("Parent")
            DGV2.Rows(I).Cells(Qty.Name).Value = Val(DGVQTY)
            DGV2.Rows(I).Cells(Amount.Name).Value = Val(DGVValue)
            ActualSales += Val(DGV2.Rows(I).Cells(Qty.Name).Value())
            ActualSales_Amount += Val(DGV2.Rows(I).Cells(Amount.Name).Value())
            Dim CP As String = dtr.Rows(k)("Parent")
            ' Apostrophes are doubled so that the parent name stays a valid SQL literal.
            Dim CPSql As String = Replace(CP, "'", "''")
            I = I + 1
            DGV2.Rows.Add()
            DGV2.Rows(I).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(I).Cells(Product.Name).Value = "Credit Sales"
            ' Credit sales are headers whose account is not 37, and cash sales are those whose
            ' account is 37. The parent is matched through each product's parent.
            Dim CC As Decimal = General_Class.SingleDecimal("select SUM(quantity) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account<>37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID) ='" & CPSql & "' ")
            Dim CCV As Decimal = General_Class.SingleDecimal("select SUM(Netamount) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account<>37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID) ='" & CPSql & "' ")
            DGV2.Rows(I).Cells(Qty.Name).Value = Val(CC)
            DGV2.Rows(I).Cells(Amount.Name).Value = Val(CCV)
            DGV2_Total_Creditsales += Val(DGV2.Rows(I).Cells(Qty.Name).Value())
            DGV2_Total_Creditsales_Value += Val(DGV2.Rows(I).Cells(Amount.Name).Value())
            I = I + 1
            DGV2.Rows.Add()
            Dim cash As Decimal = General_Class.SingleDecimal("select SUM(quantity) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account=37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID)  ='" & CPSql & "' ")
            Dim cashValue As Decimal = General_Class.SingleDecimal("select SUM(Netamount) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account=37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID) ='" & CPSql & "'")
            DGV2.Rows(I).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(I).Cells(Product.Name).Value = "Cash Sales"
            DGV2.Rows(I).Cells(Qty.Name).Value = Val(cash)
            DGV2.Rows(I).Cells(Amount.Name).Value = Val(cashValue)
            DGV2_Total_Cashsales += Val(DGV2.Rows(I).Cells(Qty.Name).Value())
            DGV2_Total_Cashsales_Value += Val(DGV2.Rows(I).Cells(Amount.Name).Value())

            I = I + 1
            DGV2.Rows.Add()
            ' The balance comes from the saved pumpreading rows, not the grid, so grid edits show
            ' up here only after Save and a reload. The rate is the highest inclusive cash-sale
            ' rate for the parent.
            Dim Balance As Decimal = General_Class.SingleDecimal("select SUM(Balance) from pumpreading_body b WHERE (Select Parent  from Master_Account Where ID=B.pumpname)='" & CPSql & "'  AND DATE='" & Datevalue & "'")
            Dim Rate As Decimal = General_Class.SingleDecimal("select Max(Inclrate) from Sales_Body b  where vno in (Select vno from Sales_Header  where  account=37 and date='" & Datevalue & "') and (select parent from master_product where b.Product =ID)  ='" & CPSql & "' ")
            DGV2.Rows.Add()
            DGV2.Rows(I).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(I).Cells(Product.Name).Value = "Pump Reading Sales"
            DGV2.Rows(I).Cells(Qty.Name).Value = Val(Balance)
            ' For example, a Balance of 250 at a Rate of 100.5 gives 25125.
            DGV2.Rows(I).Cells(Amount.Name).Value = Val(Balance) * Rate
            DGV2.Rows(I).DefaultCellStyle.ForeColor = Color.Brown
            PnR_Total_Cashsales += Val(DGV2.Rows(I).Cells(Qty.Name).Value())
            PnR_Total_Cashsales_Value += Val(DGV2.Rows(I).Cells(Amount.Name).Value())

            I = I + 1
            DGV2.Rows(I).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
            DGV2.Rows(I).Cells(Product.Name).Value = "Pending Cash Sales"
            ' Pending is the pump volume minus actual sold quantity. For example, 250 − 230 = 20,
            ' and at 100.5 the amount is 2010.
            DGV2.Rows(I).Cells(Qty.Name).Value = Val(Balance - DGVQTY)
            DGV2.Rows(I).Cells(Amount.Name).Value = Val(Balance - DGVQTY) * Rate

            PnRQty += Val(DGV2.Rows(I).Cells(Qty.Name).Value())
            PnRValue += Val(DGV2.Rows(I).Cells(Amount.Name).Value())
            DGV2.Rows(I).DefaultCellStyle.ForeColor = Color.Blue
            I = I + 1
        Next

        DGV2.Rows.Add()
        DGV2.Rows(I).Cells(Product.Name).Value = "Particular"
        DGV2.Rows(I).Cells(Qty.Name).Value = "Qty"
        DGV2.Rows(I).Cells(Amount.Name).Value = "Total"
        DGV2.Rows(I).DefaultCellStyle.BackColor = Color.Brown
        DGV2.Rows(I).DefaultCellStyle.ForeColor = Color.White
        DGV2.Rows.Add()
        I = I + 1
        DGV2.Rows(I).Cells(Product.Name).Value = "Actual Sales"
        DGV2.Rows(I).Cells(Qty.Name).Value = Val(ActualSales)
        DGV2.Rows(I).Cells(Amount.Name).Value = Val(ActualSales_Amount)
        DGV2.Rows.Add()
        I = I + 1
        DGV2.Rows(I).Cells(Product.Name).Value = "Credit Sales"
        DGV2.Rows(I).Cells(Qty.Name).Value = Val(DGV2_Total_Creditsales)
        DGV2.Rows(I).Cells(Amount.Name).Value = Val(DGV2_Total_Creditsales_Value)
        DGV2.Rows.Add()
        I = I + 1
        DGV2.Rows(I).Cells(Product.Name).Value = "Cash Sales"
        DGV2.Rows(I).Cells(Qty.Name).Value = Val(DGV2_Total_Cashsales)
        DGV2.Rows(I).Cells(Amount.Name).Value = Val(DGV2_Total_Cashsales_Value)
        DGV2.Rows.Add()
        I = I + 1
        DGV2.Rows(I).Cells(Product.Name).Value = "Pump Reading Sales"
        DGV2.Rows(I).Cells(Qty.Name).Value = Val(PnR_Total_Cashsales)
        DGV2.Rows(I).Cells(Amount.Name).Value = Val(PnR_Total_Cashsales_Value)
        DGV2.Rows.Add()
        I = I + 1
        DGV2.Rows(I).Cells(Product.Name).Value = "Pending Cash Sales"
        DGV2.Rows(I).Cells(Qty.Name).Value = Val(PnRQty)
        DGV2.Rows(I).Cells(Amount.Name).Value = Val(PnRValue)
    End Sub
    ''' <summary>
    ''' opt 0 comes from the Save button and Ctrl+S. opt 1 comes from the report button and hides
    ''' the success message while still showing a failure.
    ''' </summary>
    Public Sub Save(ByVal opt As Integer)
        ' Deleting first makes a save a full replacement of the date's rows instead of adding to
        ' them.
        General_Class.Cmd_Execute("Delete From " & Tablename & " Where Date='" & Datevalue & "'")
        General_Class.Cmd_Execute("Delete From Bunk_Stock Where Date='" & Datevalue & "'")
        For i As Integer = 0 To dgv.Rows.Count - 1
            ' Total and Grand Total rows carry no pump Tag and are skipped, so only pump rows are
            ' stored.
            If Val(Val(dgv.Rows(i).Cells("GPumpname").Tag)) = 0 Then
                Continue For
            Else
                process = General_Class.Cmd_Execute("Insert Into " & Tablename & " (Date,Pumpname,Opening,Closing,Testing,Balance,Salesrate,Billing,Missing)Values('" & Datevalue & "','" & Val(dgv.Rows(i).Cells("GPumpname").Tag) & "','" & Val(dgv.Rows(i).Cells("GOpening").Value) & "','" & Val(dgv.Rows(i).Cells("GClosing").Value) & "','" & Val(dgv.Rows(i).Cells("GTesting").Value) & "','" & Val(dgv.Rows(i).Cells("GBalance").Value) & "','" & Val(dgv.Rows(i).Cells(SRate.Name).Value) & "','" & Val(dgv.Rows(i).Cells(Billing.Name).Value) & "','" & Val(dgv.Rows(i).Cells(Missing.Name).Value) & "')")
                General_Class.Cmd_Execute("Insert Into Bunk_Stock(Date,Petrol,Diesel)Values('" & Datevalue & "','" & Val(PetrolTxt.Text) & "','" & Val(DieselTxt.Text) & "')")
            End If
        Next
        ' Or evaluates both sides. A failure always shows its message, and success shows one only
        ' when opt is 0.
        If opt = 0 Or process = False Then
            If process = True Then
                MsgBox("Stored Successfully")
            Else
                MsgBox("Stored Failed")
            End If

        End If
    End Sub
    ''' <summary>
    ''' The first pass computes each pump's balance, missing quantity and sales value, and writes
    ''' each group's sums into the subtotal row that follows it. The second pass adds the subtotal
    ''' rows into the Grand Total row, using column Tags as accumulators.
    ''' </summary>
    Public Sub Findtotal()
        Dim pre As Double = 0
        Dim totbalance As Double = 0
        Dim totbill As Double = 0
        Dim result As String = ""
        Dim billtot As Decimal = 0
        Dim balancetot As Decimal = 0
        Dim missstot As Decimal = 0
        Dim Testtot As Decimal = 0
        For i As Integer = 0 To dgv.Rows.Count - 1
            ' Subtotal rows are skipped so their figures are not added into the group sums. The
            ' Grand Total row does pass through here, and the second loop overwrites it.
            If dgv.Rows(i).Cells(GPumpname.Name).Value = "Total" Then
                Continue For
            End If
            result = dgv.Rows(i).Cells("GTesting").Tag
            ' Balance is closing minus opening minus testing. For example, 1820.5 − 1500.2 − 5 =
            ' 315.3. With billing of 300, missing is 15.3, and at a rate of 100.5 the total sales
            ' are 31687.65.
            totbalance = Val(dgv.Rows(i).Cells("GClosing").Value()) - Val(dgv.Rows(i).Cells("GOpening").Value()) - Val(dgv.Rows(i).Cells("GTesting").Value)
            totbalance = Math.Round(totbalance, 3)
            dgv.Rows(i).Cells("GBalance").Value = totbalance

            dgv.Rows(i).Cells(Missing.Name).Value = Math.Round(Val(totbalance - Val(dgv.Rows(i).Cells(Billing.Name).Value)), 3)
            dgv.Rows(i).Cells(TotalSales.Name).Value = Math.Round(Val(totbalance * dgv.Rows(i).Cells(SRate.Name).Value), 2)
            totbill += Val(dgv.Rows(i).Cells("GTesting").Value())
            pre += Val(totbalance)
            Try
                Dim Totalcall As Boolean = False
                ' A group ends where the next row's Tag differs. After a group's last pump, that
                ' next row is its subtotal row, whose Testing Tag is empty.
                If dgv.Rows.Count - 1 = i Then
                    Totalcall = True
                ElseIf result <> dgv.Rows(i + 1).Cells("GTesting").Tag Then
                    Totalcall = True
                Else
                    Totalcall = False
                End If
                balancetot += Val(dgv.Rows(i).Cells(GBalance.Name).Value())
                missstot += Val(dgv.Rows(i).Cells(Missing.Name).Value())
                billtot += Val(dgv.Rows(i).Cells(Billing.Name).Value())
                Testtot += Val(dgv.Rows(i).Cells(GTesting.Name).Value)
                If Totalcall = True Then
                    ' Row i+1 is the subtotal row here, and its sales value uses the rate Loaddate
                    ' copied into it.
                    dgv.Rows(i + 1).Cells(GBalance.Name).Value = balancetot
                    dgv.Rows(i + 1).Cells(TotalSales.Name).Value = Math.Round(Val(balancetot * dgv.Rows(i + 1).Cells(SRate.Name).Value), 2)
                    dgv.Rows(i + 1).Cells(Billing.Name).Value = billtot
                    dgv.Rows(i + 1).Cells(GTesting.Name).Value = Testtot
                    dgv.Rows(i + 1).Cells(Missing.Name).Value = Math.Round(missstot, 3)
                    ' The sums reset so that the next group starts from zero.
                    Testtot = 0
                    balancetot = 0
                    billtot = 0
                    missstot = 0
                End If
            Catch ex As Exception

            End Try
        Next
        ' The column Tags serve as running sums. Resetting them on each call stops repeated edits
        ' from adding to old totals.
        GBalance.Tag = 0
        TotalSales.Tag = 0
        Billing.Tag = 0
        GTesting.Tag = 0
        Missing.Tag = 0
        For i As Integer = 0 To dgv.Rows.Count - 1
            If dgv.Rows(i).Cells(GPumpname.Name).Value = "Total" Then
                GBalance.Tag += Val(dgv.Rows(i).Cells(GBalance.Name).Value())
                TotalSales.Tag += Val(dgv.Rows(i).Cells(TotalSales.Name).Value())
                Billing.Tag += Val(dgv.Rows(i).Cells(Billing.Name).Value())
                GTesting.Tag += Val(dgv.Rows(i).Cells(GTesting.Name).Value())
                Missing.Tag += Val(dgv.Rows(i).Cells(Missing.Name).Value())
            End If
            ' Works only because Loaddate adds the Grand Total row after every subtotal row, so
            ' all subtotals are summed before it is reached.
            If dgv.Rows(i).Cells(GPumpname.Name).Value = "Grand Total" Then
                dgv.Rows(i).Cells(GBalance.Name).Value = Math.Round(Val(GBalance.Tag), 3)
                dgv.Rows(i).Cells(TotalSales.Name).Value = Math.Round(Val(TotalSales.Tag), 2)
                dgv.Rows(i).Cells(Billing.Name).Value = Math.Round(Val(Billing.Tag), 3)
                dgv.Rows(i).Cells(GTesting.Name).Value = Math.Round(Val(GTesting.Tag), 3)
                dgv.Rows(i).Cells(Missing.Name).Value = Math.Round(Val(Missing.Tag), 3)
            End If
        Next
    End Sub

    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellEndEdit
        ' Recalculates all derived cells after any edit.
        Findtotal()
    End Sub
    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tdate.Click
        ' Users who are not ADMIN cannot change the date when that general option is set to 1.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            If MAINFORM.GENERAL_OPTIONS_1("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then
                Exit Sub
            End If
        End If
        Using X = New frmMonthCalender
            Try
                ' Datevalue is a string, and a failure to set it is ignored, so the calendar keeps
                ' its own default.
                X.MCalender.SetDate(Datevalue)
            Catch ex As Exception
            End Try
            If X.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The label shows dd/MM/yyyy, while Datevalue keeps yyyy-MM-dd for the queries.
                tdate.Text = Format(X.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                Datevalue = Format(X.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                Loaddate()
            End If
        End Using

    End Sub
    Private Sub PetrolTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PetrolTxt.Click
        ' Save stores the text through Val, so anything that is not numeric is stored as 0.
        PetrolTxt.Text = InputBox("Enter Petrol Stock", "Diesel", Val(PetrolTxt.Text))
    End Sub
    Private Sub DieselTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DieselTxt.Click
        DieselTxt.Text = InputBox("Enter Diesel Stock", "Diesel", Val(DieselTxt.Text))

    End Sub
    Private Sub Pumpreading_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+S saves with the message, the same as the Save button.
        If My.Computer.Keyboard.CtrlKeyDown And e.KeyCode = Keys.S Then
            Save(0)
        End If

    End Sub
    Private Sub Pumpreading_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts on the reading panel for today's date, and the grids are loaded before their
        ' header fonts are set.
        PR_Panel.Visible = True
        REP_Panel.Visible = False
        PR_Panel.Dock = DockStyle.Fill
        Datevalue = Format(Now.Date, "yyyy-MM-dd")
        tdate.Text = Format(Now.Date, "dd/MM/yyyy")
        Loaddate()

        dgv.ColumnHeadersDefaultCellStyle.Font = tdate.Font
        dgv.DefaultCellStyle.ForeColor = Color.Black
        DGV2.ColumnHeadersDefaultCellStyle.Font = tdate.Font
        DGV2.DefaultCellStyle.ForeColor = Color.Black
    End Sub

    Private Sub Pumpreading_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    Private Sub BTN_Dailyreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Dailyreport.Click
        ' The button's text holds the current mode, switching between the reading panel and the
        ' report panel.
        If sender.Text = "Daily Report" Then
            sender.Text = "Pump Reading"
            ' Disabling the button during the switch blocks repeated clicks until the report is
            ' shown.
            sender.Enabled = False
            ' Saves quietly first, so the report reads the current grid data from the database.
            Save(1)
            PR_Panel.Visible = False
            REP_Panel.Visible = True
            Dim DR_Gen As New Daily_Generate
            ' A form must not be top-level before it can be placed inside a panel.
            DR_Gen.TopLevel = False
            REP_Panel.Dock = DockStyle.Fill
            ' Disposing a child control removes it from Controls, so the loop ends once the old
            ' report forms are gone.
            Do While REP_Panel.Controls.Count > 0
                REP_Panel.Controls(0).Dispose()
            Loop
            REP_Panel.Controls.Clear()
            REP_Panel.Controls.Add(DR_Gen)
            DR_Gen.Show()
            sender.Enabled = True
        Else
            ' Returning shows the reading panel again without reloading, so the grid keeps its
            ' values.
            sender.Text = "Daily Report"
            PR_Panel.Visible = True
            REP_Panel.Visible = False
        End If

    End Sub

    Private Sub BTN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Save.Click
        Save(0)
    End Sub
End Class
