' Shows either an account's product ledger or one day's sales detail in a grid, depending on
' Types, which must be set before the form loads. In ledger mode, the load handler seeds a
' current-month date range and LoadData builds a single SQL text holding an opening-balance row
' plus the period's entries. LoadData then walks the rows to keep a running balance and totals,
' and appends a totals row. The date button reloads with the picked range. Daily hides the balance
' column and date controls, while the print button toggles between the grid and an embedded
' preview built from that same grid.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data.SqlClient

Public Class Ledger
    Dim ConStr As String = ""
    ''' <summary>
    ''' Holds an account name in ledger mode but a date value in Daily mode, and is shown in Label1
    ''' by both loaders.
    ''' </summary>
    Public RefName As String = ""
    ''' <summary>
    ''' "Ledger" or "Daily" picks the loader on form load; any other value leaves the grid empty.
    ''' </summary>
    Public Types As String = ""
    ''' <summary>
    ''' Kept as text and spliced into the SQL; the load handler writes month/day/year while the
    ''' button writes yyyy-MM-dd.
    ''' </summary>
    Dim Fromdate As String = ""
    Dim Todate As String = ""

  
    Public Sub LoadData()
        Label1.Text = RefName
        ' The outer select turns null debit or credit into 0.00, so every row reaches the loop
        ' with numeric amounts.
        ConStr = " SELECT 0 AS SNO, BreakID,VNo AS VNO, CONVERT(NVARCHAR(256),Date,3) AS DATE,Description,VehicleNo,Product,Qty,Rate,Convert(Decimal (15,2), IsNull(Debit,0))  AS DEBIT, Convert(Decimal (15,2), IsNull(Credit,0)) AS CREDIT, VPA.BALANCE AS Balance from ("
        ' The opening row (BreakID '0') sums debit minus credit before Fromdate and shows that
        ' signed amount as Balance, with Debit and Credit of 0, so it seeds the running balance
        ' without entering the totals. ORDER BY BreakID keeps it first.
        ConStr += " Select '0' As BreakID,VNo,Date,Particular,Account,'' as VehicleNo,'OPENING BALANCE : RS.' as Description,'' as Product,Null as Qty,Null as Rate, Contra,0 as Debit,0 AS Credit ,Amount As Balance From ( Select '0' as VNo,Null As Date,27 As Particular,Null As Account,Null As Contra,IsNull((Select IsNull(SUM(Debit),0)-IsNull(SUM(Credit),0) From P_Accountproductledger Where Date <'#Fromdate#' And (Account=(select id from master_account where name='#Customer#')  or name='#Customer#')),0) As Amount) T"
        ConStr += " union all"
        ' Period rows get BreakID '1', match the date range inclusively through BETWEEN, and skip
        ' rows where debit and credit are both zero. Each row's Balance is only its own debit
        ' minus credit, so the running figure is built in the loop below.
        ConStr += " Select '1', VNo,Date,'' as Particular,Account,(select Name from Master_account Where Al.Vehicle=id) as VehicleNo,Mode as Description ,(Select Name from Master_Product Where ID=Al.Product) as Product,Convert(Decimal(15,3),Quantity) as Qty,Convert(Decimal(15,2),Rate) as Salesrate,Null as Contra, (case when Debit<>0.00 then Convert(Decimal(15,2),debit) end),(case when Credit<>0.00 then Convert(Decimal(15,2),Credit) end),IsNull(Debit,0)-IsNull(Credit,0) As Balance from P_Accountproductledger al Where Date Between '#Fromdate#' And '#Todate#' and (Account=(select id from master_account where name='#Customer#') or name='#Customer#')  And (Credit<>0 or Debit<>0) ) VPA ORDER BY BreakID,Date,DBO.RemoveChar(VNo)"
        ' Doubling apostrophes keeps a name such as O'Neil inside its quoted literal.
        ConStr = ConStr.Replace("#Fromdate#", Fromdate).Replace("#Todate#", Todate).Replace("#Customer#", Replace(RefName, "'", "''"))
        Dim dt As New DataTable
        Dim Linebalance, TotalQty, TotalDebit, TotalCredit As Decimal
        dt = General_Class.Get_Datatable(ConStr)
        DGV.Rows.Clear()
        Linebalance = Nothing
        TotalQty = Nothing
        TotalDebit = Nothing
        TotalCredit = Nothing

        ' Grid row i mirrors table row i because the grid was just cleared.
        For I As Integer = 0 To dt.Rows.Count - 1
            DGV.Rows.Add()
            DGV.Rows(i).Cells(DDate.Name).Value = dt.Rows(i)("Date")
            DGV.Rows(i).Cells(Description.Name).Value = dt.Rows(i)("DESCRIPTION")
            DGV.Rows(i).Cells(Product.Name).Value = dt.Rows(i)("Product")
            DGV.Rows(i).Cells(VehicleNo.Name).Value = dt.Rows(i)("VehicleNo")
            DGV.Rows(i).Cells(Qty.Name).Value = dt.Rows(i)("Qty")
            DGV.Rows(i).Cells(Rate.Name).Value = dt.Rows(i)("Rate")
            DGV.Rows(i).Cells(Debit.Name).Value = dt.Rows(i)("Debit")
            DGV.Rows(i).Cells(Credit.Name).Value = dt.Rows(i)("Credit")
            Try

                ' Example: an opening 500, then a debit of 200 and a credit of 150, shows balances
                ' 500, 700 and 550. If a conversion throws, the row's remaining additions are
                ' skipped but it still shows the balance so far.
                Linebalance = Linebalance + Math.Round(Val(dt.Rows(i)("balance")), 2)
                TotalQty = TotalQty + Val(dt.Rows(i)("Qty") & "")
                TotalDebit = TotalDebit + Val(dt.Rows(i)("Debit"))
                TotalCredit = TotalCredit + Val(dt.Rows(i)("Credit"))

            Catch ex As Exception

            End Try
            DGV.Rows(i).Cells(Balance.Name).Value = Linebalance
        Next

        ' This extra row at index dt.Rows.Count carries the closing balance and totals. The
        ' opening row has zero debit and credit, so the debit and credit totals cover the period
        ' only.
        DGV.Rows.Add()

        Try

            DGV.Rows(dt.Rows.Count).Cells(Balance.Name).Value = Linebalance
            DGV.Rows(dt.Rows.Count).Cells(Qty.Name).Value = TotalQty
            DGV.Rows(dt.Rows.Count).Cells(Debit.Name).Value = TotalDebit
            DGV.Rows(dt.Rows.Count).Cells(Credit.Name).Value = TotalCredit

        Catch ex As Exception

        End Try


    End Sub


    Sub Daily()
        Dim dt As New DataTable
        Label1.Text = RefName
        Balance.Visible = False
        tfromdate.Visible = False
        ttodate.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Button1.Visible = False
        ' Columns are aliased to Date and Description so the ledger grid's columns can be reused,
        ' which means VNo appears in the date column.
        dt = General_Class.Get_Datatable("Select VNo as Date,Particular as Description,Credit,Debit  from [Dash_Bunk_Sales_Detailed] Where Date='" & Replace(RefName, "'", "''") & "'")
        DGV.Rows.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            DGV.Rows.Add()
            DGV.Rows(i).Cells(DDate.Name).Value = dt.Rows(i)("Date")
            DGV.Rows(i).Cells(Description.Name).Value = dt.Rows(i)("DESCRIPTION")
            DGV.Rows(i).Cells(Debit.Name).Value = dt.Rows(i)("Debit")
            DGV.Rows(i).Cells(Credit.Name).Value = dt.Rows(i)("Credit")
        Next


    End Sub
    Private Sub Ledger_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        If Types = "Ledger" Then
            ' Parts are not zero-padded, so month 3, day 7 gives "3/01/" and "3/7/" followed by
            ' the year.
            Fromdate = Now.Month & "/01/" & Now.Year
            Todate = Now.Month & "/" & Now.Day & "/" & Now.Year
            tfromdate.Value = New Date(Now.Year, Now.Month, 1)
            ttodate.Value = Now.Date
            LoadData()
        ElseIf Types = "Daily" Then
            Daily()
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The pickers are formatted as yyyy-MM-dd before LoadData substitutes them.
            Fromdate = Format(tfromdate.Value, "yyyy-MM-dd")
            Todate = Format(ttodate.Value, "yyyy-MM-dd")
            LoadData()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Ledger_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Re-applies the rounded outline with radius 48 on every resize so it follows the new
        ' size.
        Roundshapemod.RoundShape(Pane, 48)
    End Sub

    Private Sub print_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Print.Click
        Try

            ' The button caption doubles as the mode flag: "Print" builds a preview, while any
            ' other caption returns to the grid.
            If BTN_Print.Text = "Print" Then
                DGV.Visible = False
                PPanel.Visible = True
                Dim newTab As New PRINT_Preview_Control
                newTab.Name = "Print"
                newTab.TopLevel = False
                Dim filename1 As String = Me.Text.ToLower()
                newTab.printtype = "BTNPREVIEW"
                newTab.DGV = DGV
                newTab.Orientation = "Landscape"
                newTab.Button2.Text = Label1.Text & " Ledger from " & Format(tfromdate.Value, "dd/MM/yyyy") & " To " & Format(ttodate.Value, "dd/MM/yyyy")
                newTab.Print_BTN_Click(sender, e, "PREVIEW", newTab.Button2.Text)

                ' Any earlier preview named "Print" is removed and disposed first so only one
                ' exists; the loop exits right away because removal shifts the indices.
                For i = 0 To PPanel.Controls.Count - 1
                    If PPanel.Controls(i).Name = "Print" Then
                        Dim oldTab As Control = PPanel.Controls(i)
                        PPanel.Controls.RemoveAt(i)
                        oldTab.Dispose()
                        Exit For
                    End If
                Next
                PPanel.Controls.Add(newTab)
                ' Every control in the panel is hidden except the one named "Print".
                For i As Integer = 0 To PPanel.Controls.Count - 1
                    PPanel.Controls(i).Hide()
                    If PPanel.Controls(i).Name = "Print" Then
                        PPanel.Controls(i).Show()
                    End If
                Next
            Else
                PPanel.Visible = False
                DGV.Visible = True
            End If
            ' The caption flips only after the branch has run, so it reflects the view now
            ' showing.
            If BTN_Print.Text = "Print" Then
                BTN_Print.Text = "Show Data"
            Else
                BTN_Print.Text = "Print"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub HIDEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HIDEToolStripMenuItem.Click
        Try

            ' Hides the column of the current cell; with no current cell, the resulting exception
            ' is swallowed and nothing changes.
            DGV.Columns.Item(DGV.CurrentCell.ColumnIndex).Visible = False
        Catch ex As Exception

        End Try
       
    End Sub
End Class
