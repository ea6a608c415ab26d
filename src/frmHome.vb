' Builds a dashboard of DevExpress tiles that each show one figure read from the SQL database
' through General_Class.SingleDecimal, mostly today's totals by the server date plus current
' ledger balances. The figures are computed once when the form loads, through LoadInformation and
' then LoadOrnaments. Clicking most tiles opens a modal detail form, configured with a title and
' either a SQL query or a Tag value. Only the ornament tile refreshes anything afterwards, and it
' refreshes only its own rates.
Imports DevExpress.XtraEditors

Public Class frmHome

    ''' <summary>
    ''' The tile figures are filled before the chart tile is made visible, so the dashboard appears
    ''' with its numbers already set.
    ''' </summary>
    Private Sub frmHome_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadInformation()
        TI_SalesChart.Visible = True
    End Sub
    ''' <summary>
    ''' Each tile holds its caption in element 0 and its value in element 1, so only element 1 is
    ''' overwritten, except on the age tile. Every query is a single scalar whose result becomes the
    ''' tile text.
    ''' </summary>
    Sub LoadInformation()
        Me.TI_Sales.Elements(1).Text = General_Class.SingleDecimal("select Convert(Decimal(15,2),SUM(NetAmount )) as Sales from Sales_Header  Where  DATE=CONVERT(date,getdate())")
        ' Same total as the Sales tile, except that sales posted to account 37 are left out.
        Me.TI_Credit.Elements(1).Text = General_Class.SingleDecimal("select Convert(Decimal(15,2),SUM(NetAmount ))  as Sales from Sales_Header  Where  DATE=CONVERT(date,getdate()) And Account <>37")
        ' Nets debit minus credit per account of types 3 and 4 and adds up only the accounts left
        ' positive. With accounts A at +100, B at -40 and C at +60, this gives 160.
        Me.TI_Receivable.Elements(1).Text = General_Class.SingleDecimal("Select Sum(Sales) from (select Convert(Decimal(15,2),abs(SUM(Debit-Credit ))) as Sales from S_B_Accountledger  p  Where Accountid in (Select ID from Master_Account Where AccountType in (3,4)) group by ACCOUNTid  having IsNull((SUM(Debit)-SUM(Credit)),0)>0 )T  ")
        ' Mirror of the receivable query: it keeps the accounts whose net is negative and adds
        ' their absolute values, so in the example above only B counts and the result is 40.
        Me.TI_Payable.Elements(1).Text = General_Class.SingleDecimal("Select Sum(Sales) from (select Convert(Decimal(15,2),abs(SUM(Debit-Credit ))) as Sales from S_B_Accountledger  p  Where Accountid in (Select ID from Master_Account Where AccountType in (3,4)) group by ACCOUNTid  having IsNull((SUM(Debit)-SUM(Credit)),0)<0 )T ")
        ' The tile totals today's header debits, while the Receipt detail report lists body
        ' credits, so the two are built from different columns.
        Me.TI_Receipt.Elements(1).Text = General_Class.SingleDecimal("Select Convert(Decimal(15,2),SUM(Debit )) from Cash_Header  Where Debit<>0   And DATE=CONVERT(Date,Getdate())")
        Me.TI_Payment.Elements(1).Text = General_Class.SingleDecimal("Select Convert(Decimal(15,2),SUM(Credit )) from Cash_Header  Where Credit<>0  And DATE=CONVERT(Date,Getdate())")
        ' Limits today's cash vouchers to lines on accounts of type 10 or 9. Income below is the
        ' same query summing credits instead of debits.
        Me.TI_Expense.Elements(1).Text = General_Class.SingleDecimal("Select Convert(Decimal(15,2),SUM(Debit )) from Cash_Body   Where Debit<>0  And  VNo In (Select VNo from Cash_Header Where Date =CONVERT(Date,Getdate())) and Account  In (select ID from Master_Account where AccountType in (10,9))")
        Me.TI_Income.Elements(1).Text = General_Class.SingleDecimal("Select Convert(Decimal(15,2),SUM(Credit )) from Cash_Body   Where Credit<>0  And VNo In (Select VNo from Cash_Header Where Date =CONVERT(Date,Getdate())) and Account  In (select ID from Master_Account where AccountType in (10,9))")
        ' This tile's caption is set in code, unlike the others, whose captions stay as designed.
        Me.TI_Agebalance.Elements(0).Text = "15 Days AGE Balance"
        ' The union gives each type 3 account one row carrying the company start date and its
        ' ledger balance, plus one row per account with its latest sale date and zero balance.
        ' Grouping merges these rows, so the SUM is the ledger balance and the MAX is the later of
        ' those two dates. For example, an account with a balance of 500 and a last sale 20 days
        ' ago is counted, while one last sold to 10 days ago is not. The day count uses the
        ' client's date, not the server's.
        Me.TI_Agebalance.Elements(1).Text = General_Class.SingleDecimal("Select SUM(Balance) from (Select  Convert(Decimal(15,2),Sum(Balance)) as Balance from (  Select (Select Startdate from Master_Company Where ID=1) as Date,Phone1,Name,(Select SUM(IsNull(Debit,0)-ISNULL(Credit,0)) from S_B_Accountledger  Where M.ID=AccountID) as Balance  from Master_Account M Where AccountType In (3)   Union All   Select Max(date) as Date,(Select Phone1  from Master_Account Where ID=M.Account ) as Phone1,(Select Name from Master_Account Where ID=M.Account ) as Name,0 as Balance from Sales_Header M Where Account In (Select ID from Master_Account Where   AccountType In (3))  Group By Account  )T  group by Name,Phone1 Having SUM(Balance)>0 And Datediff(Day,Max(Date),'" + Format(DateTime.Today, "yyyy-MM-dd") + "')>=15 )K ")

        LoadOrnaments()
    End Sub
    ''' <summary>
    ''' Rates come from General_Settings.Value1, looked up by DESCRIPTION and prefixed with a short
    ''' metal label. This method is also rerun alone after the rates are edited.
    ''' </summary>
    Sub LoadOrnaments()
        Me.Ornament.Elements(0).Text = "22 Ct:" & General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Gold'")
        Me.Ornament.Elements(5).Text = "24 Ct:0.00"
        Me.Ornament.Elements(1).Text = "Si:" & General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Silver'")
        Me.Ornament.Elements(2).Text = "Di:" & General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Diamond'")
        Me.Ornament.Elements(3).Text = "Pl:" & General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Platinum'")
        Me.Ornament.Elements(6).Text = "Br:" & General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Bronze'")
    End Sub

    ''' <summary>
    ''' Differs from the Payable handler only in its title and in Tag value 0 versus 1. The dialog
    ''' result is not used, so the dashboard figures stay as they were.
    ''' </summary>
    Private Sub TI_Receivable_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Receivable.ItemClick
        Dim f As New TELVIRIX_Balance_Dashboard
        f.Title.Text = "Receivable"
        f.Tag = 0
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Private Sub TI_Payable_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Payable.ItemClick
        Dim f As New TELVIRIX_Balance_Dashboard
        f.Title.Text = "Payable"
        f.Tag = 1
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' Payment lines are body rows with a debit on today's vouchers. Balance is the account's whole
    ''' ledger balance, not just this voucher's amount.
    ''' </summary>
    Private Sub TI_Payment_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Payment.ItemClick
        Dim f As New TELVIRIX_Short_Report
        f.Text = "Payment"
        ' TELVIRIX_Short_Report is always given the columns CName, Contact, VNo, Balance and
        ' NetAmount.
        f.Query = "Select (Select Name from Master_Account where sh.Account =ID) as CName,(Select Phone1  from Master_Account where sh.Account =ID) as Contact,VNo,IsNull((Select SUM(Debit)-SUM(Credit) from   S_B_Accountledger  Where Sh.Account  =Account),0) as Balance,Debit as NetAmount   from Cash_Body  sh Where IsNull(Debit,0)<>0 And  VNo In (Select VNo from Cash_Header where date =CONVERT(Date,Getdate())) "
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' Lists today's sales excluding account 37, matching the Credit tile's total line by line.
    ''' </summary>
    Private Sub TI_Credit_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Credit.ItemClick
        Dim f As New TELVIRIX_Short_Report
        f.Text = "Credit"
        f.Query = "Select (Select Name from Master_Account where sh.Account =ID) as CName,(Select Phone1  from Master_Account where sh.Account =ID) as Contact,VNo,IsNull((Select SUM(Debit)-SUM(Credit) from   S_B_Accountledger  Where Sh.Account  =Account),0) as Balance,NetAmount   from Sales_Header sh Where Account <>37 And Date=(Convert(Date,GETDATE ()))"
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' Uses body credits for NetAmount, the reverse of the Payment report's debits.
    ''' </summary>
    Private Sub TI_Receipt_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Receipt.ItemClick
        Dim f As New TELVIRIX_Short_Report
        f.Text = "Receipt"
        f.Query = "Select (Select Name from Master_Account where sh.Account =ID) as CName,(Select Phone1  from Master_Account where sh.Account =ID) as Contact,VNo,IsNull((Select SUM(Debit)-SUM(Credit) from   S_B_Accountledger  Where Sh.Account  =Account),0) as Balance,Credit as NetAmount   from Cash_Body  sh Where IsNull(Credit,0)<>0  And  VNo In (Select VNo from Cash_Header where date =CONVERT(Date,Getdate())) "
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' The same filter as the Receipt report, narrowed to accounts of type 10 or 9 as on the Income
    ''' tile.
    ''' </summary>
    Private Sub TI_Income_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Income.ItemClick
        Dim f As New TELVIRIX_Short_Report
        f.Text = "Incomes"
        f.Query = "Select (Select Name from Master_Account where sh.Account =ID) as CName,(Select Phone1  from Master_Account where sh.Account =ID) as Contact,VNo,IsNull((Select SUM(Debit)-SUM(Credit) from   S_B_Accountledger  Where Sh.Account  =Account),0) as Balance,Credit as NetAmount   from Cash_Body  sh Where IsNull(Credit,0)<>0  And  VNo In (Select VNo from Cash_Header where date =CONVERT(Date,Getdate())) and Account  In (select ID from Master_Account where AccountType in (10,9))"
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' Payment's filter narrowed to accounts of type 10 or 9, matching the Expense tile.
    ''' </summary>
    Private Sub TI_Expense_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Expense.ItemClick
        Dim f As New TELVIRIX_Short_Report
        f.Text = "Expenses"
        f.Query = "Select (Select Name from Master_Account where sh.Account =ID) as CName,(Select Phone1  from Master_Account where sh.Account =ID) as Contact,VNo,IsNull((Select SUM(Debit)-SUM(Credit) from   S_B_Accountledger  Where Sh.Account  =Account),0) as Balance,Debit as NETAmount   from Cash_Body  sh Where IsNull(Debit,0)<>0 And  VNo In (Select VNo from Cash_Header where date =CONVERT(Date,Getdate())) and Account  In (select ID from Master_Account where AccountType in (10,9))"
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' Clicking the Sales tile does nothing.
    ''' </summary>
    Private Sub TI_Sales_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Sales.ItemClick
    End Sub

    ''' <summary>
    ''' Reuses the age tile's grouping, but lists each account instead of summing them.
    ''' </summary>
    Private Sub TI_Agebalance_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_Agebalance.ItemClick
        Dim f As New TELVIRIX_Short_Report
        f.Text = "15 AGE Balance"
        ' To fit the report's fixed columns, VNo carries the days since the last activity and
        ' NetAmount is zero. Ordering by VNo descending puts the longest-idle accounts first.
        f.Query = "Select  Name as CName,Phone1 as Contact,Datediff(Day,Max(Date),'" + Format(DateTime.Today, "yyyy-MM-dd") + "') as VNo ,0 as Netamount, Convert(Decimal(15,2),Sum(Balance)) as Balance from (  Select (Select Startdate from Master_Company Where ID=1) as Date,Phone1,Name,(Select SUM(IsNull(Debit,0)-ISNULL(Credit,0)) from S_B_Accountledger  Where M.ID=AccountID) as Balance  from Master_Account M Where AccountType In (3)   Union All   Select Max(date) as Date,(Select Phone1  from Master_Account Where ID=M.Account ) as Phone1,(Select Name from Master_Account Where ID=M.Account ) as Name,0 as Balance from Sales_Header M Where Account In (Select ID from Master_Account Where   AccountType In (3))  Group By Account  )T  group by Name,Phone1 Having SUM(Balance)>0 And Datediff(Day,Max(Date),'" + Format(DateTime.Today, "yyyy-MM-dd") + "')>=15 Order BY VNo Desc"
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If

    End Sub

    Private Sub TI_SalesChart_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TI_SalesChart.ItemClick
        Dim f As New frmChart
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' The rates are reloaded only when the update dialog returns OK, so a cancelled edit leaves
    ''' the shown rates untouched. The other tiles are not recomputed.
    ''' </summary>
    Private Sub Ornament_ItemClick(sender As System.Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles Ornament.ItemClick
        Dim f As New frmGOLD_Update
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadOrnaments()
        End If
    End Sub
End Class
