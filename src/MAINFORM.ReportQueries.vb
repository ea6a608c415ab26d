Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Report Queries"
    ''' <summary>
    ''' Gives each report item what LoadReport hands to MASTER_REPORT2: Tag (its query),
    ''' AccessibleName (its option lines), AccessibleDescription and Description.
    ''' Queries use #fromdate#/#todate# (yyyy-MM-dd, quoted here), '#textnameN#' (quoted here)
    ''' and #BillToBill# (the bill range typed in textname2). Option lines are
    ''' name$search query$caption$visible, CR-separated; a search query lists ID,Name for F5.
    ''' The layout reads RightAlignColumns~TotalColumns~Landscape/Portrait~Sort~Filter.
    ''' </summary>
    Sub ReportQueries()
        ' Each line reads name$search$caption$visible, and the search field is empty between the
        ' double $. So "fromdate$$From Date$1" is a visible From Date box with no search. DATES
        ' shows the quick pick and both date boxes.
        Dim DATES As String = "quick$$Quick$1" & vbCr & "fromdate$$From Date$1" & vbCr & "todate$$To Date$1"
        ' ASON hides the quick pick and the from date (flag 0) and captions the to date As On.
        ' Reports given ASON filter only on #todate#, as in L.Date<='#todate#'.
        Dim ASON As String = "quick$$Quick$0" & vbCr & "fromdate$$From Date$0" & vbCr & "todate$$As On$1"
        ' NODATE hides all three date lines. Every report given NODATE here uses neither
        ' #fromdate# nor #todate# in its query.
        Dim NODATE As String = "quick$$Quick$0" & vbCr & "fromdate$$From Date$0" & vbCr & "todate$$To Date$0"
        ' CUST and SUPP return the same rows, because In (3,4) and In (4,3) match the same account
        ' types; only their text differs. ANYACC passes an empty type list, so RqAccSearch adds no
        ' AccountType condition and every non-group account can be picked.
        Dim CUST As String = RqAccSearch("3,4"), SUPP As String = RqAccSearch("4,3"), ANYACC As String = RqAccSearch("")
        ' PROD excludes product groups (IsGroup null or 0), while PGROUP keeps only groups. Each
        ' search returns at most 50 rows ordered by name. #VALUES# sits inside Like '%...%', so
        ' the text put in its place can match anywhere in the name.
        Dim PROD As String = "Select Top(50) ID,Name,Parent From Master_Product Where IsNull(IsGroup,0)=0 And Name Like '%#VALUES#%' Order By Name"
        Dim PGROUP As String = "Select Top(50) ID,Name From Master_Product Where IsGroup=1 And Name Like '%#VALUES#%' Order By Name"
        Dim AGROUP As String = "Select Top(50) ID,Name From Master_Account Where IsGroup=1 And Name Like '%#VALUES#%' Order By Name"
        ' The chit group search shows Scheme as a third column beside ID and Name.
        Dim CGROUP As String = "Select Top(50) ID,Name,Scheme From ChitGroup Where Name Like '%#VALUES#%' Order By Name"
        ' A chit can be found by its number or by its member's name. The member name comes from a
        ' scalar lookup on AccountID that is repeated in the Where clause.
        Dim CHITNO As String = "Select Top(50) ID,ChitNo,(Select Name From Master_Account Where ID=C.AccountID) as Member From Chitmembers C Where ChitNo Like '%#VALUES#%' Or (Select Name From Master_Account Where ID=C.AccountID) Like '%#VALUES#%' Order By SNo"
        ' The loan search matches either the loan number or the customer name. It has no Order By,
        ' so the order of the 50 rows is left to the server.
        Dim LOAN As String = "Select Top(50) ID,LoanNo,(Select Name From Master_Account Where ID=P.Account) as Name From Pawnbroker P Where LoanNo Like '%#VALUES#%' Or (Select Name From Master_Account Where ID=P.Account) Like '%#VALUES#%'"
        Dim LOCN As String = "Select Top(50) ID,Name From Master_Location Where Name Like '%#VALUES#%' Order By Name"
        ' Type 6 is the employee account type, the one the employee account list opens with.
        Dim STAFF As String = RqAccSearch("6")
        ' P and L complete a layout after its right-align and total lists. For example, "3,4,5~" &
        ' P gives "3,4,5~~Portrait~Sort~Filter": columns 3 to 5 right-aligned, no total columns,
        ' portrait.
        Dim P As String = "~Portrait~Sort~Filter", L As String = "~Landscape~Sort~Filter"

        ' Stock movements with their dates: receipts (purchase, sales return, opening stock)
        ' and issues (sales, purchase return), one row per bill line.
        Dim MV As String = "(Select H.Date,H.VNo,'PURCHASE' as Type,H.Account,B.Product,B.BatchNo,IsNull(B.Quantity,0) as RQty,IsNull(B.Weight,0) as RWt,0 as IQty,0 as IWt From Purchase_Body B Inner Join Purchase_Header H On H.VNo=B.VNo" &
            " Union All Select H.Date,H.VNo,'OPENINGSTOCK',H.Account,B.Product,B.BatchNo,IsNull(B.Quantity,0),IsNull(B.Weight,0),0,0 From OpeningStock_Body B Inner Join OpeningStock_Header H On H.VNo=B.VNo" &
            " Union All Select H.Date,H.VNo,'SALESRETURN',H.Account,B.Product,B.BatchNo,IsNull(B.Quantity,0),IsNull(B.Weight,0),0,0 From SalesReturn_Body B Inner Join SalesReturn_Header H On H.VNo=B.VNo" &
            " Union All Select H.Date,H.VNo,'SALES',H.Account,B.Product,B.BatchNo,0,0,IsNull(B.Quantity,0),IsNull(B.Weight,0) From Sales_Body B Inner Join Sales_Header H On H.VNo=B.VNo" &
            " Union All Select H.Date,H.VNo,'PURCHASERETURN',H.Account,B.Product,B.BatchNo,0,0,IsNull(B.Quantity,0),IsNull(B.Weight,0) From PurchaseReturn_Body B Inner Join PurchaseReturn_Header H On H.VNo=B.VNo) MV"
        ' A sales line's net weight is its tag's (T), or its weight where it has no tag: the sales window saves none.
        Dim SALESLINE As String = " From Sales_Body B Inner Join Sales_Header H On H.VNo=B.VNo Left Join Master_BatchList T On T.ID=B.BatchNo Where H.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "H.Account") & " And " & RqPrdF(3, "B.Product")
        ' The sales window saves an estimate with InvoiceType ESTIMATE IN SALES: the sales items take the sales series, the estimate items the estimate series.
        Dim SALESONLY As String = " And IsNull(H.InvoiceType,'')<>'ESTIMATE IN SALES'", ESTONLY As String = " And H.InvoiceType='ESTIMATE IN SALES'"

        '------------------------------------------------------------------ Sales
        Dim SALESHEAD As String = "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqAN("H.Account") & " as Customer,IsNull(H.Type,'') as Type,IsNull(H.TotalItems,0) as Items,Convert(Decimal(15,3),IsNull((Select Sum(Weight) From Sales_Body Where VNo=H.VNo),0)) as Weight,Convert(Decimal(15,2),IsNull((Select Sum(Taxable) From Sales_Body Where VNo=H.VNo),0)) as Taxable," &
            "Convert(Decimal(15,2),IsNull((Select Sum(TaxAmount) From Sales_Body Where VNo=H.VNo),0)) as Tax,Convert(Decimal(15,2),IsNull(H.NetAmount,0)) as NetAmount,Convert(Decimal(15,2),IsNull(H.CashReceipt,0)-IsNull(H.CashRefund,0)) as Cash,Convert(Decimal(15,2),IsNull(H.Card,0)+IsNull(H.BankReceipt,0)) as Card," &
            "Convert(Decimal(15,2),IsNull(H.UPI,0)) as UPI,Convert(Decimal(15,2),IsNull(H.Cheque,0)) as Cheque,Convert(Decimal(15,2),IsNull(H.Credit,IsNull(H.InvoiceValue,IsNull(H.NetAmount,0))-IsNull(H.CashReceipt,0)+IsNull(H.CashRefund,0)-IsNull(H.BankReceipt,0)-IsNull(H.Card,0)-IsNull(H.UPI,0)-IsNull(H.Cheque,0)-IsNull(H.Voucher,0))) as Credit From Sales_Header H Where H.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "H.Account") & " And #BillToBill#"
        ' Customer goes in textname1, which RqAccF(1, "H.Account") in SALESHEAD filters on. The
        ' bill range goes in textname2, a typed box with no search list, from which #BillToBill#
        ' is built.
        Dim SALESOPT As String = DATES & vbCr & RqLine("textname1", "Customer", CUST) & vbCr & RqLine("textname2", "Bill No (e.g. S1 to 20)")
        ' Columns count from 0: VNo 0, Date 1, Customer 2, Type 3, then Items 4 through Credit 13,
        ' so "4,...,13" right-aligns every numeric column. SALESHEAD ends inside its Where clause,
        ' so SALESONLY and the Order By are appended after it.
        RqSet(SI_SALES_BILL_SUMMARY, SALESHEAD & SALESONLY & " Order By H.Date,H.VNo", SALESOPT, "4,5,6,7,8,9,10,11,12,13~4,5.0,6,7,8,9,10,11,12,13" & L, "Sales Summary From #fromdate# To #todate# #textname1#")
        ' ESTONLY keeps only bills marked ESTIMATE IN SALES, and SALESONLY keeps the rest.
        ' Together the two summaries split Sales_Header between them. A bill with a null
        ' InvoiceType falls into the sales summary, because SALESONLY wraps the column in IsNull.
        RqSet(SI_ESTIMATE_SUMMARY, SALESHEAD & ESTONLY & " Order By H.Date,H.VNo", SALESOPT, "4,5,6,7,8,9,10,11,12,13~4,5.0,6,7,8,9,10,11,12,13" & L, "Estimate Summary From #fromdate# To #todate# #textname1#")
        ' String.Replace swaps both table names throughout SALESHEAD, including its Sum
        ' subqueries, so the approval summary reads the SalesOrder tables with the same columns.
        ' The filter is InvoiceType SALES APPROVAL, and neither SALESONLY nor ESTONLY is added.
        RqSet(SI_APPROVAL_SUMMARY, SALESHEAD.Replace("Sales_Header", "SalesOrder_Header").Replace("Sales_Body", "SalesOrder_Body") & " And H.InvoiceType='SALES APPROVAL' Order By H.Date,H.VNo", SALESOPT, "4,5,6,7,8,9,10,11,12,13~4,5.0,6,7,8,9,10,11,12,13" & L, "Approval Summary From #fromdate# To #todate# #textname1#")

        ' Column list only, with no From: VNo 0, Date 1, Customer 2, Product 3, TagNo 4, Qty 5,
        ' Weight 6, NetWeight 7, Wastages 8, MC 9, Rate 10, Taxable 11, Tax 12, Amount 13.
        ' SALESLINE completes it and supplies the T join that NetWeight reads. TagNo looks up
        ' B.BatchNo as a Master_BatchList ID.
        Dim SALESBODY As String = "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqAN("H.Account") & " as Customer," & RqPN("B.Product") & " as Product,(Select BatchNo From Master_BatchList Where ID=B.BatchNo) as TagNo," &
            "Convert(Decimal(15,3),IsNull(B.Quantity,0)) as Qty,Convert(Decimal(15,3),IsNull(B.Weight,0)) as Weight,Convert(Decimal(15,3),IsNull(T.NetWeight,IsNull(B.Weight,0))) as NetWeight,Convert(Decimal(15,3),IsNull(B.Wastages,0)) as Wastages,Convert(Decimal(15,2),IsNull(B.MakingCharge,0)) as MC," &
            "Convert(Decimal(15,2),IsNull(B.SalesRate,0)) as Rate,Convert(Decimal(15,2),IsNull(B.Taxable,0)) as Taxable,Convert(Decimal(15,2),IsNull(B.TaxAmount,0)) as Tax,Convert(Decimal(15,2),IsNull(B.NetAmount,0)) as Amount"
        ' The extra Product search fills textname3, which matches the RqPrdF(3, "B.Product")
        ' condition already inside SALESLINE.
        Dim SALESBOPT As String = SALESOPT & vbCr & RqLine("textname3", "Product", PROD)
        ' The bill range is applied through a subquery on Sales_Header alone, so #BillToBill# is
        ' tested against header rows and not the joined lines. Rate (10) is right-aligned but left
        ' out of the totals list.
        RqSet(SI_SALES_BILL_DETAILED, SALESBODY & SALESLINE & SALESONLY & " And H.VNo In (Select VNo From Sales_Header Where #BillToBill#) Order By H.Date,H.VNo,B.SNo", SALESBOPT, "5,6,7,8,9,10,11,12,13~5,6.0,7.0,8.0,9,11,12,13" & L, "Sales Detailed From #fromdate# To #todate# #textname1#")
        ' The bill range subquery still reads Sales_Header, because estimates are stored in that
        ' table.
        RqSet(SI_ESTIMATE_DETAILED, SALESBODY & SALESLINE & ESTONLY & " And H.VNo In (Select VNo From Sales_Header Where #BillToBill#) Order By H.Date,H.VNo,B.SNo", SALESBOPT, "5,6,7,8,9,10,11,12,13~5,6.0,7.0,8.0,9,11,12,13" & L, "Estimate Detailed From #fromdate# To #todate# #textname1#")
        ' No bill range line is offered and the query has no #BillToBill#. Rows are ordered by
        ' product name first, so each product's lines sit together.
        RqSet(SI_PRODUCT_SALES_DETAILED, SALESBODY & SALESLINE & SALESONLY & " Order By " & RqPN("B.Product") & ",H.Date,H.VNo", DATES & vbCr & RqLine("textname1", "Customer", CUST) & vbCr & RqLine("textname3", "Product", PROD), "5,6,7,8,9,10,11,12,13~5,6.0,7.0,8.0,9,11,12,13" & L, "Product Sales Detailed From #fromdate# To #todate# #textname3#")

        ' Product-wise sales totals, grouped by the given expression.
        Dim PSOPT As String = DATES & vbCr & RqLine("textname1", "Customer", CUST) & vbCr & RqLine("textname3", "Product", PROD)
        ' RqSalesGroup puts the two key columns first (Group 0, Product 1) and its six totals
        ' after them (Qty 2, Weight 3, NetWeight 4, Taxable 5, Tax 6, Amount 7). So "2,...,7"
        ' right-aligns all the totals. The same expressions are passed as the Group By.
        RqSet(SI_PRODUCT_SALES_SUMMARY, RqSalesGroup(RqPGroupOf("B.Product") & " as [Group]," & RqPN("B.Product") & " as Product", RqPGroupOf("B.Product") & "," & RqPN("B.Product"), SALESLINE, SALESONLY), PSOPT, "2,3,4,5,6,7~2,3.0,4.0,5,6,7" & P, "Product Sales Summary From #fromdate# To #todate#")
        RqSet(SI_ESTIMATE_PRODUCT_SALES, RqSalesGroup(RqPGroupOf("B.Product") & " as [Group]," & RqPN("B.Product") & " as Product", RqPGroupOf("B.Product") & "," & RqPN("B.Product"), SALESLINE, ESTONLY), PSOPT, "2,3,4,5,6,7~2,3.0,4.0,5,6,7" & P, "Estimate Product Sales From #fromdate# To #todate#")
        ' Bills is Count(Distinct H.VNo) within each product group. A bill with lines in two
        ' groups is counted once in each, so the Bills column can add up to more than the number
        ' of bills.
        RqSet(SI_PRODUCT_SALESS, RqSalesGroup(RqPGroupOf("B.Product") & " as [Group],Count(Distinct H.VNo) as Bills", RqPGroupOf("B.Product"), SALESLINE, SALESONLY), PSOPT, "1,2,3,4,5,6~1,2,3.0,4,5,6" & P, "Product Sales From #fromdate# To #todate#")
        RqSet(SI_PRODUCT_TYPE_SALES, RqSalesGroup("IsNull((Select Type From Master_Product Where ID=B.Product),'') as Type,Count(Distinct H.VNo) as Bills", "(Select Type From Master_Product Where ID=B.Product)", SALESLINE, SALESONLY), PSOPT, "1,2,3,4,5,6~1,2,3.0,4,5,6" & P, "Product Type Sales From #fromdate# To #todate#")
        RqSet(SI_PRODUCT_CATEGORY_SALES, RqSalesGroup("IsNull((Select Category From Master_Product Where ID=B.Product),'') as Category,Count(Distinct H.VNo) as Bills", "(Select Category From Master_Product Where ID=B.Product)", SALESLINE, SALESONLY), PSOPT, "1,2,3,4,5,6~1,2,3.0,4,5,6" & P, "Product Category Sales From #fromdate# To #todate#")

        ' The W derived table sums weight per VNo before the join, so each header still gives one
        ' row. That way Count(*) counts bills and the payment sums are not repeated per line. When
        ' Credit is null it is worked out: NetAmount 10000 with cash 6000 and card 2000 and the
        ' rest null gives 2000.
        RqSet(SI_Sales_Tally_Report, "Select Convert(Varchar(10),H.Date,103) as Date,Count(*) as Bills,Convert(Decimal(15,3),Sum(IsNull(W.Weight,0))) as Weight,Convert(Decimal(15,2),Sum(IsNull(H.CashReceipt,0)-IsNull(H.CashRefund,0))) as Cash,Convert(Decimal(15,2),Sum(IsNull(H.Card,0)+IsNull(H.BankReceipt,0))) as Card,Convert(Decimal(15,2),Sum(IsNull(H.UPI,0))) as UPI," &
            "Convert(Decimal(15,2),Sum(IsNull(H.Cheque,0))) as Cheque,Convert(Decimal(15,2),Sum(IsNull(H.Voucher,0))) as Voucher,Convert(Decimal(15,2),Sum(IsNull(H.Credit,IsNull(H.InvoiceValue,IsNull(H.NetAmount,0))-IsNull(H.CashReceipt,0)+IsNull(H.CashRefund,0)-IsNull(H.BankReceipt,0)-IsNull(H.Card,0)-IsNull(H.UPI,0)-IsNull(H.Cheque,0)-IsNull(H.Voucher,0)))) as Credit,Convert(Decimal(15,2),Sum(IsNull(H.NetAmount,0))) as NetAmount From Sales_Header H Left Join (Select VNo,Sum(Weight) as Weight From Sales_Body Group By VNo) W On W.VNo=H.VNo Where H.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "H.Account") & SALESONLY & " Group By H.Date Order By H.Date",
            DATES & vbCr & RqLine("textname1", "Customer", CUST), "1,2,3,4,5,6,7,8,9~1,2.0,3,4,5,6,7,8,9" & L, "Sales Tally From #fromdate# To #todate#")

        ' Profit: sales value against the line's purchase rate (per gram when weighed, else per piece).
        Dim COST As String = "IsNull(B.PurchaseRate,0)*Case When IsNull(B.Weight,0)<>0 Then B.Weight Else IsNull(B.Quantity,0) End"
        ' Worked example: Taxable 65000 on 10 g at PurchaseRate 6000 gives Cost 60000 and Profit
        ' 5000. A line with no weight, 2 pieces at 1500, costs 3000. Neither SALESONLY nor ESTONLY
        ' is appended, so estimate bills are included.
        RqSet(SI_SALES_PROFITDETAILED, "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqPN("B.Product") & " as Product,(Select BatchNo From Master_BatchList Where ID=B.BatchNo) as TagNo,Convert(Decimal(15,3),IsNull(B.Quantity,0)) as Qty,Convert(Decimal(15,3),IsNull(B.Weight,0)) as Weight," &
            "Convert(Decimal(15,2),IsNull(B.Taxable,0)) as SalesValue,Convert(Decimal(15,2)," & COST & ") as Cost,Convert(Decimal(15,2),IsNull(B.Taxable,0)-(" & COST & ")) as Profit" & SALESLINE & " Order By H.Date,H.VNo",
            PSOPT, "4,5,6,7,8~4,5.0,6,7,8" & L, "Sales Profit Detailed From #fromdate# To #todate#")
        ' This gives one row per bill, with the bill's lines summed through the same COST
        ' expression as the detailed profit report.
        RqSet(SI_SALES_PROFIT_INFO, "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqAN("H.Account") & " as Customer,Convert(Decimal(15,3),Sum(IsNull(B.Weight,0))) as Weight,Convert(Decimal(15,2),Sum(IsNull(B.Taxable,0))) as SalesValue,Convert(Decimal(15,2),Sum(" & COST & ")) as Cost," &
            "Convert(Decimal(15,2),Sum(IsNull(B.Taxable,0)-(" & COST & "))) as Profit" & SALESLINE & " Group By H.VNo,H.Date,H.Account Order By H.Date,H.VNo",
            PSOPT, "3,4,5,6~3.0,4,5,6" & P, "Sales Profit From #fromdate# To #todate#")

        ' This reads Sales_Order_Header, the customer order table, not the SalesOrder_Header used
        ' for approvals. Advance adds cash, card, UPI and cheque. Balance and SalesVNo are shown
        ' as stored.
        RqSet(SI_CUSTOMER_ORDER_INFO, "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqAN("H.Account") & " as Customer,IsNull(H.Term,'') as Term,IsNull(H.Items,0) as Items,Convert(Decimal(15,3),IsNull(H.Weight,0)) as Weight,Convert(Decimal(15,2),IsNull(H.NetAmount,0)) as Amount," &
            "Convert(Decimal(15,2),IsNull(H.CashReceipt,0)+IsNull(H.Card,0)+IsNull(H.UPI,0)+IsNull(H.Cheque,0)) as Advance,Convert(Decimal(15,2),IsNull(H.Balance,0)) as Balance,IsNull(H.SalesVNo,'') as SalesVNo From Sales_Order_Header H Where H.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "H.Account") & " Order By H.Date,H.VNo",
            DATES & vbCr & RqLine("textname1", "Customer", CUST), "4,5,6,7,8~4,5.0,6,7,8" & L, "Customer Orders From #fromdate# To #todate#")
        ' Order By 1,2 counts from 1 and sorts by customer, then product. The layout list counts
        ' from 0, so "3" there is Weight.
        RqSet(SI_APPROVAL_PENDING, "Select " & RqAN("A.Account") & " as Customer," & RqPN("A.Product") & " as Product,(Select BatchNo From Master_BatchList Where ID=A.BatchNo) as TagNo,Convert(Decimal(15,3),IsNull(A.Weight,0)) as Weight From ApprovalPending A Where " & RqAccF(1, "A.Account") & " Order By 1,2",
            NODATE & vbCr & RqLine("textname1", "Customer", CUST), "3~3.0" & P, "Approval Pending #textname1#")

        '------------------------------------------------------------------ Purchase
        Dim PURHEAD As String = "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqAN("H.Account") & " as Supplier,IsNull(H.RefVNo,'') as RefNo,IsNull(H.Type,'') as Type,IsNull(H.Term,'') as Term,(Select Count(*) From Purchase_Body Where VNo=H.VNo) as Items,Convert(Decimal(15,3),IsNull(H.BillWeight,0)) as Weight," &
            "Convert(Decimal(15,2),IsNull(H.Taxable,0)) as Taxable,Convert(Decimal(15,2),IsNull(H.InvoiceValue,0)) as InvoiceValue,Convert(Decimal(15,2),IsNull(H.NetAmount,0)) as NetAmount From Purchase_Header H Where H.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "H.Account") & " And #BillToBill# Order By H.Date,H.VNo"
        ' Supplier goes in textname1 for RqAccF(1, ...), and the bill range goes in textname2 for
        ' #BillToBill#.
        Dim PUROPT As String = DATES & vbCr & RqLine("textname1", "Supplier", SUPP) & vbCr & RqLine("textname2", "Bill No (e.g. P1 to 20)")
        ' PURHEAD already ends with its Order By, so it is used whole. Items (6) counts
        ' Purchase_Body rows, where the sales head reads a stored TotalItems. Columns 6 to 10 are
        ' Items, Weight, Taxable, InvoiceValue and NetAmount.
        RqSet(PI_PURCHASE_BILL_SUMMARY, PURHEAD, PUROPT, "6,7,8,9,10~6,7.0,8,9,10" & L, "Purchase Summary From #fromdate# To #todate# #textname1#")
        ' PURLINE filters on supplier in textname1 and product in textname3, so any report that
        ' uses it needs both lines in its options.
        Dim PURLINE As String = " From Purchase_Body B Inner Join Purchase_Header H On H.VNo=B.VNo Where H.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "H.Account") & " And " & RqPrdF(3, "B.Product")
        RqSet(PI_PURCHASE_BILL_DETAILED, "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqAN("H.Account") & " as Supplier," & RqPN("B.Product") & " as Product,Convert(Decimal(15,3),IsNull(B.Quantity,0)) as Qty,Convert(Decimal(15,3),IsNull(B.Weight,0)) as Weight,Convert(Decimal(15,3),IsNull(B.NetWeight,0)) as NetWeight," &
            "Convert(Decimal(15,3),IsNull(B.Touch,0)) as Touch,Convert(Decimal(15,3),IsNull(B.PureWeight,0)) as PureWeight,Convert(Decimal(15,2),IsNull(B.PurchaseRate,0)) as Rate,Convert(Decimal(15,2),IsNull(B.Taxable,0)) as Taxable,Convert(Decimal(15,2),IsNull(B.TaxAmount,0)) as Tax,Convert(Decimal(15,2),IsNull(B.NetAmount,0)) as Amount" &
            PURLINE & " And H.VNo In (Select VNo From Purchase_Header Where #BillToBill#) Order By H.Date,H.VNo,B.SNo", PUROPT & vbCr & RqLine("textname3", "Product", PROD), "4,5,6,7,8,9,10,11,12~4.0,5.0,6.0,8.0,10,11,12" & L, "Purchase Detailed From #fromdate# To #todate# #textname1#")
        ' Group By repeats the two key expressions. Order By 1,2 sorts by group, then product.
        RqSet(PI_PRODUCT_PURCHASE, "Select " & RqPGroupOf("B.Product") & " as [Group]," & RqPN("B.Product") & " as Product,Convert(Decimal(15,3),Sum(IsNull(B.Quantity,0))) as Qty,Convert(Decimal(15,3),Sum(IsNull(B.Weight,0))) as Weight,Convert(Decimal(15,3),Sum(IsNull(B.PureWeight,0))) as PureWeight," &
            "Convert(Decimal(15,2),Sum(IsNull(B.Taxable,0))) as Taxable,Convert(Decimal(15,2),Sum(IsNull(B.NetAmount,0))) as Amount" & PURLINE & " Group By " & RqPGroupOf("B.Product") & "," & RqPN("B.Product") & " Order By 1,2",
            DATES & vbCr & RqLine("textname1", "Supplier", SUPP) & vbCr & RqLine("textname3", "Product", PROD), "2,3,4,5,6~2.0,3.0,4.0,5,6" & P, "Product Purchase From #fromdate# To #todate#")

        '------------------------------------------------------------------ Books
        ' Cash/bank/journal books: opening row, the movements, then a TOTAL row with the period's
        ' sums, whose balance MASTER_REPORT2.GridAdjust fills; columns 3-5 are Debit, Credit and running balance.
        RqSet(AC_CASH_BOOK, RqBook("1"), DATES & vbCr & RqLine("textname1", "Cash Account", RqAccSearch("1")), "3,4,5~" & P, "Cash Book From #fromdate# To #todate#")
        ' The cash and bank books differ only in the AccountType given to RqBook and to the
        ' account search: 1 for cash, 5 for bank. So each book lists only accounts of its own
        ' type.
        RqSet(AC_BANK_BOOK, RqBook("5"), DATES & vbCr & RqLine("textname1", "Bank Account", RqAccSearch("5")), "3,4,5~" & P, "Bank Book From #fromdate# To #todate#")
        ' A Cash_Body line counts as journal only if neither its account nor its contra is of type
        ' 1 or 5. IsNull(...,0) counts a line whose account has no Master_Account row as journal.
        Dim JRN As String = " From Cash_Body C Where IsNull((Select AccountType From Master_Account Where ID=C.Account),0) Not In (1,5) And IsNull((Select AccountType From Master_Account Where ID=C.Contra),0) Not In (1,5) And " & RqAccF(1, "C.Account")
        ' This has the same opening, movements and TOTAL shape as RqBook. Particulars joins the
        ' account name, the contra name and Comment1, and the TOTAL row sums debit and credit
        ' separately over the period.
        RqSet(AC_JOURNAL_BOOK, "Select Date,VNo,Particulars,Debit,Credit,Balance From (Select 0 as BreakID,Null as SDate,'' as Date,'' as VNo,'OPENING BALANCE' as Particulars,Convert(Decimal(15,2),0) as Debit,Convert(Decimal(15,2),0) as Credit," &
            "Convert(nvarchar(30),Convert(Decimal(15,2),IsNull((Select Sum(IsNull(C.Debit,0)-IsNull(C.Credit,0))" & JRN & " And C.Date<'#fromdate#'),0))) as Balance" &
            " Union All Select 1,C.Date,Convert(Varchar(10),C.Date,103),C.VNo," & RqAN("C.Account") & "+' / '+IsNull(" & RqAN("C.Contra") & ",'')+' '+IsNull(C.Comment1,''),Convert(Decimal(15,2),IsNull(C.Debit,0)),Convert(Decimal(15,2),IsNull(C.Credit,0)),Convert(nvarchar(30),Convert(Decimal(15,2),IsNull(C.Debit,0)-IsNull(C.Credit,0)))" & JRN & " And C.Date Between '#fromdate#' And '#todate#'" &
            " Union All Select 2,Null,'','','TOTAL',Convert(Decimal(15,2),IsNull((Select Sum(IsNull(C.Debit,0))" & JRN & " And C.Date Between '#fromdate#' And '#todate#'),0)),Convert(Decimal(15,2),IsNull((Select Sum(IsNull(C.Credit,0))" & JRN & " And C.Date Between '#fromdate#' And '#todate#'),0)),'0') T Order By BreakID,SDate,VNo", DATES & vbCr & RqLine("textname1", "Account", ANYACC), "3,4,5~" & P, "Journal Book From #fromdate# To #todate#")
        ' The day's purchase lines (007 credit per supplier, 011 per purchase type) take the numbers of their bills.
        RqSet(AC_DAYBOOK_SUMMARY, "Select Convert(Varchar(10),D.Date,103) as Date,Case When D.ID='007' Then IsNull((Select STRING_AGG(VNo,',') From Purchase_Header Where Date=D.Date And Term='CREDIT' And Account In (Select ID From Master_Account Where Name=D.AccountID)),'') When D.ID='011' Then IsNull((Select STRING_AGG(VNo,',') From Purchase_Header Where Date=D.Date And IsNull(Type,'OLDPURCHASE')=D.AccountID),'') Else IsNull(D.VNo,'') End as VNo,D.Account as Particulars,Convert(Decimal(15,2),D.Debit) as Debit,Convert(Decimal(15,2),D.Credit) as Credit From P_Daybook D Where D.Date Between '#fromdate#' And '#todate#' Order By D.Date,D.ID",
            DATES, "3,4~3,4" & P, "Day Book From #fromdate# To #todate#")
        ' Pawn rows are picked by the two literal Type values 'PAWN PAYMENT' and 'Pawnreceipt',
        ' the same ones the pawn payment, receipt and net reports below use.
        RqSet(PB_DAYBOOK, "Select Convert(Varchar(10),C.Date,103) as Date,C.VNo,C.Type," & RqAN("C.Account") & " as Account,(Select LoanNo From Pawnbroker Where ID=C.PBID) as LoanNo,Convert(Decimal(15,2),IsNull(C.Debit,0)) as Debit,Convert(Decimal(15,2),IsNull(C.Credit,0)) as Credit From Cash_Body C Where (C.Type='PAWN PAYMENT' Or C.Type='Pawnreceipt') And C.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "C.Account") & " Order By C.Date,C.VNo",
            DATES & vbCr & RqLine("textname1", "Customer", CUST), "5,6~5,6" & P, "Pawn Day Book From #fromdate# To #todate#")
        ' This lists Daybook_Entry rows by date and SNo, filtered by Debitaccount when an account
        ' is named.
        RqSet(AC_DAYBOOK_DAYBOOK, "Select Convert(Varchar(10),D.Date,103) as Date,D.SNo," & RqAN("D.Debitaccount") & " as Account,D.Narrations,Convert(Decimal(15,2),D.Debit) as Debit,Convert(Decimal(15,2),D.Credit) as Credit From Daybook_Entry D Where D.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "D.Debitaccount") & " Order By D.Date,D.SNo",
            DATES & vbCr & RqLine("textname1", "Account", ANYACC), "4,5~4,5" & P, "Day Book From #fromdate# To #todate#")
        ' This matches the day book list plus an Amount column, Debit minus Credit per row. The
        ' title carries the chosen account name.
        RqSet(AC_DAYBOOKLEDGER, "Select Convert(Varchar(10),D.Date,103) as Date,D.SNo," & RqAN("D.Debitaccount") & " as Account,D.Narrations,Convert(Decimal(15,2),D.Debit) as Debit,Convert(Decimal(15,2),D.Credit) as Credit,Convert(Decimal(15,2),D.Debit-D.Credit) as Amount From Daybook_Entry D Where D.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "D.Debitaccount") & " Order By D.Date,D.SNo",
            DATES & vbCr & RqLine("textname1", "Account", ANYACC), "4,5,6~4,5,6" & P, "Ledger #textname1# From #fromdate# To #todate#")
        ' This gives one row per Debitaccount with its entry count and totals, sorted by account
        ' name.
        RqSet(AC_DAYBOOK_ENTRY_SUMMARY, "Select " & RqAN("D.Debitaccount") & " as Account,Count(*) as Entries,Convert(Decimal(15,2),Sum(D.Debit)) as Debit,Convert(Decimal(15,2),Sum(D.Credit)) as Credit,Convert(Decimal(15,2),Sum(D.Debit-D.Credit)) as Balance From Daybook_Entry D Where D.Date Between '#fromdate#' And '#todate#' Group By D.Debitaccount Order By 1",
            DATES, "1,2,3,4~1,2,3,4" & P, "Day Book Summary From #fromdate# To #todate#")

        '------------------------------------------------------------------ Ledgers
        Dim ACC1 As String = "(AccountID=(Select ID From Master_Account Where Name='#textname1#') Or Name='#textname1#')"
        ' ACC1 matches ledger rows whose AccountID is the named account's ID or whose Name equals
        ' the typed text. Unlike RqAccF it has no empty-means-all branch, so an account must be
        ' chosen for rows to appear.
        RqSet(AC_ACCOUNTLEDGER_CASH, RqLedger(ACC1, "IsNull(Debit,0)", "IsNull(Credit,0)", ""), DATES & vbCr & RqLine("textname1", "Account", ANYACC), "3,4,5~" & P, "#textname1# Ledger From #fromdate# To #todate#")
        ' The query is the same as the account ledger. Only the search list is limited to
        ' employees, so the query itself does not check the account type.
        RqSet(PL_EMPLOYEELEDGER, RqLedger(ACC1, "IsNull(Debit,0)", "IsNull(Credit,0)", ""), DATES & vbCr & RqLine("textname1", "Employee", STAFF), "3,4,5~" & P, "#textname1# Ledger From #fromdate# To #todate#")
        ' Any non-empty Metal value selects the metal layout with a (15,3) balance. Here the Dr
        ' and Cr passed in are DrGold and CrGold.
        RqSet(AC_ACCOUNTLEDGER_GOLD, RqLedger(ACC1, "IsNull(DrGold,0)", "IsNull(CrGold,0)", "x"), DATES & vbCr & RqLine("textname1", "Account", ANYACC), "3,4,5,6,7~" & P, "#textname1# Gold Ledger From #fromdate# To #todate#")
        RqSet(AC_ACCOUNTLEDGER_SILVER, RqLedger(ACC1, "IsNull(DrSilver,0)", "IsNull(CrSilver,0)", "x"), DATES & vbCr & RqLine("textname1", "Account", ANYACC), "3,4,5,6,7~" & P, "#textname1# Silver Ledger From #fromdate# To #todate#")
        ' Empty textname1 lists every group's accounts. Columns: Account 0, Phone 1, Group 2,
        ' Debit 3, Credit 4, Balance 5.
        RqSet(AC_GROUP_LEDGER, "Select M.Name as Account,IsNull(M.Phone1,'') as Phone,IsNull(M.Parent,'') as [Group],Convert(Decimal(15,2),Sum(IsNull(L.Debit,0))) as Debit,Convert(Decimal(15,2),Sum(IsNull(L.Credit,0))) as Credit,Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Balance" &
            " From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' And ('#textname1#'='' Or M.Parent='#textname1#') Group By M.Name,M.Phone1,M.Parent Order By M.Parent,M.Name",
            ASON & vbCr & RqLine("textname1", "Group", AGROUP), "3,4,5~3,4,5" & P, "Group Ledger As On #todate# #textname1#")

        ' Old material: opening row, then receipts of old gold/silver; columns 6-7 run.
        Dim OLDM As String = " From Purchase_Body B Inner Join Purchase_Header H On H.VNo=B.VNo Where IsNull(H.Type,'OLDPURCHASE') Like '%OLD%' And " & RqPrdF(1, "B.Product")
        ' OLDM takes purchase lines whose header Type contains OLD. A null Type counts as
        ' OLDPURCHASE, so it is included. The opening row sums weights before the from date. The
        ' TOTAL row carries zeros, and Purity is named from Master_Group.
        RqSet(AC_OLD_MATERIAL_LEDGER, "Select Date,VNo,Account,Product,Purity,Type,Weight,NetWeight From (Select 0 as BreakID,Null as SDate,'' as Date,'' as VNo,'OPENING' as Account,'' as Product,'' as Purity,'' as Type," &
            "Convert(Decimal(15,3),IsNull((Select Sum(IsNull(B.Weight,0))" & OLDM & " And H.Date<'#fromdate#'),0)) as Weight,Convert(Decimal(15,3),IsNull((Select Sum(IsNull(B.NetWeight,0))" & OLDM & " And H.Date<'#fromdate#'),0)) as NetWeight" &
            " Union All Select 1,H.Date,Convert(Varchar(10),H.Date,103),H.VNo," & RqAN("H.Account") & "," & RqPN("B.Product") & ",IsNull((Select Name From Master_Group Where ID=B.Purity),''),IsNull(H.Type,'OLDPURCHASE'),Convert(Decimal(15,3),IsNull(B.Weight,0)),Convert(Decimal(15,3),IsNull(B.NetWeight,0))" & OLDM & " And H.Date Between '#fromdate#' And '#todate#'" &
            " Union All Select 2,Null,'','','TOTAL','','','',0,0) T Order By BreakID,SDate,VNo", DATES & vbCr & RqLine("textname1", "Product", PROD), "6,7~" & P, "Old Material Ledger From #fromdate# To #todate#")

        '------------------------------------------------------------------ Account summaries
        Dim SUMOPT As String = DATES & vbCr & RqLine("textname2", "Group", AGROUP)
        ' An empty textname2 makes GRP2 true for every account. Otherwise it matches M.Parent
        ' exactly.
        Dim GRP2 As String = "('#textname2#'='' Or M.Parent='#textname2#')"
        ' The CASH/GOLD/SILVER choice: MASTER_REPORT2 turns (15,3) into (15,2) when it is empty or CASH.
        RqSet(AC_ACCOUNTSUMMARY, RqAccSum("Case When 'GOLD'='#textname1#' Then IsNull(L.DrGold,0) When 'SILVER'='#textname1#' Then IsNull(L.DrSilver,0) Else IsNull(L.Debit,0) End", "Case When 'GOLD'='#textname1#' Then IsNull(L.CrGold,0) When 'SILVER'='#textname1#' Then IsNull(L.CrSilver,0) Else IsNull(L.Credit,0) End", GRP2),
            SUMOPT & vbCr & RqLine("textname1", "CASH / GOLD / SILVER"), "3,4,5,6~3,4,5,6" & P, "Account Summary #textname1# From #fromdate# To #todate#")
        ' The summary reports pass RqAccSum their Dr and Cr expressions and GRP2 as the condition.
        ' Columns 3 to 6 are Opening, Debit, Credit and Closing.
        RqSet(AC_CASHSUMMARY, RqAccSum("IsNull(L.Debit,0)", "IsNull(L.Credit,0)", GRP2), SUMOPT, "3,4,5,6~3,4,5,6" & P, "Cash Account Summary From #fromdate# To #todate#")
        RqSet(AC_SILVERSUMMARY, RqAccSum("IsNull(L.DrSilver,0)", "IsNull(L.CrSilver,0)", GRP2), SUMOPT, "3,4,5,6~3.0,4.0,5.0,6.0" & P, "Silver Account Summary From #fromdate# To #todate#")
        ' Credit is the literal 0, so the Credit column is always 0, and Opening and Closing are
        ' running totals of MeltGold alone.
        RqSet(AC_MELTGOLDSUMMARY, RqAccSum("IsNull(L.MeltGold,0)", "0", GRP2), SUMOPT, "3,4,5,6~3.0,4.0,5.0,6.0" & P, "Melt Gold Summary From #fromdate# To #todate#")
        RqSet(AC_MELTSILVERSUMMARY, RqAccSum("IsNull(L.MeltSilver,0)", "0", GRP2), SUMOPT, "3,4,5,6~3.0,4.0,5.0,6.0" & P, "Melt Silver Summary From #fromdate# To #todate#")
        ' GRP2 is extended with AccountType In (9,10), the same types the profit and loss report
        ' takes as other income and expense.
        RqSet(AC_OTHERINCEXPSUMMARY, RqAccSum("IsNull(L.Debit,0)", "IsNull(L.Credit,0)", GRP2 & " And M.AccountType In (9,10)"), SUMOPT, "3,4,5,6~3,4,5,6" & P, "Other Income / Expense From #fromdate# To #todate#")
        ' ORDER BY ordinals count from 1, so "Order By 2,1" sorts by Group, then Account. The
        ' layout's "2,3,4" counts from 0 and names Gold, Silver and Amount.
        RqSet(AC_METTALACSUMMARY, "Select M.Name as Account,IsNull(M.Parent,'') as [Group],Convert(Decimal(15,3),Sum(IsNull(L.DrGold,0)-IsNull(L.CrGold,0))) as Gold,Convert(Decimal(15,3),Sum(IsNull(L.DrSilver,0)-IsNull(L.CrSilver,0))) as Silver,Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Amount" &
            " From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' And " & GRP2 & " Group By M.Name,M.Parent Order By 2,1", ASON & vbCr & RqLine("textname2", "Group", AGROUP), "2,3,4~2.0,3.0,4" & P, "Metal Account Summary As On #todate#")
        ' The inner query totals each account up to the to date, and the outer Where drops
        ' accounts whose balance nets to zero.
        RqSet(AC_SHORTACSUMMARY, "Select Account,Phone,Balance From (Select M.Name as Account,IsNull(M.Phone1,'') as Phone,Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Balance From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' And " & GRP2 &
            " Group By M.Name,M.Phone1) T Where Balance<>0 Order By Account", ASON & vbCr & RqLine("textname2", "Group", AGROUP), "2~2" & P, "Short Account Summary As On #todate#")
        ' A positive balance goes to Receivable, and a negative one goes to Payable as a positive
        ' amount, so -250 shows as Payable 250. Only account types 3 and 4 are included.
        RqSet(AC_SHORTS_SPLIT_SUMMARY, "Select Account,Phone,Case When Balance>0 Then Balance Else 0 End as Receivable,Case When Balance<0 Then -Balance Else 0 End as Payable From (Select M.Name as Account,IsNull(M.Phone1,'') as Phone,Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Balance" &
            " From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' And M.AccountType In (3,4) And " & GRP2 & " Group By M.Name,M.Phone1) T Where Balance<>0 Order By Account", ASON & vbCr & RqLine("textname2", "Group", AGROUP), "2,3~2,3" & P, "Receivable / Payable As On #todate#")
        ' Rows are read up to the to date, so for each group Closing equals Opening plus Debit
        ' minus Credit.
        RqSet(AC_CONSOLIDATE_SUMMARY, "Select [Group],Opening,Debit,Credit,Closing From (Select IsNull(M.Parent,'') as [Group],Convert(Decimal(15,2),Sum(Case When L.Date<'#fromdate#' Then IsNull(L.Debit,0)-IsNull(L.Credit,0) Else 0 End)) as Opening," &
            "Convert(Decimal(15,2),Sum(Case When L.Date>='#fromdate#' Then IsNull(L.Debit,0) Else 0 End)) as Debit,Convert(Decimal(15,2),Sum(Case When L.Date>='#fromdate#' Then IsNull(L.Credit,0) Else 0 End)) as Credit,Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Closing" &
            " From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' Group By M.Parent) T Order By [Group]", DATES, "1,2,3,4~1,2,3,4" & P, "Consolidate Summary From #fromdate# To #todate#")

        '------------------------------------------------------------------ Final accounts
        ' Trial balance reports are grouped by column 1 (the account group) in GridAdjust.
        RqSet(AC_TRIAL_BALANCE, "Select Account,[Group],Case When Bal>0 Then Bal Else 0 End as Debit,Case When Bal<0 Then -Bal Else 0 End as Credit From (Select M.Name as Account,IsNull(M.Parent,'') as [Group],Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Bal" &
            " From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' Group By M.Name,M.Parent) T Where Bal<>0 Order By [Group],Account", ASON, "2,3~2,3" & P, "Trial Balance As On #todate#")
        ' Opening and closing are each split into Dr and Cr sides, so opening -400 shows as
        ' OpeningCr 400. The Where drops accounts with no opening and no movement, and such an
        ' account always has a zero closing.
        RqSet(AC_TRIAL_BALANCE_DETAILED, "Select Account,[Group],Case When Opening>0 Then Opening Else 0 End as OpeningDr,Case When Opening<0 Then -Opening Else 0 End as OpeningCr,Debit,Credit,Case When Closing>0 Then Closing Else 0 End as ClosingDr,Case When Closing<0 Then -Closing Else 0 End as ClosingCr From (" &
            "Select M.Name as Account,IsNull(M.Parent,'') as [Group],Convert(Decimal(15,2),Sum(Case When L.Date<'#fromdate#' Then IsNull(L.Debit,0)-IsNull(L.Credit,0) Else 0 End)) as Opening,Convert(Decimal(15,2),Sum(Case When L.Date>='#fromdate#' Then IsNull(L.Debit,0) Else 0 End)) as Debit," &
            "Convert(Decimal(15,2),Sum(Case When L.Date>='#fromdate#' Then IsNull(L.Credit,0) Else 0 End)) as Credit,Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Closing From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' Group By M.Name,M.Parent) T" &
            " Where Opening<>0 Or Debit<>0 Or Credit<>0 Order By [Group],Account", DATES, "2,3,4,5,6,7~2,3,4,5,6,7" & L, "Trial Balance From #fromdate# To #todate#")
        ' Entries counts ledger rows per account in the period.
        RqSet(AC_TRANSACTION_SUMMARY, "Select M.Name as Account,IsNull(M.Parent,'') as [Group],Count(*) as Entries,Convert(Decimal(15,2),Sum(IsNull(L.Debit,0))) as Debit,Convert(Decimal(15,2),Sum(IsNull(L.Credit,0))) as Credit From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID" &
            " Where L.Date Between '#fromdate#' And '#todate#' Group By M.Name,M.Parent Order By M.Parent,M.Name", DATES, "2,3,4~2,3,4" & P, "Transaction Summary From #fromdate# To #todate#")
        ' Purchase cost per gram of the product's purchase lines (per piece for lines without weight).
        Dim PCOST As String = "IsNull((Select Sum(IsNull(Taxable,0))/NullIf(Sum(Case When IsNull(Weight,0)<>0 Then Weight Else IsNull(Quantity,0) End),0) From Purchase_Body Where Product=T.Product),0)"
        ' The stock on a date (#ON#: the date's condition), valued as Closing Book Value values it.
        Dim STKVAL As String = "Convert(Decimal(15,2),IsNull((Select Sum(V) From (Select Case When Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))<>0 Then Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0)) Else Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0)) End*" & PCOST & " as V From Torlarel_stock T Where T.Date#ON# Group By T.Product) S),0))"
        ' PLGROUP folds accounts of type 9, 10 or above 100 into one PROFIT AND LOSS line on the
        ' balance sheet and groups the rest by parent. In the profit and loss report, SNo orders
        ' its rows: opening stock 0, voucher-type accounts 1, closing stock 2, other income and
        ' expense 4.
        Dim PLGROUP As String = "Case When M.AccountType In (9,10) Or M.AccountType>100 Then 'PROFIT AND LOSS' Else IsNull(M.Parent,'') End"
        ' Profit and loss: the opening stock, the voucher-type accounts (sales, returns, purchase; AccountType over 100), the closing stock and the other income / expense accounts.
        RqSet(AC_PROFIT_LOSS, "Select Particulars,Expense,Income From (Select Case When M.AccountType>100 Then 1 Else 4 End as SNo,M.AccountType,M.Name as Particulars,Convert(Decimal(15,2),Case When Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))>0 Then Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) Else 0 End) as Expense,Convert(Decimal(15,2),Case When Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))<0 Then -Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) Else 0 End) as Income" &
            " From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where (M.AccountType In (9,10) Or M.AccountType>100) And L.Date Between '#fromdate#' And '#todate#' Group By M.Name,M.AccountType Union All Select 0,0,'OPENING STOCK'," & STKVAL.Replace("#ON#", "<'#fromdate#'") & ",0 Union All Select 2,0,'CLOSING STOCK',0," & STKVAL.Replace("#ON#", "<='#todate#'") & ") T Order By SNo,AccountType,Particulars",
            DATES, "1,2~1,2" & P, "Profit and Loss From #fromdate# To #todate#")
        ' STKVAL is filled with <='#todate#'. Closing stock is added as a positive balance, shown
        ' under Assets. Its negative is added to PROFIT AND LOSS, so stock worth 50000 raises
        ' Assets by 50000 and moves the PROFIT AND LOSS balance 50000 toward Liabilities. Groups
        ' netting to zero are dropped by the Having.
        RqSet(AC_BALANCE_SHEET, "Select [Group],Case When Sum(Bal)<0 Then -Sum(Bal) Else 0 End as Liabilities,Case When Sum(Bal)>0 Then Sum(Bal) Else 0 End as Assets From (Select " & PLGROUP & " as [Group],Convert(Decimal(15,2),Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))) as Bal From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID" &
            " Where L.Date<='#todate#' Group By " & PLGROUP & " Union All Select 'CLOSING STOCK'," & STKVAL.Replace("#ON#", "<='#todate#'") & " Union All Select 'PROFIT AND LOSS',-" & STKVAL.Replace("#ON#", "<='#todate#'") & ") T Group By [Group] Having Sum(Bal)<>0 Order By [Group]", ASON, "1,2~1,2" & P, "Balance Sheet As On #todate#")

        '------------------------------------------------------------------ Account details / entries
        Dim ACCDET As String = "Select M.Name,IsNull(M.FullName,'') as FullName,IsNull(M.Parent,'') as [Group],IsNull(M.Address1,'') as Address,IsNull(M.Street,'') as Street,IsNull(M.City,'') as City,IsNull(M.Phone1,'') as Phone1,IsNull(M.Phone2,'') as Phone2,IsNull(M.RegisterNo,'') as GSTNo," &
            "Convert(Decimal(15,2),IsNull((Select Sum(IsNull(Debit,0)-IsNull(Credit,0)) From S_B_Accountledger Where AccountID=M.ID),0)) as Balance From Master_Account M Where IsNull(M.IsGroup,0)=0 And M.Name Like '%#textname1#%' And M.City Like '%#textname2#%' And "
        ' Name and City are free text used inside Like '%...%'. An empty box becomes '%%' and does
        ' not narrow the list by that field.
        Dim DETOPT As String = NODATE & vbCr & RqLine("textname1", "Name") & vbCr & RqLine("textname2", "City")
        ' ACCDET ends with "And ", so each caller appends its AccountType condition and Order By.
        ' Balance is column 9, the only one right-aligned and totalled.
        RqSet(AC_CUSTOMER_DETAILS, ACCDET & "M.AccountType=3 Order By M.Name", DETOPT, "9~9" & L, "Customer Details")
        RqSet(AC_SUPPLIER_DETAILS, ACCDET & "M.AccountType=4 Order By M.Name", DETOPT, "9~9" & L, "Supplier Details")
        ' Customers and suppliers (3, 4) and voucher-type accounts (101 and above) are left out.
        ' OpeningDr and OpeningCr show the stored Debit_OLD and Credit_OLD.
        RqSet(AC_GENERAL_ACCOUNTS, "Select M.Name,IsNull(M.Parent,'') as [Group],IsNull(M.AccountType,0) as AccountType,Convert(Decimal(15,2),IsNull(M.Debit_OLD,0)) as OpeningDr,Convert(Decimal(15,2),IsNull(M.Credit_OLD,0)) as OpeningCr," &
            "Convert(Decimal(15,2),IsNull((Select Sum(IsNull(Debit,0)-IsNull(Credit,0)) From S_B_Accountledger Where AccountID=M.ID),0)) as Balance From Master_Account M Where IsNull(M.IsGroup,0)=0 And IsNull(M.AccountType,0) Not In (3,4) And IsNull(M.AccountType,0)<101 And M.Name Like '%#textname1#%' Order By M.Parent,M.Name",
            NODATE & vbCr & RqLine("textname1", "Name"), "3,4,5~3,4,5" & P, "General Accounts")
        ' An empty textname3 shows every entry type. Otherwise C.Type must equal the typed text
        ' exactly.
        RqSet(AC_ENTRY_SUMMARY, "Select C.VNo,Convert(Varchar(10),C.Date,103) as Date,IsNull(C.Type,'') as Type," & RqAN("C.Account") & " as Account," & RqAN("C.Contra") & " as Contra,Convert(Decimal(15,2),IsNull(C.Debit,0)) as Debit,Convert(Decimal(15,2),IsNull(C.Credit,0)) as Credit,IsNull(C.Remarks,'') as Remarks" &
            " From Cash_Header C Where C.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "C.Account") & " And ('#textname3#'='' Or C.Type='#textname3#') Order By C.Date,C.VNo",
            DATES & vbCr & RqLine("textname1", "Account", ANYACC) & vbCr & RqLine("textname3", "Type"), "5,6~5,6" & P, "Entry Summary From #fromdate# To #todate#")
        ' This is the line-level view of the entry summary, read from Cash_Body. Product uses
        ' IsNull, so lines without a product show an empty name.
        RqSet(AC_ENTRY_DETAILED, "Select C.VNo,Convert(Varchar(10),C.Date,103) as Date,IsNull(C.Type,'') as Type," & RqAN("C.Account") & " as Account," & RqAN("C.Contra") & " as Contra,IsNull(" & RqPN("C.Product") & ",'') as Product,Convert(Decimal(15,3),IsNull(C.Weight,0)) as Weight," &
            "Convert(Decimal(15,2),IsNull(C.Debit,0)) as Debit,Convert(Decimal(15,2),IsNull(C.Credit,0)) as Credit,IsNull(C.Comment1,'') as Narration From Cash_Body C Where C.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "C.Account") & " And ('#textname3#'='' Or C.Type='#textname3#') Order By C.Date,C.VNo",
            DATES & vbCr & RqLine("textname1", "Account", ANYACC) & vbCr & RqLine("textname3", "Type"), "6,7,8~6.0,7,8" & L, "Entry Detailed From #fromdate# To #todate#")
        ' Production lines and raw material lines are stacked with Union All and tagged by Type.
        ' There is no Order By, so their order is left to the server.
        RqSet(AC_PRODUCTPROCESS, "Select Convert(Varchar(10),H.Date,103) as Date,H.VNo,'PRODUCTION' as Type," & RqPN("B.Product") & " as Product,Convert(Decimal(15,3),IsNull(B.Quantity,0)) as Qty,Convert(Decimal(15,3),IsNull(B.Weight,0)) as Weight From Production_Body B Inner Join Production_Header H On H.VNo=B.VNo Where H.Date Between '#fromdate#' And '#todate#'" &
            " Union All Select Convert(Varchar(10),H.Date,103),H.VNo,'RAWMATERIAL'," & RqPN("B.Product") & ",Convert(Decimal(15,3),IsNull(B.Quantity,0)),Convert(Decimal(15,3),IsNull(B.Weight,0)) From RawMaterial_Body B Inner Join RawMaterial_Header H On H.VNo=B.VNo Where H.Date Between '#fromdate#' And '#todate#'",
            DATES, "4,5~4.0,5.0" & P, "Product Process From #fromdate# To #todate#")

        '------------------------------------------------------------------ Stock
        Dim TS As String = " From Torlarel_stock T Where 1=1 #Location# #Narration# And " & RqPrdF(2, "T.Product") & " And ('#textname1#'='' Or (Select Parent From Master_Product Where ID=T.Product)='#textname1#')"
        ' TS filters product through textname2 and group through textname1. The options also offer
        ' Narration (textname5) and Location (textname6) for the #Narration# and #Location# tokens
        ' left in TS.
        Dim STKOPT As String = NODATE & vbCr & RqLine("textname1", "Group", PGROUP) & vbCr & RqLine("textname2", "Product", PROD) & vbCr & RqLine("textname5", "Narration") & vbCr & RqLine("textname6", "Location", LOCN)
        ' The Having drops products whose pieces and weight both net to zero. Pcs is shown with no
        ' decimals.
        RqSet(PR_STOCK_SUMMARY, "Select " & RqPGroupOf("T.Product") & " as [Group]," & RqPN("T.Product") & " as Product,Convert(Decimal(15,0),Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))) as Pcs,Convert(Decimal(15,3),Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))) as Weight" & TS &
            " Group By T.Product Having Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))<>0 Or Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))<>0 Order By 1,2", STKOPT, "2,3~2,3.0" & P, "Stock Summary #textname1# #textname2#")
        ' #Location#/#Narration# are filled only for PR_STOCK_SUMMARY; the detailed report filters by name here.
        Dim TS2 As String = TS.Replace("#Location#", "And ('#textname6#'='' Or (Select Location From Master_BatchList Where ID=T.BatchNo) In (Select ID From Master_Location Where Name='#textname6#'))").Replace("#Narration#", "")
        ' This is grouped by product and tag, so each tag still in stock gets its own row. TagNo
        ' and Purity are looked up through the BatchNo ID.
        RqSet(PR_STOCK_DETAILED, "Select " & RqPGroupOf("T.Product") & " as [Group]," & RqPN("T.Product") & " as Product,IsNull((Select BatchNo From Master_BatchList Where ID=T.BatchNo),'') as TagNo,IsNull((Select Name From Master_Group Where ID=(Select Purity From Master_BatchList Where ID=T.BatchNo)),'') as Purity," &
            "Convert(Decimal(15,0),Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))) as Pcs,Convert(Decimal(15,3),Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))) as Weight" & TS2 & " Group By T.Product,T.BatchNo Having Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))<>0 Or Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))<>0 Order By 1,2,3",
            NODATE & vbCr & RqLine("textname1", "Group", PGROUP) & vbCr & RqLine("textname2", "Product", PROD) & vbCr & RqLine("textname6", "Location", LOCN), "4,5~4,5.0" & P, "Stock Detailed #textname1# #textname2#")
        ' TAGQ ends with the product filter, so callers append further conditions starting with
        ' And. Columns: TagNo 0, Date 1, LotNo 2, Product 3, Purity 4, Pcs 5, Weight 6, LessWeight
        ' 7, NetWeight 8, Wastages 9, MC 10, Location 11.
        Dim TAGQ As String = "Select B.BatchNo as TagNo,Convert(Varchar(10),B.BatchDate,103) as Date,IsNull(B.LotNo,'') as LotNo," & RqPN("B.Product") & " as Product,IsNull((Select Name From Master_Group Where ID=B.Purity),'') as Purity,Convert(Decimal(15,0),IsNull(B.OpeningStock,0)) as Pcs,Convert(Decimal(15,3),IsNull(B.BWeight,0)) as Weight," &
            "Convert(Decimal(15,3),IsNull(B.LessWeight,0)) as LessWeight,Convert(Decimal(15,3),IsNull(B.NetWeight,0)) as NetWeight,Convert(Decimal(15,3),IsNull(B.Wastages,0)) as Wastages,Convert(Decimal(15,2),IsNull(B.MakingCharge,0)) as MC,IsNull((Select Name From Master_Location Where ID=B.Location),'') as Location From Master_BatchList B Where " & RqPrdF(2, "B.Product")
        ' Only tags whose Torlarel_stock pieces or weight still net to non-zero are listed. The
        ' tag number matches anywhere with Like.
        RqSet(PR_STOCK_TAG_INFO, TAGQ & " And B.BatchNo Like '%#textname1#%' And B.ID In (Select BatchNo From Torlarel_stock Group By BatchNo Having Sum(IsNull(RQty,0)-IsNull(IQty,0))<>0 Or Sum(IsNull(RWt,0)-IsNull(IWt,0))<>0) Order By B.BatchNo",
            NODATE & vbCr & RqLine("textname1", "Tag No") & vbCr & RqLine("textname2", "Product", PROD), "5,6,7,8,9,10~5,6.0,7.0,8.0" & L, "Stock Tag Info #textname2#")
        ' This lists every tag dated in the period, whether or not it is still in stock.
        RqSet(PR_TAGDETAILED, TAGQ & " And B.BatchDate Between '#fromdate#' And '#todate#' Order By B.BatchDate,B.BatchNo", DATES & vbCr & RqLine("textname2", "Product", PROD), "5,6,7,8,9,10~5,6.0,7.0,8.0" & L, "Tag Detailed From #fromdate# To #todate#")
        ' This gives one row per product with its tag count and the tags' stored pieces and
        ' weights.
        RqSet(PR_TAGSUMMARY, "Select " & RqPN("B.Product") & " as Product,Count(*) as Tags,Convert(Decimal(15,0),Sum(IsNull(B.OpeningStock,0))) as Pcs,Convert(Decimal(15,3),Sum(IsNull(B.BWeight,0))) as Weight,Convert(Decimal(15,3),Sum(IsNull(B.NetWeight,0))) as NetWeight From Master_BatchList B Where B.BatchDate Between '#fromdate#' And '#todate#' And " & RqPrdF(2, "B.Product") &
            " Group By B.Product Order By 1", DATES & vbCr & RqLine("textname2", "Product", PROD), "1,2,3,4~1,2,3.0,4.0" & P, "Tag Summary From #fromdate# To #todate#")
        ' LOT carries its own From and Where, so it is appended after a column list. The lot
        ' number matches anywhere with Like.
        Dim LOT As String = "From Master_LotEntry E Where E.Date Between '#fromdate#' And '#todate#' And E.LotNo Like '%#textname1#%'"
        ' LOTCOLS ends with a comma, so the caller adds the last columns. TagPcs and TagWeight sum
        ' the tags carrying the same LotNo.
        Dim LOTCOLS As String = "E.LotNo,Convert(Varchar(10),E.Date,103) as Date," & RqAN("E.Designer") & " as Designer,IsNull(" & RqPN("E.ProductName") & ",'') as Product,Convert(Decimal(15,0),IsNull(E.Pcs,0)) as Pcs,Convert(Decimal(15,3),IsNull(E.GrsWeight,0)) as Weight," &
            "Convert(Decimal(15,0),IsNull((Select Sum(IsNull(OpeningStock,0)) From Master_BatchList Where LotNo=E.LotNo),0)) as TagPcs,Convert(Decimal(15,3),IsNull((Select Sum(IsNull(BWeight,0)) From Master_BatchList Where LotNo=E.LotNo),0)) as TagWeight,"
        ' BalanceWeight is the lot's gross weight less its tagged weight, so a 100 g lot with 70 g
        ' tagged leaves 30.
        RqSet(PR_LOTDETAILED, "Select " & LOTCOLS & "Convert(Decimal(15,3),IsNull(E.GrsWeight,0)-IsNull((Select Sum(IsNull(BWeight,0)) From Master_BatchList Where LotNo=E.LotNo),0)) as BalanceWeight,IsNull(Convert(nvarchar(20),E.Status),'') as Status " & LOT & " Order By E.Date,E.LotNo",
            DATES & vbCr & RqLine("textname1", "Lot No"), "4,5,6,7,8~4,5.0,6,7.0,8.0" & L, "Lot Detailed From #fromdate# To #todate#")
        ' Any status other than COMPLETED counts as pending, and a null status counts as pending
        ' through IsNull.
        RqSet(PR_LOTPENDING, "Select " & LOTCOLS & "Convert(Decimal(15,3),IsNull(E.GrsWeight,0)-IsNull((Select Sum(IsNull(BWeight,0)) From Master_BatchList Where LotNo=E.LotNo),0)) as BalanceWeight " & LOT & " And IsNull(Convert(nvarchar(20),E.Status),'')<>'COMPLETED' Order By E.Date,E.LotNo",
            DATES & vbCr & RqLine("textname1", "Lot No"), "4,5,6,7,8~4,5.0,6,7.0,8.0" & L, "Lot Pending From #fromdate# To #todate#")
        ' This gives one row per designer, with lot count, pieces and gross weight.
        RqSet(PR_LOTSUMMARY, "Select " & RqAN("E.Designer") & " as Designer,Count(*) as Lots,Convert(Decimal(15,0),Sum(IsNull(E.Pcs,0))) as Pcs,Convert(Decimal(15,3),Sum(IsNull(E.GrsWeight,0))) as Weight " & LOT & " Group By E.Designer Order By 1",
            DATES & vbCr & RqLine("textname1", "Lot No"), "1,2,3~1,2,3.0" & P, "Lot Summary From #fromdate# To #todate#")
        ' Convert(Date, X.Date) drops the time, so a transfer made during the to date still falls
        ' inside Between. A date-only '#todate#' otherwise means that day's midnight.
        RqSet(PR_LOCATIONTRANSFER, "Select Convert(Varchar(10),X.Date,103) as Date,IsNull((Select BatchNo From Master_BatchList Where ID=X.BatchNo),'') as TagNo," & RqPN("X.Product") & " as Product,(Select Name From Master_Location Where ID=X.LocationFrom) as FromLocation,(Select Name From Master_Location Where ID=X.LocationTo) as ToLocation," &
            "Convert(Decimal(15,2),IsNull(X.Qty,0)) as Qty,Convert(Decimal(15,3),IsNull(X.Weight,0)) as Weight From Location_Transfer X Where Convert(Date,X.Date) Between '#fromdate#' And '#todate#' Order By X.Date",
            DATES, "5,6~5,6.0" & P, "Location Transfer From #fromdate# To #todate#")
        ' Physical stock entries are filtered by product in textname2 and by header date.
        RqSet(PR_PHYSICALSTOCK_INFO, "Select H.VNo,Convert(Varchar(10),H.Date,103) as Date," & RqPN("B.Product") & " as Product,IsNull((Select BatchNo From Master_BatchList Where ID=B.BatchNo),'') as TagNo,Convert(Decimal(15,3),IsNull(B.Quantity,0)) as Qty,Convert(Decimal(15,3),IsNull(B.Weight,0)) as Weight" &
            " From PhysicalStock_Body B Inner Join PhysicalStock_Header H On H.VNo=B.VNo Where H.Date Between '#fromdate#' And '#todate#' And " & RqPrdF(2, "B.Product") & " Order By H.Date,H.VNo", DATES & vbCr & RqLine("textname2", "Product", PROD), "4,5~4.0,5.0" & P, "Physical Stock From #fromdate# To #todate#")

        ' Stock valuation: tags at their purchase rate, products at their opening cost / average cost.
        RqSet(PR_CLOSING_STOCKVALUE, "Select B.BatchNo as TagNo," & RqPN("B.Product") & " as Product,Convert(Decimal(15,0),Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))) as Pcs,Convert(Decimal(15,3),Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))) as Weight,Convert(Decimal(15,2),IsNull(B.PurchaseRate,0)) as Rate," &
            "Convert(Decimal(15,2),Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))*IsNull(B.PurchaseRate,0)) as Value From Torlarel_stock T Inner Join Master_BatchList B On B.ID=T.BatchNo Where " & RqPrdF(2, "T.Product") & " Group By B.BatchNo,B.Product,B.PurchaseRate Having Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))<>0 Or Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))<>0 Order By 2,1",
            NODATE & vbCr & RqLine("textname2", "Product", PROD), "2,3,4,5~2,3.0,5" & P, "Closing Tag Value")
        ' This uses the product master's stored opening fields. Value is weight times OpeningCost,
        ' or pieces when weight is 0: 2 pieces at 1500 give 3000.
        RqSet(PR_OPENING_BOOKVALUE, "Select IsNull(P.Parent,'') as [Group],P.Name as Product,Convert(Decimal(15,3),IsNull(P.OpeningStock,0)) as Qty,Convert(Decimal(15,3),IsNull(P.OpeningWeight,0)) as Weight,Convert(Decimal(15,2),IsNull(P.OpeningCost,0)) as Rate," &
            "Convert(Decimal(15,2),Case When IsNull(P.OpeningWeight,0)<>0 Then P.OpeningWeight Else IsNull(P.OpeningStock,0) End*IsNull(P.OpeningCost,0)) as Value From Master_Product P Where IsNull(P.IsGroup,0)=0 And (IsNull(P.OpeningStock,0)<>0 Or IsNull(P.OpeningWeight,0)<>0) And ('#textname1#'='' Or P.Parent='#textname1#') Order By 1,2",
            NODATE & vbCr & RqLine("textname1", "Group", PGROUP), "2,3,4,5~2.0,3.0,5" & P, "Opening Book Value")
        ' PCOST is a product's total purchase Taxable divided by its total weight, or pieces for
        ' lines with no weight. Lines of 60000 for 10 g and 30000 for 5 g give 6000. NullIf turns
        ' a zero divisor into NULL, which IsNull turns into 0. PCOST reads T.Product, so it needs
        ' the alias T.
        RqSet(PR_CLOSING_BOOKVALUE, "Select " & RqPGroupOf("T.Product") & " as [Group]," & RqPN("T.Product") & " as Product,Convert(Decimal(15,3),Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))) as Qty,Convert(Decimal(15,3),Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))) as Weight,Convert(Decimal(15,2)," & PCOST & ") as Rate," &
            "Convert(Decimal(15,2),Case When Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))<>0 Then Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0)) Else Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0)) End*" & PCOST & ") as Value From Torlarel_stock T Where ('#textname1#'='' Or (Select Parent From Master_Product Where ID=T.Product)='#textname1#')" &
            " Group By T.Product Having Sum(IsNull(T.RWt,0)-IsNull(T.IWt,0))<>0 Or Sum(IsNull(T.RQty,0)-IsNull(T.IQty,0))<>0 Order By 1,2", NODATE & vbCr & RqLine("textname1", "Group", PGROUP), "2,3,4,5~2.0,3.0,5" & P, "Closing Book Value")

        ' Dated stock: opening (before the from date), receipts, issues and closing per product.
        Dim MVF As String = " Where " & RqPrdF(2, "MV.Product") & " And ('#textname1#'='' Or (Select Parent From Master_Product Where ID=MV.Product)='#textname1#')"
        ' One pass over MV up to the to date splits opening from the period. Received 10 g before
        ' the from date, then 4 g received and 3 g issued within it, gives OpWeight 10, RecWeight
        ' 4, IssWeight 3, ClWeight 11.
        Dim MVSUM As String = "Convert(Decimal(15,3),Sum(Case When MV.Date<'#fromdate#' Then MV.RQty-MV.IQty Else 0 End)) as OpQty,Convert(Decimal(15,3),Sum(Case When MV.Date<'#fromdate#' Then MV.RWt-MV.IWt Else 0 End)) as OpWeight," &
            "Convert(Decimal(15,3),Sum(Case When MV.Date>='#fromdate#' Then MV.RQty Else 0 End)) as RecQty,Convert(Decimal(15,3),Sum(Case When MV.Date>='#fromdate#' Then MV.RWt Else 0 End)) as RecWeight,Convert(Decimal(15,3),Sum(Case When MV.Date>='#fromdate#' Then MV.IQty Else 0 End)) as IssQty," &
            "Convert(Decimal(15,3),Sum(Case When MV.Date>='#fromdate#' Then MV.IWt Else 0 End)) as IssWeight,Convert(Decimal(15,3),Sum(MV.RQty-MV.IQty)) as ClQty,Convert(Decimal(15,3),Sum(MV.RWt-MV.IWt)) as ClWeight From " & MV & MVF & " And MV.Date<='#todate#'"
        ' Group goes in textname1 and product in textname2, the two conditions built into MVF.
        Dim MVOPT As String = DATES & vbCr & RqLine("textname1", "Group", PGROUP) & vbCr & RqLine("textname2", "Product", PROD)
        ' Columns: Group 0, Product 1, then the eight quantity and weight columns at 2 to 9, all
        ' right-aligned and totalled.
        RqSet(PR_STOCK_INFO, "Select " & RqPGroupOf("MV.Product") & " as [Group]," & RqPN("MV.Product") & " as Product," & MVSUM & " Group By MV.Product Order By 1,2", MVOPT, "2,3,4,5,6,7,8,9~2.0,3.0,4.0,5.0,6.0,7.0,8.0,9.0" & L, "Stock Abstract From #fromdate# To #todate#")
        ' With no group column, the eight MVSUM columns sit at 1 to 8.
        RqSet(PR_BOOKSTOCKSUMMARY, "Select " & RqPN("MV.Product") & " as Product," & MVSUM & " Group By MV.Product Order By 1", MVOPT, "1,2,3,4,5,6,7,8~1.0,2.0,3.0,4.0,5.0,6.0,7.0,8.0" & L, "Book Stock Summary From #fromdate# To #todate#")
        ' This groups by product group only, so each group's products are added into one row.
        RqSet(PR_BOOK_STOCK, "Select " & RqPGroupOf("MV.Product") & " as [Group]," & MVSUM & " Group By " & RqPGroupOf("MV.Product") & " Order By 1", MVOPT, "1,2,3,4,5,6,7,8~1.0,2.0,3.0,4.0,5.0,6.0,7.0,8.0" & L, "Book Stock From #fromdate# To #todate#")
        ' Stock ledger: GridAdjust runs columns 10 (pieces) and 13 (weight) down the rows.
        RqSet(PR_STOCK_LEDGER, "Select Date,VNo,Type,Account,Product,TagNo,Location,RecQty,IssQty,Remarks,Qty,RecWeight,IssWeight,Weight From (Select 0 as BreakID,Null as SDate,'' as Date,'' as VNo,'OPENING' as Type,'' as Account,'' as Product,'' as TagNo,'' as Location,Convert(Decimal(15,3),0) as RecQty,Convert(Decimal(15,3),0) as IssQty,'' as Remarks," &
            "Convert(Decimal(15,3),IsNull(Sum(MV.RQty-MV.IQty),0)) as Qty,Convert(Decimal(15,3),0) as RecWeight,Convert(Decimal(15,3),0) as IssWeight,Convert(Decimal(15,3),IsNull(Sum(MV.RWt-MV.IWt),0)) as Weight From " & MV & MVF & " And MV.Date<'#fromdate#'" &
            " Union All Select 1,MV.Date,Convert(Varchar(10),MV.Date,103),MV.VNo,MV.Type," & RqAN("MV.Account") & "," & RqPN("MV.Product") & ",IsNull((Select BatchNo From Master_BatchList Where ID=MV.BatchNo),''),IsNull((Select Name From Master_Location Where ID=(Select Location From Master_BatchList Where ID=MV.BatchNo)),'')," &
            "Convert(Decimal(15,3),MV.RQty),Convert(Decimal(15,3),MV.IQty),'',Convert(Decimal(15,3),MV.RQty-MV.IQty),Convert(Decimal(15,3),MV.RWt),Convert(Decimal(15,3),MV.IWt),Convert(Decimal(15,3),MV.RWt-MV.IWt) From " & MV & MVF & " And MV.Date Between '#fromdate#' And '#todate#') T Order By BreakID,SDate,VNo",
            MVOPT, "7,8,10,11,12,13~7.0,8.0,11.0,12.0" & L, "Stock Ledger #textname2# From #fromdate# To #todate#")
        ' This lists the period's movements without opening or running columns, unlike the stock
        ' ledger.
        RqSet(PR_BOOKSTOCKLEDGER, "Select Convert(Varchar(10),MV.Date,103) as Date,MV.VNo,MV.Type," & RqAN("MV.Account") & " as Account," & RqPN("MV.Product") & " as Product,Convert(Decimal(15,3),MV.RQty) as RecQty,Convert(Decimal(15,3),MV.RWt) as RecWeight,Convert(Decimal(15,3),MV.IQty) as IssQty,Convert(Decimal(15,3),MV.IWt) as IssWeight From " & MV & MVF &
            " And MV.Date Between '#fromdate#' And '#todate#' Order By MV.Date,MV.VNo", MVOPT, "5,6,7,8~5.0,6.0,7.0,8.0" & L, "Book Stock Ledger #textname2# From #fromdate# To #todate#")
        ' This is sorted by date, then movement type, then voucher, so the same day's receipts and
        ' issues sit in separate blocks.
        RqSet(PR_Stock_DayBook, "Select Convert(Varchar(10),MV.Date,103) as Date,MV.VNo,MV.Type," & RqAN("MV.Account") & " as Account," & RqPN("MV.Product") & " as Product,IsNull((Select BatchNo From Master_BatchList Where ID=MV.BatchNo),'') as TagNo,Convert(Decimal(15,3),MV.RQty) as RecQty,Convert(Decimal(15,3),MV.RWt) as RecWeight,Convert(Decimal(15,3),MV.IQty) as IssQty,Convert(Decimal(15,3),MV.IWt) as IssWeight From " & MV & MVF &
            " And MV.Date Between '#fromdate#' And '#todate#' Order By MV.Date,MV.Type,MV.VNo", MVOPT, "6,7,8,9~6.0,7.0,8.0,9.0" & L, "Stock Day Book From #fromdate# To #todate#")
        ' Transaction reports are grouped by column 0 (the transaction type) in GridAdjust.
        RqSet(PR_TRANS_DETAILED, "Select MV.Type,Convert(Varchar(10),MV.Date,103) as Date,MV.VNo," & RqAN("MV.Account") & " as Account," & RqPN("MV.Product") & " as Product,Convert(Decimal(15,3),MV.RQty+MV.IQty) as Qty,Convert(Decimal(15,3),MV.RWt+MV.IWt) as Weight From " & MV & MVF &
            " And MV.Date Between '#fromdate#' And '#todate#' Order By MV.Type,MV.Date,MV.VNo", MVOPT, "5,6~5.0,6.0" & P, "Transactions From #fromdate# To #todate#")
        ' Each MV row fills only its receipt or its issue side, so RQty+IQty is simply the row's
        ' quantity. A sales row, with RQty 0, adds its issued pieces.
        RqSet(PR_TRANS_PRODUCT_SUMMARY, "Select MV.Type," & RqPN("MV.Product") & " as Product,Convert(Decimal(15,3),Sum(MV.RQty+MV.IQty)) as Qty,Convert(Decimal(15,3),Sum(MV.RWt+MV.IWt)) as Weight From " & MV & MVF &
            " And MV.Date Between '#fromdate#' And '#todate#' Group By MV.Type,MV.Product Order By 1,2", MVOPT, "2,3~2.0,3.0" & P, "Transaction Product Summary From #fromdate# To #todate#")

        '------------------------------------------------------------------ Chits
        Dim CHOPT As String = DATES & vbCr & RqLine("textname1", "Chit Group", CGROUP)
        ' #COL# is replaced in each query by the column holding the chit group ID: C.ChitGroupID,
        ' M.ChitGroup or R.ChitGroup.
        Dim CGF As String = "('#textname1#'='' Or #COL# In (Select ID From ChitGroup Where Name='#textname1#'))"
        ' Chit ledger: GridAdjust runs column 8 (paid) down the rows.
        RqSet(CH_CHITLEDGER, "Select Convert(Varchar(10),A.Date,103) as Date,A.VNo,A.Type,A.ChitNo,A.Chitgroup,A.Account,Convert(Decimal(15,2),IsNull(A.Debit,0)) as ChitValue,Convert(Decimal(15,2),IsNull(A.Due,0)) as Due,Convert(Decimal(15,2),IsNull(A.Credit,0)) as Paid,IsNull(Convert(nvarchar(20),A.DueNo),'') as DueNo From Chit_AccountLedger A" &
            " Where (A.ChitNo='#textname2#' Or ('#textname2#'='' And A.Account='#textname3#')) Order By A.ChitNo,A.Sn,A.Date", NODATE & vbCr & RqLine("textname2", "Chit No", CHITNO) & vbCr & RqLine("textname3", "Member", CUST), "6,7,8~" & P, "Chit Ledger #textname2# #textname3#")
        ' This sums Chitsummary rows per date. [Add] is bracketed because ADD is a reserved word.
        RqSet(CH_CHITSUMMARY, "Select Convert(Varchar(10),S.Date,103) as Date,Sum(IsNull(S.Receiptno,0)) as Receipts,Sum(IsNull(S.Bookno,0)) as Books,Sum(IsNull(S.Releaseno,0)) as Releases,Convert(Decimal(15,2),Sum(IsNull(S.Receipt,0))) as Receipt,Convert(Decimal(15,2),Sum(IsNull(S.Payment,0))) as Payment," &
            "Convert(Decimal(15,2),Sum(IsNull(S.[Add],0))) as [Add],Convert(Decimal(15,2),Sum(IsNull(S.Less,0))) as Less,Convert(Decimal(15,2),Sum(IsNull(S.Paid,0))) as Paid From Chitsummary S Where S.Date Between '#fromdate#' And '#todate#' Group By S.Date Order By S.Date",
            DATES, "1,2,3,4,5,6,7,8~1,2,3,4,5,6,7,8" & L, "Chit Summary From #fromdate# To #todate#")
        ' CHB ends with a comma and fills columns 0 to 4: Date, VNo, ChitGroup, ChitNo, Member.
        Dim CHB As String = "Select Convert(Varchar(10),C.Date,103) as Date,C.VNo,(Select Name From ChitGroup Where ID=C.ChitGroupID) as ChitGroup,(Select ChitNo From Chitmembers Where ID=C.ChitMemberID) as ChitNo," & RqAN("C.Account") & " as Member,"
        ' Receipts are Cash_Body rows whose VNo starts with CRV. After the CHB columns come DueNo
        ' 5, Gold 6 and Amount 7.
        RqSet(CH_CHITRECEIPTS, CHB & "IsNull((Select Convert(nvarchar(20),SNo) From ChitReceipt Where ID=C.ChitReceiptID),'') as DueNo,Convert(Decimal(15,3),IsNull(C.GoldGain,0)) as Gold,Convert(Decimal(15,2),IsNull(C.Credit,0)) as Amount From Cash_Body C Where C.VNo Like 'CRV%' And C.Date Between '#fromdate#' And '#todate#' And " & CGF.Replace("#COL#", "C.ChitGroupID") & " Order By C.Date,C.VNo",
            CHOPT, "6,7~6.0,7" & P, "Chit Receipts From #fromdate# To #todate#")
        ' Payments are rows whose VNo starts with CP. Paid is Debit less Charges, so 10000 with
        ' 200 charges pays 9800.
        RqSet(CH_CHITPAYMENTS, CHB & "Convert(Decimal(15,2),IsNull(C.Debit,0)) as Amount,Convert(Decimal(15,2),IsNull(C.Charges,0)) as Charges,Convert(Decimal(15,2),IsNull(C.Debit,0)-IsNull(C.Charges,0)) as Paid From Cash_Body C Where C.VNo Like 'CP%' And C.Date Between '#fromdate#' And '#todate#' And " & CGF.Replace("#COL#", "C.ChitGroupID") & " Order By C.Date,C.VNo",
            CHOPT, "5,6,7~5,6,7" & P, "Chit Payments From #fromdate# To #todate#")
        ' Per date, Net is CRV credits minus CP debits, so receipts of 5000 and payments of 2000
        ' give 3000.
        RqSet(CH_CHITNETRECEIPT, "Select Convert(Varchar(10),C.Date,103) as Date,Convert(Decimal(15,2),Sum(Case When C.VNo Like 'CRV%' Then IsNull(C.Credit,0) Else 0 End)) as Receipts,Convert(Decimal(15,2),Sum(Case When C.VNo Like 'CP%' Then IsNull(C.Debit,0) Else 0 End)) as Payments," &
            "Convert(Decimal(15,2),Sum(Case When C.VNo Like 'CRV%' Then IsNull(C.Credit,0) Else 0 End)-Sum(Case When C.VNo Like 'CP%' Then IsNull(C.Debit,0) Else 0 End)) as Net From Cash_Body C Where (C.VNo Like 'CRV%' Or C.VNo Like 'CP%') And C.Date Between '#fromdate#' And '#todate#' And " & CGF.Replace("#COL#", "C.ChitGroupID") & " Group By C.Date Order By C.Date",
            CHOPT, "1,2,3~1,2,3" & P, "Chit Net Receipt From #fromdate# To #todate#")
        ' Receipts and payments are limited to the period, but Members counts every member of the
        ' group.
        RqSet(CH_CHITGROUPRECEIPTS, "Select G.Name as ChitGroup,IsNull(G.Scheme,'') as Scheme,(Select Count(*) From Chitmembers Where ChitGroup=G.ID) as Members,Convert(Decimal(15,2),IsNull((Select Sum(IsNull(Credit,0)) From Cash_Body Where VNo Like 'CRV%' And ChitGroupID=G.ID And Date Between '#fromdate#' And '#todate#'),0)) as Receipts," &
            "Convert(Decimal(15,2),IsNull((Select Sum(IsNull(Debit,0)) From Cash_Body Where VNo Like 'CP%' And ChitGroupID=G.ID And Date Between '#fromdate#' And '#todate#'),0)) as Payments From ChitGroup G Where ('#textname1#'='' Or G.Name='#textname1#') Order By G.Name",
            CHOPT, "2,3,4~2,3,4" & P, "Chit Group Receipts From #fromdate# To #todate#")
        ' CMB ends with a comma. Its columns are ChitNo, ChitGroup, Member, Phone, Date and
        ' Maturity at 0 to 5.
        Dim CMB As String = "Select M.ChitNo,(Select Name From ChitGroup Where ID=M.ChitGroup) as ChitGroup," & RqAN("M.AccountID") & " as Member,(Select Phone1 From Master_Account Where ID=M.AccountID) as Phone,Convert(Varchar(10),M.Date,103) as Date,Convert(Varchar(10),M.MaturityDate,103) as Maturity,"
        ' PAIDQ adds Paid and OpeningReceipt over all of the member's ChitReceipt rows.
        Dim PAIDQ As String = "IsNull((Select Sum(IsNull(Paid,0)+IsNull(OpeningReceipt,0)) From ChitReceipt Where ChitMemberID=M.ID),0)"
        ' BALQ is Due less Paid and OpeningReceipt over the same rows. With Due 1000 on each of 3
        ' rows, 2500 paid and 0 opening, it is 500.
        Dim BALQ As String = "IsNull((Select Sum(IsNull(Due,0)-IsNull(Paid,0)-IsNull(OpeningReceipt,0)) From ChitReceipt Where ChitMemberID=M.ID),0)"
        ' CMW supplies the From and the chit group condition. Callers add further conditions
        ' starting with And.
        Dim CMW As String = " From Chitmembers M Where " & CGF.Replace("#COL#", "M.ChitGroup")
        RqSet(CH_CHITDETAILS, CMB & "Convert(Decimal(15,2)," & PAIDQ & ") as Paid,Convert(Decimal(15,2)," & BALQ & ") as Balance,IsNull(M.PaymentVNo,'') as PaymentVNo" & CMW & " Order By 2,M.SNo",
            NODATE & vbCr & RqLine("textname1", "Chit Group", CGROUP), "6,7~6,7" & L, "Chit Details #textname1#")
        ' Layout "0~" right-aligns SNo and totals nothing.
        RqSet(CH_CHITMEMBERS, "Select M.SNo,M.ChitNo,(Select Name From ChitGroup Where ID=M.ChitGroup) as ChitGroup," & RqAN("M.AccountID") & " as Member,(Select Phone1 From Master_Account Where ID=M.AccountID) as Phone,(Select City From Master_Account Where ID=M.AccountID) as City,Convert(Varchar(10),M.Date,103) as Date" & CMW & " Order By 3,M.SNo",
            NODATE & vbCr & RqLine("textname1", "Chit Group", CGROUP), "0~" & P, "Chit Members #textname1#")
        ' Only members with no payment voucher yet whose maturity date has been reached by the to
        ' date are listed.
        RqSet(CH_CHITPAYABLE, CMB & "Convert(Decimal(15,2)," & PAIDQ & ") as Paid" & CMW & " And IsNull(M.PaymentVNo,'')='' And M.MaturityDate<='#todate#' Order By M.MaturityDate",
            ASON & vbCr & RqLine("textname1", "Chit Group", CGROUP), "6~6" & P, "Chit Payable As On #todate#")
        ' BALQ<=0 with at least one ChitReceipt row. The Exists excludes members with no dues at
        ' all, whose BALQ is 0 through IsNull.
        RqSet(CH_CHITFULLPAID, CMB & "Convert(Decimal(15,2)," & PAIDQ & ") as Paid" & CMW & " And " & BALQ & "<=0 And Exists(Select ID From ChitReceipt Where ChitMemberID=M.ID) Order By 2,M.SNo",
            NODATE & vbCr & RqLine("textname1", "Chit Group", CGROUP), "6~6" & P, "Chit Full Paid #textname1#")
        ' This gives one row per due still outstanding whose payment date has been reached by the
        ' to date. The Balance column shows the amount left.
        RqSet(CH_CHITRECEIVABLE, "Select (Select ChitNo From Chitmembers Where ID=R.ChitMemberID) as ChitNo,(Select Name From ChitGroup Where ID=R.ChitGroup) as ChitGroup," & RqAN("R.AccountID") & " as Member,(Select Phone1 From Master_Account Where ID=R.AccountID) as Phone,R.SNo as DueNo,Convert(Varchar(10),R.PaymentDate,103) as DueDate," &
            "Convert(Decimal(15,2),IsNull(R.Due,0)) as Due,Convert(Decimal(15,2),IsNull(R.Paid,0)+IsNull(R.OpeningReceipt,0)) as Paid,Convert(Decimal(15,2),IsNull(R.Due,0)-IsNull(R.Paid,0)-IsNull(R.OpeningReceipt,0)) as Balance From ChitReceipt R Where IsNull(R.Due,0)-IsNull(R.Paid,0)-IsNull(R.OpeningReceipt,0)>0 And R.PaymentDate<='#todate#' And " & CGF.Replace("#COL#", "R.ChitGroup") &
            " Order By 1,R.SNo", ASON & vbCr & RqLine("textname1", "Chit Group", CGROUP), "6,7,8~6,7,8" & L, "Chit Receivable As On #todate#")
        ' Every scheme whose name contains the typed text is listed. The layout totals only
        ' Members (7).
        RqSet(CH_CHITSCHEMES, "Select G.Name,IsNull(G.Scheme,'') as Scheme,IsNull(G.Type,'') as Type,Convert(Varchar(10),G.Date,103) as Date,Convert(Decimal(15,2),IsNull(G.Amount,0)) as Amount,Convert(Decimal(15,2),IsNull(G.Due,0)) as Due,Convert(Decimal(15,0),IsNull(G.Months,0)) as Months,(Select Count(*) From Chitmembers Where ChitGroup=G.ID) as Members,IsNull(Convert(nvarchar(10),G.Status),'') as Status" &
            " From ChitGroup G Where G.Name Like '%#textname1#%' Order By G.Name", NODATE & vbCr & RqLine("textname1", "Chit Group", CGROUP), "4,5,6,7~7" & P, "Chit Schemes")
        ' Only members holding a non-zero gift weight or gift value are listed.
        RqSet(CH_CHITGIFTDETAILS, "Select M.ChitNo,(Select Name From ChitGroup Where ID=M.ChitGroup) as ChitGroup," & RqAN("M.AccountID") & " as Member,(Select Phone1 From Master_Account Where ID=M.AccountID) as Phone,Convert(Decimal(15,3),IsNull(M.Gift,0)) as Gift,Convert(Decimal(15,2),IsNull(M.GiftValue,0)) as GiftValue" & CMW &
            " And (IsNull(M.Gift,0)<>0 Or IsNull(M.GiftValue,0)<>0) Order By 2,M.SNo", NODATE & vbCr & RqLine("textname1", "Chit Group", CGROUP), "4,5~4,5" & P, "Chit Gift Details #textname1#")

        '------------------------------------------------------------------ Pawn broking
        Dim PBOPT As String = DATES & vbCr & RqLine("textname1", "Customer", CUST)
        ' PBCOLS ends with a comma. Its columns are LoanNo 0, Date 1, Customer 2, Phone 3, Weight
        ' 4, NetWeight 5, Amount 6, Interest 7.
        Dim PBCOLS As String = "Select P.LoanNo,Convert(Varchar(10),P.Date,103) as Date," & RqAN("P.Account") & " as Customer,(Select Phone1 From Master_Account Where ID=P.Account) as Phone,Convert(Decimal(15,3),IsNull(P.Weight,0)) as Weight,Convert(Decimal(15,3),IsNull(P.NetWeight,0)) as NetWeight,Convert(Decimal(15,2),IsNull(P.Amount,0)) as Amount,Convert(Decimal(15,2),IsNull(P.Interest,0)) as Interest,"
        ' Loans are filtered by loan date and by customer through textname1.
        Dim PBW As String = " From Pawnbroker P Where P.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "P.Account")
        ' PrincipalPaid 8 and InterestPaid 9 follow, then Status and ClosedDate as text.
        RqSet(PB_LOANSUMMARY, PBCOLS & "Convert(Decimal(15,2),IsNull(P.AmountPaid,0)) as PrincipalPaid,Convert(Decimal(15,2),IsNull(P.InterestPaid,0)) as InterestPaid,IsNull(Convert(nvarchar(20),P.Status),'') as Status,Convert(Varchar(10),P.ClosedDate,103) as ClosedDate" & PBW & " Order By P.Date,P.ID",
            PBOPT, "4,5,6,7,8,9~4.0,5.0,6,8,9" & L, "Loan Summary From #fromdate# To #todate#")
        ' The replaced From left-joins Pawnbroker_Body, giving one row per pawned item with the
        ' loan columns repeated. A loan with no items still gives one row with empty item fields.
        RqSet(PB_LOANDETAILS, PBCOLS & "IsNull(I.Particular,'') as Item,IsNull(I.Qty,0) as Qty,Convert(Decimal(15,3),IsNull(I.Weight,0)) as ItemWeight" & PBW.Replace("From Pawnbroker P", "From Pawnbroker P Left Join Pawnbroker_Body I On I.PBID=P.ID") & " Order By P.Date,P.ID",
            PBOPT, "4,5,6,7,9,10~9,10.0" & L, "Loan Details From #fromdate# To #todate#")
        ' This gives one row per loan status, with count and totals.
        RqSet(PB_LOANFINALSUMMARY, "Select IsNull(Convert(nvarchar(20),P.Status),'') as Status,Count(*) as Loans,Convert(Decimal(15,3),Sum(IsNull(P.NetWeight,0))) as NetWeight,Convert(Decimal(15,2),Sum(IsNull(P.Amount,0))) as Amount,Convert(Decimal(15,2),Sum(IsNull(P.AmountPaid,0))) as PrincipalPaid,Convert(Decimal(15,2),Sum(IsNull(P.InterestPaid,0))) as InterestPaid" &
            PBW & " Group By P.Status Order By 1", PBOPT, "1,2,3,4,5~1,2.0,3,4,5" & P, "Loan Final Summary From #fromdate# To #todate#")
        ' PBC ends with a comma: Date, VNo, LoanNo, Customer.
        Dim PBC As String = "Select Convert(Varchar(10),C.Date,103) as Date,C.VNo,(Select LoanNo From Pawnbroker Where ID=C.PBID) as LoanNo," & RqAN("C.Account") & " as Customer,"
        ' Amount adds Debit and Credit, so the payment counts whichever side it was posted on.
        RqSet(PB_Loanpayment, PBC & "Convert(Decimal(15,2),IsNull(C.Debit,0)+IsNull(C.Credit,0)) as Amount From Cash_Body C Where C.Type='PAWN PAYMENT' And C.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "C.Account") & " Order By C.Date,C.VNo",
            PBOPT, "4~4" & P, "Loan Payments From #fromdate# To #todate#")
        RqSet(PB_LOANRECEIPT, PBC & "Convert(Decimal(15,2),IsNull(C.PrincipalPaid,0)) as Principal,Convert(Decimal(15,2),IsNull(C.InterestPaid,0)) as Interest,Convert(Decimal(15,2),IsNull(C.Discount,0)) as Discount,Convert(Decimal(15,2),IsNull(C.Credit,0)+IsNull(C.Debit,0)) as Amount From Cash_Body C Where C.Type='Pawnreceipt' And C.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "C.Account") & " Order By C.Date,C.VNo",
            PBOPT, "4,5,6,7~4,5,6,7" & P, "Loan Receipts From #fromdate# To #todate#")
        ' Per date, Net adds receipts and subtracts payments, so receipts of 8000 and payments of
        ' 5000 give 3000.
        RqSet(PB_LOANNETRECEIPT, "Select Convert(Varchar(10),C.Date,103) as Date,Convert(Decimal(15,2),Sum(Case When C.Type='Pawnreceipt' Then IsNull(C.Credit,0)+IsNull(C.Debit,0) Else 0 End)) as Receipts,Convert(Decimal(15,2),Sum(Case When C.Type='PAWN PAYMENT' Then IsNull(C.Debit,0)+IsNull(C.Credit,0) Else 0 End)) as Payments," &
            "Convert(Decimal(15,2),Sum(Case When C.Type='Pawnreceipt' Then IsNull(C.Credit,0)+IsNull(C.Debit,0) Else -(IsNull(C.Debit,0)+IsNull(C.Credit,0)) End)) as Net From Cash_Body C Where (C.Type='Pawnreceipt' Or C.Type='PAWN PAYMENT') And C.Date Between '#fromdate#' And '#todate#' Group By C.Date Order By C.Date",
            DATES, "1,2,3~1,2,3" & P, "Loan Net Receipt From #fromdate# To #todate#")
        ' The LOAN row (BreakID 0) comes first, then every Cash_Body row for that loan. PAWN
        ' PAYMENT goes in Debit and any other type in Credit. An empty or unknown loan number
        ' gives no rows.
        RqSet(PB_PAWNLEDGER, "Select Date,VNo,Type,Debit,Credit,Principal,Interest From (Select 0 as BreakID,P.Date as SDate,Convert(Varchar(10),P.Date,103) as Date,P.LoanNo as VNo,'LOAN' as Type,Convert(Decimal(15,2),IsNull(P.Amount,0)) as Debit,Convert(Decimal(15,2),0) as Credit,Convert(Decimal(15,2),0) as Principal,Convert(Decimal(15,2),0) as Interest From Pawnbroker P Where P.LoanNo='#textname2#'" &
            " Union All Select 1,C.Date,Convert(Varchar(10),C.Date,103),C.VNo,C.Type,Convert(Decimal(15,2),Case When C.Type='PAWN PAYMENT' Then IsNull(C.Debit,0)+IsNull(C.Credit,0) Else 0 End),Convert(Decimal(15,2),Case When C.Type='PAWN PAYMENT' Then 0 Else IsNull(C.Debit,0)+IsNull(C.Credit,0) End),Convert(Decimal(15,2),IsNull(C.PrincipalPaid,0)),Convert(Decimal(15,2),IsNull(C.InterestPaid,0))" &
            " From Cash_Body C Where C.PBID In (Select ID From Pawnbroker Where LoanNo='#textname2#')) T Order By BreakID,SDate,VNo", NODATE & vbCr & RqLine("textname2", "Loan No", LOAN), "3,4,5,6~3,4,5,6" & P, "Loan Ledger #textname2#")

        '------------------------------------------------------------------ Payroll
        Dim DAYS As String = "Sum(IsNull(A.Morning,0)+IsNull(A.Evening,0))/2"
        ' DAYS halves each employee's summed Morning and Evening marks, so both sessions count as
        ' one day. Salary is BasicSalary/30 per day plus Bata per day: 15000 basic, 20 days and 50
        ' bata give 10000 + 1000 = 11000.
        RqSet(PL_SALARYSTATEMENT, "Select M.Name as Employee,Convert(Decimal(15,1)," & DAYS & ") as Days,Convert(Decimal(15,2),IsNull(M.BasicSalary,0)) as BasicSalary,Convert(Decimal(15,2),IsNull(M.Bata,0)) as Bata," &
            "Convert(Decimal(15,2),IsNull(M.BasicSalary,0)/30*" & DAYS & "+IsNull(M.Bata,0)*" & DAYS & ") as Salary From Staffattendance_Body A Inner Join Master_Account M On M.ID=A.Account Where A.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "A.Account") & " Group By M.Name,M.BasicSalary,M.Bata Order By M.Name",
            DATES & vbCr & RqLine("textname1", "Employee", STAFF), "1,2,3,4~1,4" & P, "Salary Statement From #fromdate# To #todate#")
        ' This gives one row per attendance entry, sorted by date, then employee name.
        RqSet(PL_DAILYATTENDANCE, "Select Convert(Varchar(10),A.Date,103) as Date," & RqAN("A.Account") & " as Employee,Convert(Decimal(15,1),IsNull(A.Morning,0)) as Morning,Convert(Decimal(15,1),IsNull(A.Evening,0)) as Evening,IsNull(A.Permission,'') as Permission From Staffattendance_Body A Where A.Date Between '#fromdate#' And '#todate#' And " & RqAccF(1, "A.Account") & " Order By A.Date,2",
            DATES & vbCr & RqLine("textname1", "Employee", STAFF), "2,3~2,3" & P, "Daily Attendance From #fromdate# To #todate#")
    End Sub

    ''' <summary>
    ''' RqSet only stores the four strings on the bar item, and each call overwrites them, so
    ''' running ReportQueries again replaces every report's values.
    ''' </summary>
    Private Sub RqSet(ByVal Item As DevExpress.XtraBars.BarItem, ByVal Query As String, ByVal Options As String, ByVal Layout As String, ByVal SubTitle As String)
        Item.Tag = Query
        Item.AccessibleName = Options
        Item.AccessibleDescription = Layout
        Item.Description = SubTitle
    End Sub

    ''' <summary>One option line; the search query's quotes travel as আ, as MASTER_REPORT2.LoadDialog expects.</summary>
    Private Function RqLine(ByVal Name As String, ByVal Caption As String, Optional ByVal Search As String = "") As String
        ' The visible flag is always 1. RqLine("textname2", "Bill No") gives "textname2$$Bill
        ' No$1". Caption and search must not contain $ or a CR, since these separate fields and
        ' lines.
        Return Name & "$" & Search.Replace("'", ChrW(&H986)) & "$" & Caption & "$1"
    End Function

    Private Function RqAccSearch(ByVal Types As String) As String
        ' RqAccSearch("3,4") adds " And AccountType In (3,4)". An empty string adds no type
        ' condition.
        Return "Select Top(50) ID,Name,Phone1 as Phone,City From Master_Account Where IsNull(IsGroup,0)=0" & If(Types = "", "", " And AccountType In (" & Types & ")") & " And Name Like '%#VALUES#%' Order By Name"
    End Function

    Private Function RqAccF(ByVal N As Integer, ByVal Col As String) As String
        ' RqAccF(1, "H.Account") gives "('#textname1#'='' Or H.Account In (Select ID From
        ' Master_Account Where Name='#textname1#'))". An empty box passes every row. Several
        ' accounts sharing the name are all included.
        Return "('#textname" & N & "#'='' Or " & Col & " In (Select ID From Master_Account Where Name='#textname" & N & "#'))"
    End Function

    Private Function RqPrdF(ByVal N As Integer, ByVal Col As String) As String
        ' This works like RqAccF, but for product names in Master_Product.
        Return "('#textname" & N & "#'='' Or " & Col & " In (Select ID From Master_Product Where Name='#textname" & N & "#'))"
    End Function

    Private Function RqAN(ByVal Col As String) As String
        ' This scalar lookup gives NULL when no account has that ID.
        Return "(Select Name From Master_Account Where ID=" & Col & ")"
    End Function

    Private Function RqPN(ByVal Col As String) As String
        ' This gives NULL when no product has that ID. Callers wrap it in IsNull where a blank is
        ' wanted.
        Return "(Select Name From Master_Product Where ID=" & Col & ")"
    End Function

    Private Function RqPGroupOf(ByVal Col As String) As String
        ' A missing product or a null parent both give an empty group name.
        Return "IsNull((Select Parent From Master_Product Where ID=" & Col & "),'')"
    End Function

    ''' <summary>Sales lines totalled by the given key columns.</summary>
    Private Function RqSalesGroup(ByVal KeyCols As String, ByVal GroupBy As String, ByVal SalesLine As String, ByVal Extra As String) As String
        ' SalesLine must define aliases B, H and T, since NetWeight reads T.NetWeight and falls
        ' back to B.Weight. Extra is appended before Group By. Order By 1 sorts on the first key
        ' column.
        Return "Select " & KeyCols & ",Convert(Decimal(15,3),Sum(IsNull(B.Quantity,0))) as Qty,Convert(Decimal(15,3),Sum(IsNull(B.Weight,0))) as Weight,Convert(Decimal(15,3),Sum(IsNull(T.NetWeight,IsNull(B.Weight,0)))) as NetWeight," &
            "Convert(Decimal(15,2),Sum(IsNull(B.Taxable,0))) as Taxable,Convert(Decimal(15,2),Sum(IsNull(B.TaxAmount,0))) as Tax,Convert(Decimal(15,2),Sum(IsNull(B.NetAmount,0))) as Amount" & SalesLine & Extra & " Group By " & GroupBy & " Order By 1"
    End Function

    ''' <summary>Cash (1) or bank (5) book over SubsidaryBook: opening row, movements, TOTAL row.</summary>
    Private Function RqBook(ByVal AccountType As String) As String
        ' W limits SubsidaryBook to accounts of the given type and, when textname1 is filled, to
        ' that account.
        Dim W As String = " From SubsidaryBook S Where S.Account In (Select ID From Master_Account Where AccountType=" & AccountType & ") And " & RqAccF(1, "S.Account")
        ' BreakID 0, 1 and 2 with Order By BreakID, SDate, VNo put the opening row first, then
        ' movements by date and voucher, then TOTAL. The outer Select drops both sort columns.
        ' Each movement's Balance is only its own receipt less payment, so receipts 500 and
        ' payments 200 before the from date give an opening of 300.
        Return "Select Date,VNo,Particulars,Receipt,Payment,Balance From (Select 0 as BreakID,Null as SDate,'' as Date,'' as VNo,'OPENING BALANCE' as Particulars,Convert(Decimal(15,2),0) as Receipt,Convert(Decimal(15,2),0) as Payment," &
            "Convert(nvarchar(30),Convert(Decimal(15,2),IsNull((Select Sum(IsNull(S.Receipt,0)-IsNull(S.Payment,0))" & W & " And S.Date<'#fromdate#'),0))) as Balance" &
            " Union All Select 1,S.Date,Convert(Varchar(10),S.Date,103),S.VNo,IsNull(S.Name,'')+' : '+IsNull(S.Particular,''),Convert(Decimal(15,2),IsNull(S.Receipt,0)),Convert(Decimal(15,2),IsNull(S.Payment,0)),Convert(nvarchar(30),Convert(Decimal(15,2),IsNull(S.Receipt,0)-IsNull(S.Payment,0)))" & W & " And S.Date Between '#fromdate#' And '#todate#'" &
            " Union All Select 2,Null,'','','TOTAL',Convert(Decimal(15,2),IsNull((Select Sum(IsNull(S.Receipt,0))" & W & " And S.Date Between '#fromdate#' And '#todate#'),0)),Convert(Decimal(15,2),IsNull((Select Sum(IsNull(S.Payment,0))" & W & " And S.Date Between '#fromdate#' And '#todate#'),0)),'0') T Order By BreakID,SDate,VNo"
    End Function

    ''' <summary>
    ''' Account ledger over S_B_Accountledger: opening row, movements, TOTAL row. Cash layout
    ''' (Metal = ""): Date,VNo,Particulars,Debit,Credit,Balance. Metal layout: Date,VNo,
    ''' Particulars,Product,Rate,Weight,NetWeight,Balance, the balance taken from Dr/Cr.
    ''' </summary>
    Private Function RqLedger(ByVal Acc As String, ByVal Dr As String, ByVal Cr As String, ByVal Metal As String) As String
        ' Acc is placed straight after Where, so it must be a complete condition on
        ' S_B_Accountledger columns, as ACC1 is.
        Dim W As String = " From S_B_Accountledger L Where " & Acc
        ' The opening balance is Dr minus Cr summed before the from date. Dr 100 and Cr 30 give
        ' 70.
        Dim Open As String = "IsNull((Select Sum(" & Dr & "-" & Cr & ")" & W & " And Date<'#fromdate#'),0)"
        If Metal = "" Then
            ' Particulars looks up Contra by comparing IDs as text and falls back to Contra's own
            ' text when no account matches. Rows with both sides zero are skipped, and the TOTAL
            ' row carries zeros, unlike RqBook's summed TOTAL.
            Return "Select Date,VNo,Particulars,Debit,Credit,Balance From (Select 0 as BreakID,Null as SDate,'' as Date,'' as VNo,'OPENING BALANCE' as Particulars,Convert(Decimal(15,2),0) as Debit,Convert(Decimal(15,2),0) as Credit,Convert(nvarchar(30),Convert(Decimal(15,2)," & Open & ")) as Balance" &
                " Union All Select 1,Date,Convert(Varchar(10),Date,103),VNo,IsNull((Select Name From Master_Account Where Convert(nvarchar(50),ID)=Convert(nvarchar(50),L.Contra)),Convert(nvarchar(100),Contra)),Convert(Decimal(15,2)," & Dr & "),Convert(Decimal(15,2)," & Cr & "),Convert(nvarchar(30),Convert(Decimal(15,2)," & Dr & "-" & Cr & "))" & W & " And Date Between '#fromdate#' And '#todate#' And (" & Dr & "<>0 Or " & Cr & "<>0)" &
                " Union All Select 2,Null,'','','TOTAL',0,0,'0') T Order By BreakID,SDate,VNo"
        End If
        ' The metal layout adds Product, Rate, Weight and NetWeight. Balance is kept at (15,3) for
        ' weights, and Balance is column 7.
        Return "Select Date,VNo,Particulars,Product,Rate,Weight,NetWeight,Balance From (Select 0 as BreakID,Null as SDate,'' as Date,'' as VNo,'OPENING BALANCE' as Particulars,'' as Product,Convert(Decimal(15,2),0) as Rate,Convert(Decimal(15,3),0) as Weight,Convert(Decimal(15,3),0) as NetWeight,Convert(nvarchar(30),Convert(Decimal(15,3)," & Open & ")) as Balance" &
            " Union All Select 1,Date,Convert(Varchar(10),Date,103),VNo,IsNull((Select Name From Master_Account Where Convert(nvarchar(50),ID)=Convert(nvarchar(50),L.Contra)),Convert(nvarchar(100),Contra)),IsNull((Select Name From Master_Product Where ID=Product),''),Convert(Decimal(15,2),IsNull(Rate,0)),Convert(Decimal(15,3),IsNull(Weight,0)),Convert(Decimal(15,3),IsNull(NetWeight,0)),Convert(nvarchar(30),Convert(Decimal(15,3)," & Dr & "-" & Cr & "))" & W & " And Date Between '#fromdate#' And '#todate#' And (" & Dr & "<>0 Or " & Cr & "<>0)" &
            " Union All Select 2,Null,'','','TOTAL','',0,0,0,'0') T Order By BreakID,SDate,VNo"
    End Function

    ''' <summary>Per-account opening, debit, credit and closing for the period, from the given Dr/Cr.</summary>
    Private Function RqAccSum(ByVal Dr As String, ByVal Cr As String, ByVal Cond As String) As String
        ' Dr and Cr are wrapped in parentheses so Case expressions subtract as a whole. Cond must
        ' refer to M or L. Dr 100 and Cr 30 before the from date, plus Dr 50 within the period,
        ' give Opening 70, Debit 50, Credit 0, Closing 120.
        Return "Select Account,[Group],Phone,Opening,Debit,Credit,Closing From (Select M.Name as Account,IsNull(M.Parent,'') as [Group],IsNull(M.Phone1,'') as Phone," &
            "Convert(Decimal(15,3),Sum(Case When L.Date<'#fromdate#' Then (" & Dr & ")-(" & Cr & ") Else 0 End)) as Opening,Convert(Decimal(15,3),Sum(Case When L.Date>='#fromdate#' Then " & Dr & " Else 0 End)) as Debit," &
            "Convert(Decimal(15,3),Sum(Case When L.Date>='#fromdate#' Then " & Cr & " Else 0 End)) as Credit,Convert(Decimal(15,3),Sum((" & Dr & ")-(" & Cr & "))) as Closing" &
            " From S_B_Accountledger L Inner Join Master_Account M On M.ID=L.AccountID Where L.Date<='#todate#' And " & Cond & " Group By M.Name,M.Parent,M.Phone1) T Where Opening<>0 Or Debit<>0 Or Credit<>0 Order By [Group],Account"
    End Function
#End Region
End Class
