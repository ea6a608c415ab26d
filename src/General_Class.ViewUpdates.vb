' Brings a set of reporting views in the database up to date by dropping and recreating each one
' whose recorded version is too old. Versions live in a View_Updates table keyed by view name,
' which is created first when missing because every later check reads it. Each block follows one
' pattern: read the stored number through SingleInteger, compare it with a threshold, drop the
' view, build its CREATE statement as one string, run it through Cmd_Execute, and only when that
' returns True replace the version row with a higher number.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json

Partial Module General_Class

    ''' <summary>
    ''' Each view block tests its stored version against a threshold one below the number it writes
    ''' back after a successful rebuild, so a rebuilt view is skipped on later calls until both
    ''' numbers are raised together.
    ''' </summary>
    Sub View_Updates()
        Dim s As Boolean
        ' Counts the Name column of View_Updates in the catalog; a count of 0 means the version
        ' table does not exist yet, so it is created before any version is read.
        s = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='View_Updates' AND COLUMN_NAME = 'Name'", False) = 0
        ' Name is the primary key, so each view has at most one version row; Value1 holds that
        ' view's version number.
        If s Then Cmd_Execute("Create Table View_Updates(Name Nvarchar(50)Primary Key,Value1 Int)")

        ' Threshold 5 with 6 written on success: after one successful rebuild the stored 6 fails
        ' the <= 5 test. Changing this view's text needs both numbers raised, e.g. test <= 6 and
        ' write 7.
        s = SingleInteger("SELECT Value1  From View_Updates where Name='Torlarel_Stocksummary'", False) <= 5
        If s Then
            ' WeightWise groups batches by Round(bWeight,0), so batches weighing 4.4 and 3.6 both
            ' land in weight group 4 when their other grouped columns match.
            Dim M As String
            ' The result of the drop is not checked, so the CREATE below is attempted whether or
            ' not a view of that name existed.
            Cmd_Execute("Drop View Torlarel_Stocksummary")
            ' The inner query turns each Torlarel_stock row into one line of lookups plus net
            ' quantities (RWt minus IWt, RQty minus IQty, NULLs as 0); the outer query groups and
            ' sums. Section and Location come from the batch when BatchNo is set, otherwise from
            ' the product's location. Zeropcs defaults to 'NO' and is grouped, so the outer CASE
            ' can override: 'STOCK IN ONE' shows Stock 1, 'PCS IN ONE' Pcs 1, 'ZERO SALES' 0 for
            ' both. HAVING tests raw sums, so RWt 10.5 and IWt 4.25 (Stock 6.25) keeps a 'ZERO
            ' SALES' group, shown as 0.
            M = "CREATE View [dbo].[Torlarel_Stocksummary] as " _
                & "Select Groupname,Purity,Location,WeightWise,Section   ,Type,TagName,huid,Name,Size,Style,NA,case when zeropcs ='STOCK IN ONE' then 1 WHEN zeropcs ='ZERO SALES' then 0 else Convert(Decimal(15,3),sum(Stock)) END as Stock,case when zeropcs ='PCS IN ONE' then 1 WHEN zeropcs ='ZERO SALES' then 0 else Convert(Decimal(15,0),Sum(Pcs)) end as Pcs,convert(decimal(15,3),sum(DiamondWt)) as DiamondWt,convert(decimal(15,3),sum(StoneWt)) as StoneWt from (" _
                & "Select (Select Parent  from Master_Product Where ID=Product) as Groupname,(Select upper(Type)  from Master_Product Where ID=Product) as Type,(Select isnull(upper(Zeropcs ),'NO')  from Master_Product Where ID=Product) as zeropcs,(select huid  from Master_BatchList Where ID=M.BatchNo ) as huid,(Select BatchNO  from Master_BatchList Where M.BatchNo =ID) as TagName," _
                & "Case When Batchno Is null Then (Select Name from Master_Section Where id=(Select Section  from Master_Location Where ID=(select Location  from Master_Product Where ID=M.Product ))) else  (Select Name from Master_Section Where id=(Select Section  from Master_Location Where ID=(select Location  from Master_BatchList Where ID=M.BatchNo ))) end  as Section," _
                & "Case When Batchno Is null Then (Select Name from Master_Location Where ID=(select Location  from Master_Product Where ID=M.Product )) else  (Select Name from Master_Location Where ID=(select Location  from Master_BatchList Where ID=M.BatchNo )) end  as Location," _
                & "(Select Name from Master_Product Where ID=Product) as Name,(Select Name  from Master_Group  Where ID=(Select Purity  from Master_BatchList  Where ID=M.BatchNO )) as Purity," _
                & "(Select Value from Master_size Where ID=(Select Size from Master_BatchList Where M.BatchNo =ID)) as Size,(Select Round(bWeight,0) from Master_BatchList Where M.BatchNo =ID) as WeightWise,IsNull((Select Name from Master_Style  Where ID=(Select Style  from Master_BatchList Where M.BatchNo =ID)),'') as Style," _
                & "IsNull(RWt,0) -IsNull(IWt,0) as Stock,IsNull(RWt,0) -IsNull(IWt,0) as Weight,IsNull(RQty,0) -IsNull(IQty ,0) as Pcs,(Select BDescription  from Master_BatchList Where M.BatchNo=ID ) as NA,(Select Ddwt  from Master_BatchList Where M.BatchNo=ID ) as DiamondWt,(Select Stwt  from Master_BatchList Where M.BatchNo=ID ) as StoneWt " _
                & "  from Torlarel_stock M " _
                & ")T group by groupname,Purity ,Location,tagname,TYPE,huid,Weightwise,name,size,style,zeropcs,Na,Section  " _
                & " having SUM(stock)<>0 or SUM(pcs)<>0  "

            ' s now holds the CREATE result; a failed CREATE leaves the old version number in
            ' place, so this block runs again on the next call.
            s = Cmd_Execute(M)
            If s Then
                ' Runs only after a successful CREATE; deleting first keeps the primary key on
                ' Name from rejecting the insert when an older row exists.
                Cmd_Execute("Delete From View_Updates Where Name='Torlarel_Stocksummary'")
                Cmd_Execute("Insert Into View_Updates Values('Torlarel_Stocksummary',6)")
            End If
        End If

        ' SubsidaryBook is rebuilt while its stored version is 4 or less and recorded as 5
        ' afterwards.
        s = SingleInteger("SELECT Value1  From View_Updates where Name='SubsidaryBook'", False) <= 4
        If s Then
            Dim M As String
            Cmd_Execute("Drop View SubsidaryBook")

            ' UNION ALL takes column names from the first branch, so the eighth and ninth columns
            ' are Receipt and Payment in every branch, whatever aliases later branches give them
            ' (Debit, Credit).
            M = "CREATE View [dbo].[SubsidaryBook] as  " & vbCrLf
            ' Cash and bank entries (account types 1 and 5) whose contra is not also type 1 or 5;
            ' a header's Debit is its Receipt. Particular starts with 'TO ' when Credit is
            ' nonzero, else 'BY ', followed by the contra account's name.
            M += "Select ch.VNo,ch.date,Ch.AccountType,Ch.Account as Account,(Select Parent From Master_Account  Where ID=ch.Account ) AS Parent,(Select Name From Master_Account  Where ID=ch.Account ) AS Name ,case when CH.Credit  <>0 then 'TO ' else 'BY ' end +(Select Name From Master_Account  Where ID=CH.CONTRA ) AS Particular ,Ch.Debit   as Receipt,  CH.Credit as Payment,Company  from Cash_Header CH  where  (Select AccountType from Master_Account  Where ID=Ch.Account ) in (1,5)  and Not (ISNULL((Select AccountType from Master_Account  Where ID=ch.account ),0)  in (1,5) and  ISNULL((Select AccountType from Master_Account Where ID=ch.Contra ),0)  in (1,5) )" & vbCrLf
            M += "Union All" & vbCrLf
            ' Same selection for body lines, with the sides swapped: a body line's Credit is its
            ' Receipt and its Debit its Payment.
            M += "Select cB.VNo,cB.date,Cb.AccountType,Cb.Account as Account,(Select Parent From Master_Account  Where ID=cb.Account ) AS Parent,(Select Name From Master_Account  Where ID=cb.Account ) AS Name ,case when Cb.Credit <>0 then 'TO ' else 'BY ' end +(Select Name From Master_Account  Where ID=CB.contra )  AS Particular ,  Cb.Credit as Receipt,Cb.Debit  as Payment,Company  from Cash_Body CB  where  (Select AccountType from Master_Account  Where ID=Cb.Account ) in (1,5)  and Not (ISNULL((Select AccountType from Master_Account  Where ID=cb.account ),0)  in (1,5) and  ISNULL((Select AccountType from Master_Account Where ID=cb.Contra ),0)  in (1,5) )" & vbCrLf
            M += "Union All" & vbCrLf
            ' Entries where both account and contra are cash or bank accounts; here the header and
            ' the body branch below both keep Debit as Receipt.
            M += "Select ch.VNo,ch.date,Ch.AccountType,Ch.Account as Account,(Select Parent From Master_Account  Where ID=ch.Account ) AS Parent,(Select Name From Master_Account  Where ID=ch.Account ) AS Name ,case when CH.Credit  <>0 then 'TO ' else 'BY ' end +(Select Name From Master_Account  Where ID=CH.CONTRA ) AS Particular , Ch.Debit  as Receipt,CH.Credit   as Payment ,Company from Cash_Header CH  where    ((Select AccountType from Master_Account  Where ID=ch.account )  in (1,5) and  ISNULL((Select AccountType from Master_Account Where ID=ch.Contra ) ,0) in (1,5) )" & vbCrLf
            M += "Union All" & vbCrLf
            M += "Select cB.VNo,cB.date,Cb.AccountType,Cb.Account as Account,(Select Parent From Master_Account  Where ID=cb.Account ) AS Parent,(Select Name From Master_Account  Where ID=cb.Account ) AS Name ,case when Cb.Credit <>0 then 'To ' else 'BY ' end +(Select Name From Master_Account  Where ID=CB.contra )  AS Particular , Cb.Debit as Receipt,Cb.Credit  as Payment,Company  from Cash_Body CB  where   ((Select AccountType from Master_Account  Where ID=cb.account )  in (1,5) and  ISNULL((Select AccountType from Master_Account Where ID=cb.Contra ),0)  in (1,5) )" & vbCrLf
            M += "Union All" & vbCrLf
            ' Sales settled by cheque post to the sale's bank account with type fixed at 5; the
            ' card and UPI branches below repeat this per payment mode.
            M += "Select VNo,Date,5 as AccountType,sh.Bankaccount ,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) + '(Cheque) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular  , sh.Cheque As Debit,NULL   as Credit ,Company From  Sales_Header SH  Where IsNull(Cheque ,0) <>0" & vbCrLf
            M += "Union All" & vbCrLf
            M += "Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(Card) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,sh.Card  As Debit, NULL   as Credit,Company From  Sales_Header SH  Where IsNull(Card,0) <>0" & vbCrLf
            M += "Union All" & vbCrLf
            M += "Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(UPI) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,sh.UPI  As Debit, NULL   as Credit ,Company From  Sales_Header SH  Where IsNull(UPI,0) <>0" & vbCrLf
            M += "Union All" & vbCrLf
            ' Cash on a sale is receipt net of refund, while the filter tests CashReceipt alone:
            ' receipt 1000 with refund 200 yields 800, and receipt 0 with refund 200 yields no
            ' row.
            M += "Select VNo,Date,1 as AccountType,sh.Cashaccount,(Select Parent  From Master_Account  Where ID=sh.Cashaccount  ) as Parent,(Select Name From Master_Account  Where ID=sh.Cashaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Cashaccount  ) +'(Cash) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,IsNull(sh.CashReceipt,0) -IsNull(Sh.CashRefund,0)  As Debit, NULL   as Credit,Company From  Sales_Header SH  Where IsNull(CashReceipt ,0) <>0" & vbCrLf
            M += "UNION ALL" & vbCrLf
            ' Opening balances of every cash and bank account are dated one day before StartDATE
            ' of Master_Company row 1, so they sort ahead of entries dated on or after the start.
            M += "SELECT '' as VNO, (Select dateadd(day,-1,StartDATE) from Master_Company  Where ID=1),1 as AccountType,ID as Account,Parent,Name,'Opening Entries' as Particular  ,Debit_OLD , Credit_OLD,Company    FROM Master_Account  SH where AccountType in (1,5)" & vbCrLf
            M += "Union All" & vbCrLf
            ' Cash paid on purchases, and every sales-return settlement in the branches below,
            ' goes to the Payment column with Receipt left NULL.
            M += "Select VNo,Date,1 as AccountType,sh.Cashaccount,(Select Parent  From Master_Account  Where ID=sh.Cashaccount  ) as Parent,(Select Name From Master_Account  Where ID=sh.Cashaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Cashaccount  ) +'(Cash) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,   nULL as Debit, IsNull(sh.CashReceipt,0) -IsNull(Sh.CashRefund,0) Credit,Company From  PURCHASE_Header SH  Where IsNull(CashReceipt ,0) <>0" & vbCrLf
            M += "Union All" & vbCrLf
            M += "Select VNo,Date,5 as AccountType,sh.Bankaccount ,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) + '(Cheque) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,nULL   as Debit, sh.Cheque  As Credit,Company From  SalesRETURN_Header SH  Where IsNull(Cheque ,0) <>0" & vbCrLf
            M += "Union All" & vbCrLf
            M += "Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(Card) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular, NULL    as Debit, sh.Card  As Credit,Company From  SalesRETURN_Header SH  Where IsNull(Card,0) <>0" & vbCrLf
            M += "Union All" & vbCrLf
            M += "Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(UPI) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular, NULL   As Debit,  sh.UPI as Credit,Company From  SalesRETURN_Header SH  Where IsNull(UPI,0) <>0" & vbCrLf
            M += "Union All" & vbCrLf
            M += "Select VNo,Date,1 as AccountType,sh.Cashaccount,(Select Parent  From Master_Account  Where ID=sh.Cashaccount  ) as Parent,(Select Name From Master_Account  Where ID=sh.Cashaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Cashaccount  ) +'(Cash) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,  NULL As Debit, IsNull(sh.CashReceipt,0) -IsNull(Sh.CashRefund,0)  as Credit,Company From  SalesRETURN_Header SH  Where IsNull(CashReceipt ,0) <>0" & vbCrLf

            s = Cmd_Execute(M)
            If s Then
                Cmd_Execute("Delete From View_Updates Where Name='SubsidaryBook'")
                Cmd_Execute("Insert Into View_Updates Values('SubsidaryBook',5)")
            End If
        End If

        ' Chitsummary is rebuilt while its stored version is 1 or less and recorded as 2.
        s = SingleInteger("SELECT Value1  From View_Updates where Name='Chitsummary'", False) <= 1
        If s Then
            Dim M As String
            Cmd_Execute("Drop View Chitsummary")

            ' Each row carries 0/1 flags in Receiptno, Bookno and Releaseno, so summing those
            ' columns counts receipts, enrolled members and releases; all column names come from
            ' this first branch.
            M = "CREATE View [dbo].[Chitsummary] as  " & vbCrLf
            ' Vouchers starting CP are releases. Charges split by sign: Debit 10000 with charges
            ' 500 gives Payment 9500 and Add 500; charges -300 gives Payment 10300 and Less 300. A
            ' NULL charge counts as 0 in Payment and fills neither Add nor Less.
            M += " Select convert(Date,date) as DAte,0 as Receiptno,0 as Bookno,1 as Releaseno,Debit-isnull(charges,0)  as Payment,0 as Receipt ,(case when Charges>0 then charges end )as [Add],case when Charges<0 then -charges end as Less,Debit as Paid ,company from Cash_body p where vno like 'CP%' " & vbCrLf
            M += " Union All " & vbCrLf
            ' Vouchers starting CRV are receipts with Credit as the amount; convert to Date drops
            ' the time part so entries of one day share a date.
            M += " Select convert(Date,date) as DAte,1 as Receipt,0 as Bookno,0 as Releaseno,0 as Payment,Credit as Receipt,0 as Adjust,0 as Adjust,0 as Payment ,company  from Cash_body where vno like 'CRV%' " & vbCrLf
            M += " Union All" & vbCrLf
            ' Opening receipts are dated by PaidDate and counted as receipts in the same way as
            ' CRV vouchers.
            M += " Select convert(Date,PaidDate) as DAte,1 as Receipt,0 as Bookno,0 as Releaseno,0 as Payment,OpeningReceipt   as Receipt,0 as Adjust,0 as Adjust,0 as Payment ,company from Chitreceipt sh where IsNull(OpeningReceipt ,0)<>0" & vbCrLf
            M += " Union All" & vbCrLf
            ' Each member row adds one to Bookno on its Date, with no amounts.
            M += " Select Date,0 as Receipt,1 as BookNo,0 as Releaseno,0 as payment, 0 as  Receipt,0 as Adjust,0 as Adjust,0 as Payment,company from Chitmembers " & vbCrLf
            s = Cmd_Execute(M)
            If s Then
                Cmd_Execute("Delete From View_Updates Where Name='Chitsummary'")
                Cmd_Execute("Insert Into View_Updates Values('Chitsummary',2)")
            End If
        End If

        ' Sales_Mode_Payment is rebuilt while its stored version is 2 or less and recorded as 3.
        s = SingleInteger("SELECT Value1  From View_Updates where Name='Sales_Mode_Payment'", False) <= 2
        If s Then
            Dim M As String
            Cmd_Execute("Drop View Sales_Mode_Payment")

            ' Lists each settlement part of a sale bill under its VNo, with ID 1 to 7 giving the
            ' kind: return, purchase against the bill, chit, bank, voucher, cash and credit. Every
            ' branch except the chit one leaves out zero amounts.
            M = "CREATE View [dbo].[Sales_Mode_Payment] as  " & vbCrLf
            M += " Select 1 as ID,VNo, 'Sales Return' as Particular,Convert(decimal(15,2),IsNull(ReturnReceipt ,0)) as Amount from Sales_Header where (IsNull(ReturnReceipt ,0))<>0" & vbCrLf
            M += " Union All" & vbCrLf
            ' Purchase lines tied to a sale through SVNo are listed under that sale number;
            ' Particular names the purchase bill, the product and the weight to three decimals.
            M += " Select 2 as ID,SVNo ,'Bill No:'+VNo+','+(Select Name from Master_Product Where ID=M.Product ) +' Wt.'+Convert(nvarchar(20),Convert(decimal(15,3),Weight)) as Particular,Convert(decimal(15,2),IsNull(Netamount ,0)) as Amount from Purchase_Body M  where (IsNull(Netamount ,0))<>0 And IsNull(SVNo,'') <>''" & vbCrLf
            M += " Union All" & vbCrLf
            ' Chit adjustments show the group, chit number, total paid on the member's receipts
            ' and the bonus, which is the sum of charges on that member's CP vouchers; the unnamed
            ' last two columns take Particular and Amount from the first branch.
            M += " Select 3 as ID, VNo,'By Chits: Group:'+(Select Name from Chitgroup  where id =m.ChitGroupID  )+',Chit:'+(Select ChitNo from Chitmembers where id =m.ChitMemberID )+',Paid:'+Convert(nvarchar(20),(Select sum(Paid) from Chitreceipt Where ChitMemberID =M.ChitMemberID ))+',Bonus:'+Convert(nvarchar(20),(Select sum(Charges ) from Cash_body  Where ChitMemberID =M.ChitMemberID And VNo Like 'CP%' )),Convert(decimal(15,2),CreditedAmount)  FROM SalesChit_Body M" & vbCrLf
            M += " Union All" & vbCrLf
            ' Card, UPI and cheque merge into one bank line: Card 500, UPI 300 and a NULL cheque
            ' give 800.
            M += " Select 4 as ID,VNo,'By Bank Received -'+(Select Name from Master_Account Where ID=S.BankAccount)  as Particular,Convert(decimal(15,2),IsNull(Card,0)+IsNUll(UPI,0)+IsNull(Cheque,0)) as Amount from Sales_Header S where (IsNull(Card,0)+IsNUll(UPI,0)+IsNull(Cheque,0))<>0" & vbCrLf
            M += " Union All" & vbCrLf
            M += " Select 5 as ID,VNo,'Voucher Received' as Particular,Convert(decimal(15,2),IsNull(Voucher,0)) as Amount from Sales_Header where (IsNull(Voucher,0))<>0" & vbCrLf
            M += " Union All" & vbCrLf
            ' A NULL CashReceipt or CashRefund counts as 0, so the row is dropped only when the
            ' net cash is 0.
            M += " Select 6 as ID,VNo,'Cash Received' as Particular,Convert(decimal(15,2),(IsNull(CashReceipt,0) -IsNull(CashRefund ,0))) as Amount from Sales_Header where (IsNull(CashReceipt,0) -IsNull(CashRefund ,0))<>0" & vbCrLf
            M += " Union All" & vbCrLf
            M += " Select 7 as ID,VNo,'Credit Balance' as Particular,Convert(decimal(15,2),IsNull(Credit,0)) as Amount from Sales_Header where (IsNull(Credit ,0))<>0" & vbCrLf

            s = Cmd_Execute(M)
            If s Then
                Cmd_Execute("Delete From View_Updates Where Name='Sales_Mode_Payment'")
                Cmd_Execute("Insert Into View_Updates Values('Sales_Mode_Payment',3)")
            End If
        End If

        ' Chit_AccountLedger is rebuilt while its stored version is 2 or less and recorded as 3.
        s = SingleInteger("SELECT Value1  From View_Updates where Name='Chit_AccountLedger'", False) <= 2
        If s Then
            Dim M As String
            Cmd_Execute("Drop View Chit_AccountLedger")

            ' Sn orders the three sources of a chit account's ledger: the enrolment row, opening
            ' balances, then cash voucher lines.
            M = " CREATE VIEW [dbo].[Chit_AccountLedger] As  " & vbCrLf
            ' For a member whose group scheme is 'FLEXI CASH', Debit and the negated Balance both
            ' use the largest ChitValue on the member's receipt with Sno 1; otherwise Debit is the
            ' group's Due while Balance is the negated group Amount.
            M += " Select 1 as Sn, '' as VNo,Date,'Chit' as Type,ChitNo,(Select Name  from Chitgroup Where ID=Sh.Chitgroup) as Chitgroup,Null as DueNo,(Select Due from Chitgroup Where ID=Sh.ChitGroup ) as Due,(Select Name From Master_Account Where sh.Accountid=id) as Account,0 as Gold,(Select Case When Scheme='FLEXI CASH' Then (Select Max(ChitValue)  from Chitreceipt Where Sno=1 And ChitMemberID  =SH.ID) Else Due End from Chitgroup Where SH.ChitGroup=ID) as Debit,0 as Credit,-(Select Case When Scheme='FLEXI CASH' Then (Select Max(ChitValue)  from Chitreceipt Where Sno=1 And ChitMemberID  =SH.ID) Else Amount  End from Chitgroup Where SH.ChitGroup=ID) as Balance  from Chitmembers sh " & vbCrLf
            M += " Union All " & vbCrLf
            ' Opening receipts credit the account by OpeningReceipt, with Balance taken from Paid
            ' and the due number from SNo.
            M += " select 2 as sn,'OB' AS VNo,PaidDate ,'OB' AS Type,(Select Chitno from Chitmembers  Where sh.ChitMemberID =ID) as ChitNo,(Select Name  from Chitgroup Where ID=Sh.Chitgroup) as Chitgroup,SNo  as DueNo,(Select Due from Chitgroup Where ID=Sh.Chitgroup) as Due,(Select Name From Master_Account Where sh.AccountID =id) as Account,GoldGain ,0 AS Debit,IsNull(OpeningReceipt ,0) as Credit,IsNull(Paid ,0) as Balance  from Chitreceipt sh where (IsNull(OpeningReceipt ,0)<>0 ) " & vbCrLf
            M += " Union All " & vbCrLf
            ' Voucher lines count when they carry a nonzero account and their VNo contains CRV or
            ' CPV anywhere; Balance is Debit minus Credit with NULLs as 0, e.g. Debit NULL and
            ' Credit 1500 give -1500.
            M += " Select 3 as sn,VNo,Date,Type,(Select Chitno from Chitmembers  Where sh.ChitMemberID =ID) as ChitNo,(Select Name  from Chitgroup Where ID=Sh.Chitgroupid) as Chitgroup,(Select SNo    from Chitreceipt Where ID=Sh.ChitReceiptID ) as DueNo,(Select Due from Chitgroup Where ID=Sh.Chitgroupid) as Due,(Select Name From Master_Account Where sh.Account=id) as Account,GoldGain ,Debit,Credit,IsNull(Debit,0)-IsNull(Credit,0) as Balance  from Cash_body sh Where IsNull(Account,0)<>0 And (sh.VNo  Like '%CRV%' Or Sh.VNo  Like '%CPV%') " & vbCrLf
            s = Cmd_Execute(M)
            If s Then
                Cmd_Execute("Delete From View_Updates Where Name='Chit_AccountLedger'")
                Cmd_Execute("Insert Into View_Updates Values('Chit_AccountLedger',3)")
            End If
        End If

        ' P_Daybook is rebuilt while its stored version is 4 or less and recorded as 5.
        s = SingleInteger("SELECT Value1  From View_Updates where Name='P_Daybook'", False) <= 4
        If s Then
            Dim M As String
            Cmd_Execute("Drop View P_Daybook")

            M = " "
            M += " CREATE VIEW [dbo].[P_Daybook] AS " & vbCrLf
            ' Sales totals form one row per date and company, cast to DECIMAL(15,0) so fractions
            ' are rounded away; names come from this branch, so the fourth and fifth columns are
            ' ACCOUNTID and ACCOUNT in every branch.
            M += " SELECT '002' AS ID,'' as VNO,date,'SALES' As ACCOUNTID,'SALES' As ACCOUNT,Null as Debit,CONVERT(DECIMAL(15,0),Sum(Netamount)) as Credit,Company from Sales_Header Group By Date,Company " & vbCrLf
            M += " UNION ALL" & vbCrLf
            M += " SELECT '002' AS ID,'' as VNO,date,'SALES ROUNDED' As ACCOUNT,'SALES ROUNDED' As ACCOUNT,Null as Debit,CONVERT(DECIMAL(15,0),Sum(ROUNDEDPAISE)) as Credit ,Company from Sales_Header Group By Date,Company" & vbCrLf
            M += " UNION ALL" & vbCrLf
            M += " SELECT '001' AS ID,'' AS VNO, DATE, 'TORLAREL CREDIT' AS ACCOUNT, 'TORLAREL CREDIT' AS ACCOUNT,SUM(Credit) AS DEBIT,null AS CREDIT ,Company FROM Sales_Header   SH WHERE IsNull(Credit,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '003' AS ID,'' as VNO, DATE, 'CARD SALES' AS ACCOUNT,'CARD SALES' AS ACCOUNT,SUM(Card) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(CARD,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '004' AS ID,'' as VNO, DATE, 'CHEQUE SALES' AS ACCOUNT,'CHEQUE SALES' AS ACCOUNT,SUM(Cheque) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(CHEQUE,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '005' AS ID,'' as VNO, DATE, 'UPI SALES' AS ACCOUNT,'UPI SALES' AS ACCOUNT,SUM(UPI) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(UPI,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            ' ID codes group day book lines but are shared across kinds: '005' covers UPI, chit
            ' and return adjustments here, and '003' to '005' are reused below for sales return
            ' refunds.
            M += " SELECT '005' AS ID,'' as VNO, DATE, 'CHIT PAYMENT LESS' AS ACCOUNT,'CHIT PAYMENT LESS' AS ACCOUNT,SUM(ChitCash ) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(ChitCash ,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '005' AS ID,'' as VNO, DATE, 'SALES RETURN LESS' AS ACCOUNT,'SALES RETURN LESS' AS ACCOUNT,SUM(ReturnReceipt  ) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(ReturnReceipt  ,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '006' AS ID,'' as VNO, DATE, 'VOUCHER SALES' AS ACCOUNT, 'VOUCHER SALES' AS ACCOUNT,SUM(Voucher ) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(VOUCHER,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            ' Credit purchases give one line per supplier account, date and company, credited with
            ' the summed invoice value.
            M += " SELECT '007' AS ID,'' as  VNO, DATE, (SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT),(SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT) + ' PURCHASE CREDIT'   AS ACCOUNT,NULL AS DEBIT,Sum(INVOICEVALUE) AS CREDIT ,Company FROM PURCHASE_Header  SH WHERE Term='CREDIT' group By Account ,DAte,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            ' Sales returns on credit appear per voucher, named with the account and the return
            ' number.
            M += " SELECT '008' AS ID,VNO, DATE, (SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT),(SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT)  +' NO.'+SH.VNo  AS ACCOUNT,0 AS DEBIT,Credit AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(Credit,0)<>0" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '009' AS ID,'' as VNO,date,'SALES RETURN' As ACCOUNT,'SALES RETURN' As ACCOUNT,Sum(Netamount) as Debit,Null as Credit,Company from SalesRETURN_Header Group By Date ,Company" & vbCrLf
            M += " UNION ALL" & vbCrLf
            M += " SELECT '010' AS ID,'' as VNO, DATE, 'VOUCHER SALESRETUN' AS ACCOUNT,'VOUCHER SALESRETUN' AS ACCOUNT,null AS DEBIT,SUM(Voucher ) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(VOUCHER,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL" & vbCrLf
            M += " SELECT '003' AS ID,'' as VNO, DATE, 'CARD SALESRETURN' AS ACCOUNT, 'CARD SALESRETURN' AS ACCOUNT,NULL AS DEBIT,SUM(Card) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(CARD,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '004' AS ID,'' as VNO, DATE, 'CHEQUE SALESRETURN' AS ACCOUNT,'CHEQUE SALESRETURN' AS ACCOUNT,NULL AS DEBIT,SUM(Cheque) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(CHEQUE,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            M += " SELECT '005' AS ID,'' as VNO, DATE, 'UPI SALESRETURN' AS ACCOUNT,'UPI SALESRETURN' AS ACCOUNT, NULL AS DEBIT,SUM(UPI) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(UPI,0)<>0 GROUP BY DATE,Company" & vbCrLf
            M += " UNION ALL " & vbCrLf
            ' Purchases are debited per Type, with a NULL Type grouped and labelled as
            ' 'OLDPURCHASE'.
            M += " SELECT '011' AS ID,'' as VNO,date,isnull(Type,'OLDPURCHASE')  As ACCOUNT,isnull(Type,'OLDPURCHASE')  As ACCOUNT,Sum(InvoiceValue ) as Debit, NULL as Credit,Company from PURCHASE_Header Group By Date,ISNULL(Type ,'OLDPURCHASE'),Company" & vbCrLf
            M += " UNION ALL" & vbCrLf
            ' Bank entries of Cash_Header are labelled Received when Debit is 0 and Paid
            ' otherwise; zero sides become NULL before summing, so a side with no amount stays
            ' blank instead of showing 0.
            M += " SELECT '012' AS ID,'' AS VNO,Date,Account ,Particular,sum(Debit),Sum(Credit),Company from (Select DATE,(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT) AS Account,(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT) + case when Debit =0 then ' Received' else ' Paid' end  as Particular  ,case when (Debit )=0 then null else (Debit)  end as Debit, case when (Credit)=0 then null else (Credit)  end  as Credit    ,Company FROM Cash_Header  SH  Where TYPE='BANK' )T Group By Particular,DAte,Account,Company" & vbCrLf
            M += " UNION ALL" & vbCrLf
            ' Cash, pawn payment and pawn receipt lines are labelled by voucher prefix (crv, cp,
            ' pr, lp) into four fixed texts, so two CRV vouchers of 500 and 700 on one date and
            ' company merge into a single ' Chit receipt' line of 1200. Other vouchers keep the
            ' account name plus comment and group only with identical text.
            M += " Select Id,Null as VNo,Date,account1, Account,sum(Debit),Sum(credit),Company from ( SELECT '013' AS ID,VNO,DATE,case when vno like 'crv%' then ' Chit receipt' when vno like 'cp%' then ' Chit payment' when vno like 'pr%' then ' Pawn receipt' when  vno like 'lp%' then ' Pawn payment' else  (SELECT NAME  FROM Master_Account WHERE ID=SH.Account  ) end  as account1,case when vno like 'crv%' then ' Chit receipt' when vno like 'cp%' then ' Chit payment' when vno like 'pr%' then ' Pawn receipt' when  vno like 'lp%' then ' Pawn payment' else ' ('+(SELECT NAME  FROM Master_Account WHERE ID=SH.Account  ) +') '+isnull(sh.Comment1,'')  end  as account ,case when Debit=0 then null else Debit end as Debit ,case when Credit=0 then null else Credit  end as Credit ,Company   FROM Cash_Body SH  Where (TYPE='CASH' OR TYPE='PAWN PAYMENT' OR TYPE='Pawnreceipt') and (isnull(credit,0) <>0 or isnull(debit,0)<>0) )t Group by Id,Date,Account,account1,Company" & vbCrLf
            M += " UNION ALL" & vbCrLf
            ' Bank-type body lines are listed one per entry unless the account is of type 1; the
            ' text joins account, contra, comment and type.
            M += " SELECT '014' AS ID,VNO, DATE,(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT),(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT)+' ('+(SELECT NAME  FROM Master_Account WHERE ID=SH.Contra ) +') '+' '+isnull(Comment1,'')+' '+Type  ,case when dEBIT=0 then null else dEBIT  end  ,case when CREDIT=0 then null else CREDIT end  ,Company   FROM Cash_Body SH  Where TYPE='BANK' and (SELECT AccountType   FROM Master_Account WHERE ID=SH.account )<>1" & vbCrLf
            M += " UNION ALL" & vbCrLf
            ' Opening balances of type 1 accounts are dated the day before StartDATE of company 1
            ' and carry a NULL Company, so a filter on a Company value leaves them out.
            M += " SELECT '015' AS ID,'' as VNO, (Select dateadd(day,-1,StartDATE) from Master_Company  Where ID=1),Name,Name  , Credit_OLD ,Debit_OLD ,null as Company   FROM Master_Account  SH where AccountType in (1)" & vbCrLf
            s = Cmd_Execute(M)
            If s Then
                Cmd_Execute("Delete From View_Updates Where Name='P_Daybook'")
                Cmd_Execute("Insert Into View_Updates Values('P_Daybook',5)")
            End If
        End If

        ' This UPDATE changes only an existing row named 'Updates'; when there is none it affects
        ' no rows and inserts nothing.
        Cmd_Execute("Update View_Updates SET Value1=1 Where Name='Updates'")


    End Sub
   
End Module
