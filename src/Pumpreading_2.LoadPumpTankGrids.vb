''' <summary>
''' Loading half of the pump closing screen (v2): the pump meter register (dgv) and the petrol tank
''' register (TDgv) for Datevalue.
''' </summary>
Partial Public Class Pumpreading_2
    Dim Tablename As String = "Pumpreading_Body"
    ''' <summary>
    ''' Holds the result of the last insert in Save, which decides the message shown.
    ''' </summary>
    Dim process As Boolean = False

    ''' <summary>
    ''' Rebuilds the pump grid for Datevalue (one row per pump, a "Total" row after each product
    ''' group and a "Grand Total" row at the end), then the sales comparison grid.
    ''' </summary>
    Public Sub Loaddate()
        Dim I As Integer = 0
        Dim i2 As Decimal = 0
        Dim ppname As String = ""
        dgv.Rows.Clear()
        DGV2.Rows.Clear()

        Dim dtpp As DataTable = General_Class.Get_Datatable("Select ID,Name,Parent From Master_Account Where root='NOSIL' and Isgroup=0 Order By Parent,Name")
        Try
            For J As Integer = 0 To dtpp.Rows.Count - 1
                ppname = dtpp.Rows(J)("Parent")
                dgv.Rows.Add()
                dgv.Rows(I).Cells("GSNo").Value = J + 1
                dgv.Rows(I).Cells("GPumpname").Value = dtpp.Rows(J)(1)
                ' The Tag carries the pump account ID. Save uses it to tell pump rows from Total
                ' rows, which have no Tag.
                dgv.Rows(I).Cells("GPumpname").Tag = dtpp.Rows(J)(0)
                Dim opt1 As Decimal = Val(General_Class.SingleDecimal("Select Opening From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And  Date='" & Datevalue & "'"))
                ' The opening is always taken from the previous day's closing for this pump.
                Dim opt2 As Decimal = Val(General_Class.SingleDecimal("Select Closing From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And Date='" & Format(CDate(Datevalue).AddDays(-1), "yyyy-MM-dd") & "'"))
                If opt1 <> opt2 Then
                    dgv.Rows(I).Cells("GOpening").Style.ForeColor = Color.Red
                    dgv.Rows(I).Cells("GOpening").Value = opt2
                End If
                dgv.Rows(I).Cells("GOpening").Value = opt2
                dgv.Rows(I).Cells("GClosing").Value = Val(General_Class.SingleDecimal("Select Closing From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And  Date='" & Datevalue & "'"))
                dgv.Rows(I).Cells("GTesting").Value = Val(General_Class.SingleDecimal("Select Testing From " & Tablename & " Where Pumpname='" & Val(dtpp.Rows(J)(0)) & "' And  Date='" & Datevalue & "'"))
                Try
                    dgv.Rows(I).Cells("GTesting").Tag = dtpp.Rows(J)("Parent")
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
                        I = I + 1
                        dgv.Rows.Add()
                        dgv.Rows(I).Cells(GPumpname.Name).Value = "Total"
                        dgv.Rows(I).Cells(GPumpname.Name).Style.Alignment = DataGridViewContentAlignment.BottomRight
                        dgv.Rows(I).Cells(GBalance.Name).Value = i2
                        dgv.Rows(I).Cells(SRate.Name).Value = dgv.Rows(I - 1).Cells(SRate.Name).Value
                        dgv.Rows(I).DefaultCellStyle.BackColor = Color.LightGray
                        dgv.Rows(I).Cells(Missing.Name).Style.BackColor = Color.Green
                        dgv.Rows(I).Cells(Missing.Name).Style.ForeColor = Color.White
                        i2 = 0
                    End If
                Catch ex As Exception

                End Try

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
            If dgv.Rows.Count <> 0 Then
                dgv.Focus()
                dgv.CurrentCell = dgv.Rows(0).Cells("GClosing")
            End If
        Finally

            If dtpp IsNot Nothing Then
                dtpp.Dispose()
            End If
        End Try
        Findtotal()
        SalesComparision()
    End Sub

    ''' <summary>
    ''' Rebuilds the tank grid for Datevalue: one row per Tank_Master tank. TankName's Tag holds the
    ''' tank ID (Save skips rows without it) and Openingstock's Tag the oil type that SumStock totals
    ''' by. A reading saved for the day is shown again; otherwise the opening stock is the previous
    ''' day's closing stock. The meter sales then come from the pump grid (LoadTankValues).
    ''' </summary>
    Public Sub LoadTank()
        TDgv.Rows.Clear()
        Dim dtTank As DataTable = General_Class.Get_Datatable("Select ID,Name,OILType From Tank_Master Order By OILType,Name")
        If dtTank Is Nothing Then Exit Sub
        Dim PrevDate As String = Format(CDate(Datevalue).AddDays(-1), "yyyy-MM-dd")
        For J As Integer = 0 To dtTank.Rows.Count - 1
            Dim TankID As Integer = Val(dtTank.Rows(J)("ID"))
            TDgv.Rows.Add()
            TDgv.Rows(J).Cells(TankName.Name).Value = dtTank.Rows(J)("Name").ToString
            TDgv.Rows(J).Cells(TankName.Name).Tag = TankID
            TDgv.Rows(J).Cells(Openingstock.Name).Tag = dtTank.Rows(J)("OILType").ToString.ToUpper

            ' Cumulative sales carry on from the previous day's reading; StockValue adds today's
            ' net sales to this Tag.
            TDgv.Rows(J).Cells(CumulativeSales.Name).Tag = General_Class.SingleDecimal("Select CumulativeSales From Tank_Reading Where TankName='" & TankID & "' And Date='" & PrevDate & "'")

            Dim dtRead As DataTable = General_Class.Get_Datatable("Select Openingstock,Receipt,ClosingDIP,ClosingQTY From Tank_Reading Where TankName='" & TankID & "' And Date='" & Datevalue & "'")
            If dtRead IsNot Nothing AndAlso dtRead.Rows.Count <> 0 Then
                TDgv.Rows(J).Cells(Openingstock.Name).Value = Val(dtRead.Rows(0)("Openingstock").ToString)
                TDgv.Rows(J).Cells(Receipt.Name).Value = Val(dtRead.Rows(0)("Receipt").ToString)
                TDgv.Rows(J).Cells(ClosingDIP.Name).Value = Val(dtRead.Rows(0)("ClosingDIP").ToString)
                TDgv.Rows(J).Cells(ClosingQuantity.Name).Value = Val(dtRead.Rows(0)("ClosingQTY").ToString)
            Else
                TDgv.Rows(J).Cells(Openingstock.Name).Value = General_Class.SingleDecimal("Select ClosingStock From Tank_Reading Where TankName='" & TankID & "' And Date='" & PrevDate & "'")
                TDgv.Rows(J).Cells(Receipt.Name).Value = 0
                TDgv.Rows(J).Cells(ClosingDIP.Name).Value = 0
                TDgv.Rows(J).Cells(ClosingQuantity.Name).Value = 0
            End If
        Next
        dtTank.Dispose()
        LoadTankValues()
    End Sub

    ''' <summary>
    ''' Carries the pump readings into the tank grid: each tank's meter sales and pump test are the
    ''' sums over the pumps (NOSIL accounts) drawing from it, and a closing DIP is turned into a
    ''' closing quantity by the tank's DIP chart (Tank_Measurement for its capacity). Each row is
    ''' then recomputed by StockValue.
    ''' </summary>
    Public Sub LoadTankValues()
        For i As Integer = 0 To TDgv.Rows.Count - 1
            Dim TankID As Integer = Val(TDgv.Rows(i).Cells(TankName.Name).Tag)
            If TankID = 0 Then Continue For
            Dim dtPump As DataTable = General_Class.Get_Datatable("Select ID From Master_Account Where root='NOSIL' and Isgroup=0 And Tank='" & TankID & "'")
            Dim Pumps As New List(Of Integer)
            If dtPump IsNot Nothing Then
                For p As Integer = 0 To dtPump.Rows.Count - 1
                    Pumps.Add(Val(dtPump.Rows(p)(0)))
                Next
            End If
            Dim Meter As Decimal = 0
            Dim Test As Decimal = 0
            For r As Integer = 0 To dgv.Rows.Count - 1
                If Val(dgv.Rows(r).Cells(GPumpname.Name).Tag) = 0 Then Continue For
                If Not Pumps.Contains(Val(dgv.Rows(r).Cells(GPumpname.Name).Tag)) Then Continue For
                ' The balance is closing - opening - test, so the meter movement is balance + test.
                Meter += Val(dgv.Rows(r).Cells(GBalance.Name).Value) + Val(dgv.Rows(r).Cells(GTesting.Name).Value)
                Test += Val(dgv.Rows(r).Cells(GTesting.Name).Value)
            Next
            TDgv.Rows(i).Cells(SalesByMETER.Name).Value = Math.Round(Meter, 3)
            TDgv.Rows(i).Cells(PUMPTest.Name).Value = Math.Round(Test, 3)
            TDgv.Rows(i).Cells(NETSales.Name).Tag = Math.Round(Meter - Test, 3)

            If Val(TDgv.Rows(i).Cells(ClosingDIP.Name).Value) <> 0 Then
                Dim Volume As Object = General_Class.SingleObject("Select Volume From Tank_Measurement Where Tankname=(Select Capacity From Tank_Master Where ID='" & TankID & "') And Dip='" & Val(TDgv.Rows(i).Cells(ClosingDIP.Name).Value) & "'")
                If Volume IsNot Nothing AndAlso Not IsDBNull(Volume) Then
                    TDgv.Rows(i).Cells(ClosingQuantity.Name).Value = Val(Volume)
                End If
            End If
            StockValue(i)
        Next
    End Sub
End Class
