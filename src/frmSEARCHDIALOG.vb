Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports DevExpress.XtraReports.UI
''' <summary>
''' Modal lookup dialog. LOADQUERY picks a SQL template by Me.Tag and the grid shows its rows. The
''' text box and grid handlers then copy the chosen row's key (column 0) into SEARCHTXT.Tag and its
''' display text (column 1) into SEARCHTXT.Text, and the dialog closes with DialogResult.OK.
''' Table_Name, AccessibleName and AccessibleDescription carry caller-supplied table names, account
''' values and extra SQL filter text into the templates.
''' </summary>
Public Class frmSEARCHDIALOG
    ''' <summary>
    ''' Complete SQL text run when Me.Tag is "MANUAL". It goes through the same #VALUES#
    ''' substitution as the built-in templates, so it may use that placeholder to follow the typed
    ''' text.
    ''' </summary>
    Public ManualQuery As String = ""
    Dim STRURL As String = ""
    ''' <summary>
    ''' Template from the last LOADQUERY, still holding the #VALUES# placeholder.
    ''' SEARCHTXT_TextChanged substitutes it again on every edit, and while it is empty no requery
    ''' happens.
    ''' </summary>
    Dim QUERY As String = ""
    ''' <summary>
    ''' Last substituted query run from the text box.
    ''' </summary>
    Dim QRY As String = ""
    ''' <summary>
    ''' True while a handler writes a grid row into SEARCHTXT, so the TextChanged that follows does
    ''' not requery and shrink the list down to that single value.
    ''' </summary>
    Dim GridSearch As Boolean = False
    ''' <summary>
    ''' Supplies the table for the INVOICE and PURCHASE_BILL_SEARCH templates and the Type value for
    ''' the order-report templates. In INVOICE its text also decides whether supplier or customer
    ''' accounts are searched.
    ''' </summary>
    Public Table_Name As String = ""
    ''' <summary>
    ''' Switches between 0 and 1 so that SEARCHTXT_KeyDown, wired to both KeyDown and KeyUp, acts
    ''' only on the first of the two events a keystroke raises.
    ''' </summary>
    Dim S_txt_count As Integer = 0
    ''' <summary>
    ''' Builds the query for the current Me.Tag, runs it with the current search text and formats
    ''' the grid. Most tags fill SELECT_CON, TableName and Where_Condtion, which are then joined
    ''' into QUERY; the tags handled inside the final block replace QUERY whole. Every template
    ''' marks the search text with #VALUES#, which is replaced just before execution.
    ''' </summary>
    Public Sub LOADQUERY()
        Dim COUNT_COMPANY As Integer = 0
        Dim QUERY_COMPANY As String = ""
        If COUNT_COMPANY = 1 Then
            QUERY_COMPANY = " And Company='" & CType(MAINFORM.CompanyName, DevExpress.XtraBars.BarItem).Tag & "' "
        End If
        Dim TableName As String = ""
        Dim Where_Condtion As String = ""
        Dim SELECT_CON As String = ""
        QUERY = ""
        ' For many tags AccessibleDescription is spliced in just before ORDER BY. The caller must
        ' leave it empty or pass a fragment that continues the WHERE clause, for example one
        ' starting with And.
        If Me.Tag = "UNIT" Then
            SELECT_CON = " Top(50) ID,Name,Qty,Description"
            TableName = " Master_Unit "
            Where_Condtion = "(Name Like '%#VALUES#%') " + Me.AccessibleDescription + " ORDER BY Name"
        End If
        If Me.Tag = "Labproduct_Header" Then
            ' Lab headers return a constant 0 as ID, so the selection handlers put 0 in
            ' SEARCHTXT.Tag and the voucher number (column 1) in SEARCHTXT.Text. Patient name,
            ' full name, phone and city come from Master_Account through correlated subqueries on
            ' lh.patient.
            SELECT_CON = " Top(50)0 as ID, vno,Date,(Select Name from master_account where lh.patient=id) as Patient,(Select fullname from master_account where lh.patient=id) as fullname,(Select phone1 from master_account where lh.patient=id) as cell,(Select city from master_account where lh.patient=id) as city,age "
            TableName = " Labproduct_Header lh "
            ' Style 103 of Convert renders dates as dd/mm/yyyy, so typing part of a date such as
            ' 05/03 matches dates by their displayed text.
            Where_Condtion = "((vno Like '%#VALUES#%') or (Convert(Varchar(20),Date,103) Like '%#VALUES#%') or (Select Name from master_account where lh.patient=id) Like '%#VALUES#%' or (Select fullName from master_account where lh.patient=id)  Like '%#VALUES#%' or (Select city from master_account where lh.patient=id)  Like '%#VALUES#%' or (Select phone1 from master_account where lh.patient=id)  Like '%#VALUES#%')  " + Me.AccessibleDescription + "  ORDER BY dbo.removechar(vno)"
        End If
        If Me.Tag = "Labreport_Header" Then
            SELECT_CON = " Top(50)0 as ID, vno,Date,(Select Name from master_account where lh.patient=id) as Patient,(Select fullname from master_account where lh.patient=id) as fullname,(Select phone1 from master_account where lh.patient=id) as cell,(Select city from master_account where lh.patient=id) as city,age "
            TableName = " Labreport_Header lh "
            Where_Condtion = "(vno Like '%#VALUES#%') or (Convert(Varchar(20),Date,103) Like '%#VALUES#%') or (Select Name from master_account where lh.patient=id) Like '%#VALUES#%' or (Select fullName from master_account where lh.patient=id)  Like '%#VALUES#%' or (Select city from master_account where lh.patient=id)  Like '%#VALUES#%' or (Select phone1 from master_account where lh.patient=id)  Like '%#VALUES#%'  ORDER BY dbo.removechar(vno)"
        End If
        If Me.Tag = "TAX" Then
            SELECT_CON = " Top(50) ID,NAME,taxRATE,DESCRIPTION"
            TableName = " Master_Account "
            ' TAX lists only Master_Account rows with AccountType 50 and takes no extra filter
            ' from the caller.
            Where_Condtion = "(Name Like '%#VALUES#%') And AccountType=50 ORDER BY Name"
        End If
        If Me.Tag = "STYLE" Then
            SELECT_CON = " Top(50) ID,NAME,TYPE"
            TableName = " MASTER_STYLE "
            Where_Condtion = "(Name Like '%#VALUES#%') " + Me.AccessibleDescription + " ORDER BY Name"
        End If
        If Me.Tag = "SIZE" Then
            SELECT_CON = " Top(50) ID,NAME,TYPE"
            TableName = " MASTER_SIZE "
            Where_Condtion = "(Name Like '%#VALUES#%') " + Me.AccessibleDescription + " ORDER BY Name"
        End If
        If Me.Tag = "PATTERN" Then
            SELECT_CON = " Top(50) ID,NAME,DESCRIPTION1"
            TableName = " MASTER_PATTERN "
            Where_Condtion = "(Name Like '%#VALUES#%') ORDER BY Name"
        End If
        If Me.Tag = "COLOR" Then
            SELECT_CON = " Top(50) ID,NAME,DESCRIPTION1"
            TableName = " MASTER_COLOR "
            Where_Condtion = "(Name Like '%#VALUES#%') ORDER BY Name"
        End If
        If Me.Tag = "MANUFACTURER" Then
            SELECT_CON = " Top(50) ID,NAME,DESCRIPTION1"
            TableName = " MASTER_MANUFACTURER "
            Where_Condtion = "(Name Like '%#VALUES#%') ORDER BY Name"
        End If
        If Me.Tag = "BULKPRODUCT" Then
            SELECT_CON = " Top(50) ID,Name ,Parent ,Description"
            TableName = " Master_Product "
            ' BULKPRODUCT lists only group rows (ISGroup=1) of Master_Product.
            Where_Condtion = "(Name Like '%#VALUES#%') And ISGroup=1 ORDER BY Name"
        End If
        If Me.Tag = "GPRODUCT" Then
            SELECT_CON = " Top(50) ID,Name ,Shortname as short,Parent ,BatchPrefix as Prefix,Description,Quantity as Balance"
            TableName = " Master_Product "
            Where_Condtion = "(Name Like '%#VALUES#%') and Isgroup=0 " + Me.AccessibleDescription + " ORDER BY Name"
        End If
        If Me.Tag = "ACCOUNTFULL" Then
            SELECT_CON = " Top(50) ID,Name ,Fullname,Address1,City,Phone1 as Phone"
            TableName = " Master_Account "
            ' A row qualifies if any of name, full name, city or phone contains the typed text.
            ' The outer parentheses keep these ORs together, so the caller's fragment is ANDed
            ' with all of them.
            Where_Condtion = "((Name Like '%#VALUES#%') or (Fullname Like '%#VALUES#%') or (City Like '%#VALUES#%') or (Phone1 Like '%#VALUES#%')) " + Me.AccessibleDescription + " ORDER BY Name"
        End If
        If Me.Tag = "PETROLBUNK" Then
            SELECT_CON = " Top(50) ID,Name ,Parent ,Shortname,Description"
            TableName = " Master_Account "
            Where_Condtion = "(Name Like '%#VALUES#%') " + Me.AccessibleDescription + "  AND ISGROUP=0 ORDER BY Name"
        End If
        If Me.Tag = "USERRIGHTS" Then
            SELECT_CON = " ID,Name"
            TableName = " Master_UserRights "
            Where_Condtion = "(Name Like '%#VALUES#%') " + Me.AccessibleDescription + " ORDER BY Name"
        End If
        If Me.Tag = "POINTSCUSTOMER" Then
            SELECT_CON = " Top(50) ID,Name As PointID ,FullName as Name,Phone1 as Mobile,Address1 as Address,City ,Description"
            TableName = " Master_Account "
            Where_Condtion = "Name='#VALUES#' OR ((Name Like '%#VALUES#%') or (Phone1 Like '%#VALUES#%') or (FullName Like '%#VALUES#%')) AND PARTYTYPE='POINTSCUSTOMER' And ISGroup=0 ORDER BY Name"
        End If
        If Me.Tag = "REFERRER" Then
            SELECT_CON = " Top(50) ID,Name ,Parent ,Description"
            TableName = " Master_Account "
            Where_Condtion = "(Name Like '%#VALUES#%') AND PARTYTYPE='REFERRER' And ISGroup=0 ORDER BY Name"
        End If
        If Me.Tag = "CASHBILL_CLEAR" Then
            ' Rows are grouped per voucher, date and account, so each voucher appears once with
            ' its Netamount summed. Only voucher numbers starting with BI are listed, ordered by
            ' the bigint value of dbo.removechar(VNo).
            SELECT_CON = " Top(50) 0 as ID, VNo,(Select Name From Master_Account Where ID=TH.Account) As Name , Convert(Varchar(20),Date,103) As Date,SUM(Netamount) AS Netamount"
            TableName = " Cashbill_Clear th"
            Where_Condtion = "((VNo Like '%#VALUES#%') Or (Convert(Varchar(20),Date,103) Like '%#VALUES#%') Or (Account In(Select ID From Master_Account Where  Name Like '%#VALUES#%' ))  ) and vno like 'BI%'  Group By VNO,Date,Account ORDER BY  convert(bigint,DBO.REMOVECHAR(VNo))"
        End If
        If Me.Tag = "CASH_HEADER" Then
            Dim additionalcond As String = ""
            ' When the Uservisevno_sales option is 1, only vouchers whose Username equals the
            ' logged-in user's id (the Tag of MAINFORM.Username) are listed. The next check drops
            ' that limit when the password typed in PASSWORDFORM belongs to an ADMIN or MANAGER
            ' user; quotes in it are doubled so it stays inside its literal.
            If MAINFORM.GENERAL_OPTIONS_1("Uservisevno_sales") = 1 Then
                additionalcond = " And Username=" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & ""
            End If
            If General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & PASSWORDFORM.TextBox1.Text.Replace("'", "''") & "'", False) <> 0 Then
                additionalcond = " "
            End If
            ' Debit and Credit are shown under each other's names.
            SELECT_CON = " ID,VNO,Convert(Varchar(20),Date,103) As Date,(Select Name from Master_Account Where s.account=id) as Account,Debit as Credit,Credit as Debit"
            TableName = " CASH_HEADER s"
            Where_Condtion = "(VNO Like '%#VALUES#%')  " + Me.AccessibleDescription & additionalcond
        End If
        If Me.Tag = "PRODUCT" Then
            SELECT_CON = " Top(50) ID,Name ,Type,Barcode as Code"
            TableName = " Master_Product "
            ' A product qualifies when its name contains the text or its barcode equals it
            ' exactly. Here AccessibleName, not AccessibleDescription, carries the caller's extra
            ' filter.
            Where_Condtion = "((Name Like '%#VALUES#%') or (Barcode='#VALUES#') ) " + Me.AccessibleName + " ORDER BY Name,LEN(Name)"
        End If
        If Me.Tag = "PURCHASE ORDER" Then
            ' Weight is the sum of Weight over Purchaseorder_Body lines with the same VNo as the
            ' header.
            SELECT_CON = " ID,VNo,Convert(nvarchar(20),Date,103) as Date,(Select Name from Master_account where id=M.Account) as Date,(Select Sum(Weight) from Purchaseorder_Body where M.VNo =VNo) as Weight  "
            TableName = " Purchaseorder_Header M "
            Where_Condtion = " VNo Like '%#VALUES#%'  " + Me.AccessibleName + " ORDER BY VNo"
        End If
        If Me.Tag = "GPRODUCT" Then
            SELECT_CON = " Top(50) ID,Name ,Type,Barcode as Code"
            TableName = " Master_Product "
            Where_Condtion = "(((Name Like '%#VALUES#%') or (Barcode='#VALUES#') ) " + Me.AccessibleName + ") AND Wholesale=1 ORDER BY Name,LEN(Name)"
        End If
        If Me.Tag = "OPRODUCT" Then
            SELECT_CON = " Top(50) ID,Name ,Barcode as Code"
            TableName = " Master_Product "
            ' Name contains the text or barcode equals it, limited to Category Old Gold or Old
            ' Silver, or to Wholesale=1 products.
            Where_Condtion = "((Name Like '%#VALUES#%') or (Barcode='#VALUES#')  ) and (Category='Old Gold' or Category='Old Silver' or Wholesale=1)  ORDER BY Name,LEN(Name)"
        End If
        If Me.Tag = "DAYCASH" Then
            SELECT_CON = " Top(50) ID,VNO,DATE ,BALANCE,TODAYCASH"
            TableName = " Daycash_clear "
            Where_Condtion = "(VNO Like '%#VALUES#%') Or (Convert(Varchar(20),Date,103) Like '%#VALUES#%')"
        End If
        If Me.Tag = "INVOICE" Then
            Dim additionalcond As String = ""
            ' Same per-user limit as CASH_HEADER, but here the ADMIN/MANAGER override is checked
            ' by the logged-in user's ID rather than a typed password.
            If MAINFORM.GENERAL_OPTIONS_1("Uservisevno_sales") = 1 Then
                additionalcond = " And Username=" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & ""
            End If
            If General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And ID='" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & "'", False) <> 0 Then
                additionalcond = " "
            End If
            Dim MasterType As String = ""
            ' Table names containing purchase or openingstock, in any case, search supplier
            ' accounts by name; all others search customer accounts. For example, Purchase_Header
            ' gives Supplier and Sales_Header gives Customer.
            If Table_Name.ToLower.Contains("purchase") Or Table_Name.ToLower.Contains("openingstock") Then
                MasterType = "Supplier"
            Else : MasterType = "Customer"
            End If
            If IsDBNull(Me.AccessibleDescription) Then
                Me.AccessibleDescription = ""
            End If
            SELECT_CON = "   ID,VNo,(Select Name From Master_Account Where ID=TH.Account) As Name , Convert(Varchar(20),Date,103) As Date,Invoicevalue "
            ' Only a Table_Name of exactly PURCHASE_HEADER gets the extra Estimate column, with
            ' nulls shown as 0.
            If Table_Name = "PURCHASE_HEADER" Then
                SELECT_CON &= ",ISNull(ESTIMATEVALUE,0) as Estimate"
            End If
            ' Production headers replace the column list here and the whole condition below. The
            ' user limit, account search and caller fragment therefore do not apply to them, and
            ' no ORDER BY is added.
            If Table_Name.ToUpper.Contains("PRODUCTION_HEADER") Then
                SELECT_CON = "  0 AS ID,VNo as JobNo, Convert(Varchar(20),Date,103) As Date"
            End If
            TableName = Table_Name & " TH "
            ' The text matches the voucher number, the dd/mm/yyyy date, or the name of an account
            ' of MasterType. The user limit is ANDed inside the parentheses and the caller
            ' fragment after them, and the highest IDs come first.
            Where_Condtion = " (((VNo Like '%#VALUES#%') Or (Convert(Varchar(20),Date,103) Like '%#VALUES#%') Or (Account In(Select ID From Master_Account Where PartyType='" & MasterType & "' And Name Like '%#VALUES#%' ))   ) " & additionalcond & ") " & Me.AccessibleDescription & "  ORDER BY  ID Desc"
            If Table_Name.ToUpper.Contains("PRODUCTION_HEADER") Then
                Where_Condtion = "  (VNo Like '%#VALUES#%') Or (Convert(Varchar(20),Date,103) Like '%#VALUES#%') "
            End If
        End If
        ' Any tag containing one of these four words, in any case, reads Orderreport filtered by
        ' Type = Table_Name and Account = AccessibleName. It shows one row per voucher, date and
        ' value, with quantities summed.
        If Me.Tag.ToString.ToLower().Contains("deliverynote") Or _
            Me.Tag.ToString.ToLower().Contains("salesorder") Or _
            Me.Tag.ToString.ToLower().Contains("purchaseorder") Or _
            Me.Tag.ToString.ToLower().Contains("materialreceipt") Then
            Dim additionalcond As String = ""
            SELECT_CON = " Top(50) 0 as ID, VNo,Date,Sum(Quantity) As Qty,Invoicevalue "
            TableName = " Orderreport TH "
            Where_Condtion = " VNo Like '%#VALUES#%' And Type='" & Table_Name & "' And Account='" & Me.AccessibleName & "' Group By VNo,Date,Invoicevalue "
        End If
        ' Because of Me.Tag <> "", this block runs for every non-empty tag, including those that
        ' only set QUERY below. For those tags the text joined from the empty parts is replaced
        ' before it runs.
        If TableName <> "" Or Me.Tag <> "" Then
            If Where_Condtion <> "" Then
                ' Only the column list is uppercased, so column headers from these templates
                ' appear in capitals.
                QUERY = "SELECT " & SELECT_CON.ToUpper & " FROM " & TableName & " WHERE " & Where_Condtion
            Else
                QUERY = "SELECT " & SELECT_CON.ToUpper & " FROM " & TableName
            End If
            If Me.Tag = "PURCHASE_BILL_SEARCH" Then
                Dim additionalcond As String = ""
                ' Purchase bill search applies the same per-user option, but no ADMIN/MANAGER
                ' override is checked here.
                If MAINFORM.GENERAL_OPTIONS_1("Uservisevno_sales") = 1 Then
                    additionalcond = " And Username=" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & ""
                End If

                ' When the caller's fragment mentions a date, the typed-text date match is left
                ' out so that only the caller's date rule filters by date. The Try covers an unset
                ' AccessibleDescription: its ToLower call would throw, and the date match would
                ' stay in.
                Dim DateNote As String = " (Convert(Varchar(20),Date,103) Like '%#VALUES#%') Or "
                Try
                    If Me.AccessibleDescription.ToLower.Contains("date") Then
                        DateNote = ""
                    End If
                Catch ex As Exception
                End Try
                TableName = Table_Name & " TH "
                ' Besides voucher number, date and supplier name, the text also matches the
                ' reference number and reference date. Rows with a non-zero VNoID are left out,
                ' and the highest numeric form of dbo.removechar(VNo) comes first.
                QUERY = "Select Top(50) ID,VNo,Term,(Select Name From Master_Account Where ID=TH.Account) As Name , Convert(Varchar(20),Date,103) As Date,Invoicevalue,REFVNo,Convert(Nvarchar(20),RefDate,103) as REFDate,Message from " & TableName & " Where ((Convert(Nvarchar(20),RefDate,103)  Like '%#VALUES#%' Or RefVNo  Like '%#VALUES#%') Or (((VNo Like '%#VALUES#%') Or " & DateNote & " " & " (Account In(Select ID From Master_Account Where PartyType='Supplier' And Name Like '%#VALUES#%' ))   ) " & additionalcond & ")    " + Me.AccessibleDescription & " ) And IsNull(VNoID,0)=0 ORDER BY  convert(bigint,DBO.REMOVECHAR(VNo)) Desc"
            End If
            If Me.Tag = "PHYSICAL_STOCK_HEADER" Then
                ' A voucher qualifies when its number or message contains the text; the highest
                ' numeric form of dbo.removechar(VNo) comes first.
                QUERY = "Select Top(50) ID,VNo,Message, Convert(Varchar(20),Date,103) As Date,Invoicevalue from PHYSICALSTOCK_HEADER TH WHERE VNO Like '%#VALUES#%' oR Message Like '%#VALUES#%' ORDER BY  convert(bigint,DBO.REMOVECHAR(VNo)) Desc"
            End If
            If Me.Tag = "PURCHASEORDER_BILL_SEARCH" Then
                QUERY = "Select Top(50) ID,VNo,(Select Name From Master_Account Where ID=TH.Account) As Name, Convert(Varchar(20),Date,103) As Date,Invoicevalue from PURCHASEORDER_HEADER TH WHERE VNO Like '%#VALUES#%' " + Me.AccessibleDescription + " ORDER BY  convert(bigint,DBO.REMOVECHAR(VNo))"
            End If
            If Me.Tag = "RETURN VNO" Then
                ' Lists return vouchers whose ID is not yet used as ReturnVNo in Sales_Header. The
                ' search text plays no part, so typing does not narrow this list.
                QUERY = " Select ID,VNo,Netamount from Salesreturn_Header Where Term='Return Voucher' and ID Not IN (Select ReturnVNo from Sales_Header) " + Me.AccessibleDescription
            End If
            If Me.Tag = "ADVANCE VNO" Then
                ' Advance is Amount minus Balance plus the net of credits minus debits in
                ' cash_body rows whose comment1 is the order's vno, as Decimal(15,2). For example,
                ' Amount 1000, Balance 400 and credits 200 with no debits give 800. Only orders
                ' with no SalesVNo are listed.
                QUERY = " Select ID,VNo,Amount, Convert(Decimal(15,2),IsNull(Amount,0)-IsNull(Balance,0)+isnull((select sum(isnull(credit,0)-isnull(debit,0)) from cash_body where comment1=sh.vno),0)) as Advance,Balance from Sales_Order_Header sh Where IsNull(SalesVNo,0)=0  " + Me.AccessibleDescription
            End If
            If Me.Tag = "BATCHINFO APPROVAL" Then
                QUERY = " Select TOP(50) Case When Batchno is null then Product+10000000 else BatchNo end as ID, Case When Batchno is Null then (Select BarCode  from Master_Product Where ID=K.Product ) else (Select BatchNO   from Master_BatchList  Where ID=K.Batchno ) end  TagNo,(Select Name from Master_Product Where ID=K.Product ) as Name,(Select Name from Master_Style Where ID= (Select Style   from Master_BatchList  Where ID=K.Batchno ))   Style,Case When Batchno is Null then '' else (Select Name from Master_Size Where ID= (Select Size   from Master_BatchList  Where ID=K.Batchno )) end  Size,TagType ,CASE WHEN (Select ZEROPCS from Master_Product Where ID=K.Product )='ZERO SALES' THEN 0 ELSE  IsNull(Sum(RQty),0)-IsNull(SUm(Iqty),0) END as Pcs,CASE WHEN (Select ZEROPCS from Master_Product Where ID=K.Product )='ZERO SALES' THEN 0 ELSE IsNull(Sum(RWt),0)-IsNull(SUm(IWt),0) End as Weight,Case When Batchno Is null Then (Select Name from Master_Location Where ID=(select Location  from Master_Product Where ID=K.Product )) else  (Select Name from Master_Location Where ID=(select Location  from Master_BatchList Where ID=K.BatchNo )) end as Location from Torlarel_Stock K  where Batchno In (Select ID from Master_Batchlist Where Batchno Like '%#VALUES#%'  ) or Product In (Select ID from Master_Product Where Name Like '%#VALUES#%' or BarCode Like '%#VALUES#%' or (Select Name from Master_Style Where ID= (Select Style   from Master_BatchList  Where ID=K.Batchno )) Like '%#VALUES#%'   ) Group By BatchNo ,Product ,TagType having (IsNull(Sum(RWt),0)-IsNull(SUm(IWt),0))<>0 and (IsNull(Sum(RWt),0)-IsNull(SUm(IWt),0))<>0  "
            End If
            If Me.Tag = "BATCHINFO" Then
                ' Torlarel_Stock is grouped by batch, product and tag type. A row without a batch
                ' uses Product + 10000000 as ID and the product barcode as TagNo, so product 42
                ' gives ID 10000042. Pcs and Weight are received minus issued totals, forced to 0
                ' for products whose ZEROPCS is ZERO SALES. Only groups with a non-zero weight
                ' balance are kept.
                QUERY = " Select TOP(50) Case When Batchno is null then Product+10000000 else BatchNo end as ID, Case When Batchno is Null then (Select BarCode  from Master_Product Where ID=K.Product ) else (Select BatchNO   from Master_BatchList  Where ID=K.Batchno ) end  TagNo,(Select Name from Master_Product Where ID=K.Product ) as Name,(Select Name from Master_Style Where ID= (Select Style   from Master_BatchList  Where ID=K.Batchno ))   Style,Case When Batchno is Null then '' else (Select Name from Master_Size Where ID= (Select Size   from Master_BatchList  Where ID=K.Batchno )) end  Size,TagType ,CASE WHEN (Select ZEROPCS from Master_Product Where ID=K.Product )='ZERO SALES' THEN 0 ELSE  IsNull(Sum(RQty),0)-IsNull(SUm(Iqty),0) END as Pcs,CASE WHEN (Select ZEROPCS from Master_Product Where ID=K.Product )='ZERO SALES' THEN 0 ELSE IsNull(Sum(RWt),0)-IsNull(SUm(IWt),0) End as Weight,Case When Batchno Is null Then (Select Name from Master_Location Where ID=(select Location  from Master_Product Where ID=K.Product )) else  (Select Name from Master_Location Where ID=(select Location  from Master_BatchList Where ID=K.BatchNo )) end as Location from Torlarel_Stock K  where Batchno In (Select ID from Master_Batchlist Where Batchno Like '%#VALUES#%'  ) or Product In (Select ID from Master_Product Where Name Like '%#VALUES#%' or BarCode Like '%#VALUES#%' or (Select Name from Master_Style Where ID= (Select Style   from Master_BatchList  Where ID=K.Batchno )) Like '%#VALUES#%'   ) Group By BatchNo ,Product ,TagType having (IsNull(Sum(RWt),0)-IsNull(SUm(IWt),0))<>0 and (IsNull(Sum(RWt),0)-IsNull(SUm(IWt),0))<>0  "
            End If
            If Me.Tag = "WHOLESALES" Then
                ' Distinct non-empty COMMENT1 texts from WS vouchers, each with ID 0, so the
                ' chosen text lands in SEARCHTXT.Text.
                QUERY = " sELECT 0 AS ID , DATA FROM (SELECT DISTINCT(COMMENT1) AS DATA FROM CASH_BODY WHERE ISNULL(COMMENT1,'')<>'' AND VNO LIKE 'WS%' )T WHERE DATA Like '%#VALUES#%' ORDER BY DATA "
            End If
            If Me.Tag = "BATCH" Then
                ' Only batches with positive stock (received minus issued quantity) are listed.
                ' The text ends after = with one parenthesis still open, so AccessibleName must
                ' supply the product type value followed by ).
                QUERY = " SELECT Top(30) ID,BatchNo as TagNo,(Select Name from Master_Product Where ID=B.Product) as Name,(Select Name from Master_Style  Where ID=B.Style ) as Style,(Select type  from Master_Product Where ID=B.Product) as Type,BWeight as Weight,MakingCharge  as MC, (Select IsNull(Sum(RQty),0)-IsNull(sum(IQty),0) from Torlarel_Stock where B.ID=BatchNo) as Stock FROM MASTER_BATCHLIST B Where (Select IsNull(Sum(RQty),0)-IsNull(sum(IQty),0) from Torlarel_Stock where B.ID=BatchNo) >0 And (Product In (Select ID from Master_Product Where Name Like '%#VALUES#%'  ) OR BatchNo Like '%#VALUES#%') AND ((Select type  from Master_Product Where ID=B.Product)=" & Me.AccessibleName
            End If
            If Me.Tag = "BATCHTAGENTRY" Then
                ' Same as BATCH except that batches with no remaining stock are included.
                QUERY = " SELECT Top(30) ID,BatchNo as TagNo,(Select Name from Master_Product Where ID=B.Product) as Name,(Select Name from Master_Style  Where ID=B.Style ) as Style,(Select type  from Master_Product Where ID=B.Product) as Type,BWeight as Weight,MakingCharge  as MC, (Select IsNull(Sum(RQty),0)-IsNull(sum(IQty),0) from Torlarel_Stock where B.ID=BatchNo) as Stock FROM MASTER_BATCHLIST B Where  (Product In (Select ID from Master_Product Where Name Like '%#VALUES#%'  ) OR BatchNo Like '%#VALUES#%') AND ((Select type  from Master_Product Where ID=B.Product)=" & Me.AccessibleName
            End If
            If Me.Tag = "ACCOUNT" Then
                ' Spaces in the typed text become % wildcards in the first two tests, so ab cd
                ' becomes %ab%cd% and matches the joined name, father name, street, address and
                ' city with those words in that order. OId ranks an exact short name 1, exact
                ' phone 2, exact name 3, name prefix 4 and name contains 5, while rows come out in
                ' ID order.
                QUERY = " Select Top(100) ID,Name,Fathername as Father,Street+' '+Address1 as Address,City,Phone  from (Select Case When Shortname='#VALUES#' Then 1 When Phone1='#VALUES#' Then 2 When Name='#VALUES#' Then 3 When Name Like '#VALUES#%' Then 4 When Name Like '%#VALUES#%' Then 5 Else 6 End as OId,   ID,Name,Fathername,Parent as GroupName,Spoucename,Address1,Street,City,Phone1+'/'+Phone2 as Phone from Master_Account Where (Name Like replace('%#VALUES#%',' ','%') or Name +' '+FatherName+ ' '+Street+' '+' '+Address1+' '+ City Like replace('%#VALUES#%',' ','%') or Name Like '%#VALUES#%' or FullName Like '%#VALUES#%' or ShortName  Like '%#VALUES#%' or Phone1   Like '%#VALUES#%' or Phone2 Like '%#VALUES#%') and isgroup=0 " + Me.AccessibleDescription + ")T Order By ID"
            End If
            If Me.Tag = "ACCOUNT_PAWN" Then
                ' Only ACTIVE pawn loans are searched. Ordering puts a loan number matching the
                ' text first, then loans whose account name contains it, then the rest.
                QUERY = "Select TOP(50) ID,LoanNo ,(Select Name from Master_Account Where ID=M.Account) as Name,(Select Fathername from Master_Account Where ID=M.Account) as Father,(Select Street+' '+Address1 from Master_Account Where ID=M.Account) as Address,(Select City from Master_Account Where ID=M.Account) as City,(Select Phone1 from Master_Account Where ID=M.Account)  as Phone from Pawnbroker  M Where ( (Select Name from Master_Account Where ID=M.Account) Like  '%#VALUES#%' Or (Select Phone1  from Master_Account Where ID=M.Account) Like  '%#VALUES#%' Or (Select Phone2  from Master_Account Where ID=M.Account) Like  '%#VALUES#%' Or (Select Name +' '+FatherName+ ' '+Street+' '+' '+Address1+' '+ City from Master_Account Where ID=M.Account) Like replace('%#VALUES#%',' ','%') Or LoanNo Like  '%#VALUES#%' ) And Status='ACTIVE' Order by (Case When LoanNo Like  '#VALUES#' then 1 when (Select Name from Master_Account Where ID=M.Account) Like  '%#VALUES#%' then 2 else 3 end)"
            End If

            If Me.Tag = "PURCHASE" Then
                ' Same matching as ACCOUNT, without the joined address test, returning only name,
                ' city and phone.
                QUERY = " Select  ID,Name,City,Phone  from (Select Case When Shortname='#VALUES#' Then 1 When Phone1='#VALUES#' Then 2 When Name='#VALUES#' Then 3 When Name Like '#VALUES#%' Then 4 When Name Like '%#VALUES#%' Then 5 Else 6 End as OId,   ID,Name,Parent as GroupName,City,Phone1 as Phone from Master_Account Where (Name Like replace('%#VALUES#%',' ','%') or Name Like '%#VALUES#%' or FullName Like '%#VALUES#%' or ShortName  Like '%#VALUES#%' or Phone1   Like '%#VALUES#%') and isgroup=0 " + Me.AccessibleDescription + ")T Order By ID"
            End If
            If Me.Tag = "INVOICE_PURCHASE" Then
                ' Product shows the name of the smallest product id on the bill. A bill also
                ' matches when any of its lines has a product whose name contains the text.
                QUERY = " Select TOP(50) ID,VNo,(Select Name From Master_Account Where ID=TH.Account) As Name ,(Select Name from Master_Product Where ID=(Select Min (Product) from Purchase_body where vno=th.vno)) as Product, Convert(Varchar(20),Date,103) As Date,Invoicevalue from PURCHASE_HEADER Th Where (((VNo Like '%#VALUES#%') Or (Convert(Varchar(20),Date,103) Like '%#VALUES#%') Or (Account In(Select ID From Master_Account Where   Name Like '%#VALUES#%' )) or VNo In (Select VNo from Purchase_body Where Product in (Select ID from Master_Product Where Name Like '%#VALUES#%'))   ))  ORDER BY  ID"
            End If
            If Me.Tag = "CHITMEMBERS" Then
                ' Only ACTIVE chit members are listed. oid orders an exact ChitNo 0, exact phone
                ' 1, name contains 2, joined details with spaces as wildcards 3, and anything else
                ' 4.
                QUERY = " Select top(50) ID,ChitNo,Name,FatherName,Street,Place,Phone from ( Select Case When ChitNo='#VALUES#' then 0 When (Select Phone1 from Master_Account Where ID=M.AccountID)='#VALUES#' then 1 when (Select Name from Master_Account Where ID=M.AccountID) like  '%#VALUES#%'  then 2 when (Select Name +' '+FatherName+ ' '+Street+' '+' '+Address1+' '+ City from Master_Account Where ID=M.AccountID) like replace('%#VALUES#%',' ','%') then 3 else 4 end as oid,   ID,ChitNo,(Select Name from Master_Account Where ID=M.AccountID) as Name,(Select FatherName  from Master_Account Where ID=M.AccountID) as FatherName,(Select Street  from Master_Account Where ID=M.AccountID) as Street,(Select Address1  from Master_Account Where ID=M.AccountID) as Place,(Select Phone1 from Master_Account Where ID=M.AccountID) as Phone,(Select Name +' '+FatherName+ ' '+Street+' '+' '+Address1+' '+ City from Master_Account Where ID=M.AccountID) as AllDetails from Chitmembers M Where ( (Select Name from Master_Account Where ID=M.AccountID) like  '%#VALUES#%' OR (Select Name +' '+FatherName+ ' '+Street+' '+' '+Address1+' '+ City from Master_Account Where ID=M.AccountID) Like  replace('%#VALUES#%',' ','%') Or ChitNo =  '#VALUES#' or (Select Phone1 from Master_Account Where ID=M.AccountID) = '#VALUES#') And Status='ACTIVE')T order by oid "
            End If
            If Me.Tag = "INVOICE_ESTPURCHASE" Then
                ' Lists purchase orders whose VNo is not yet used as a non-empty OrderNo in
                ' Purchase_Body.
                QUERY = " Select ID,VNo,(Select Name From Master_Account Where ID=TH.Account) As Name ,(Select Name from Master_Product Where ID=(Select Min (Product) from Purchase_body where vno=th.vno)) as Product, Convert(Varchar(20),Date,103) As Date,Invoicevalue from Purchaseorder_HEADER Th Where VNo Like '%#VALUES#%' and  Vno not in (select OrderNo   from Purchase_Body where isnull(orderno,'')<>'')  ORDER BY  ID"
            End If
            If Me.Tag = "DEFAULTBILL" Then
                ' Lists SALES_1 bill layouts whose name starts with the typed text.
                QUERY = " select ID,BillName ,SetDefault as DefaultBill from GUI_Page_Settings Where Billfor='SALES_1' And BillName Like '#VALUES#%'"
            End If
            If Me.Tag = "LOT_PURCHASEBILL" Then
                ' Lists purchase lines of the account in AccessibleName that have no lot entry
                ' yet. The check compares a VNo-Product-Account-Weight text key against
                ' BillNo-Productname-Designer-GrsWeight of Master_LotEntry, with weights as
                ' decimal(15,2). An empty box returns every such line; otherwise only the exact
                ' voucher is kept, so PB12 keeps lines of PB12 only.
                QUERY = " Select ID,VNo ,(Select Name from Master_Product Where ID=B.Product) as Product,(Select Name From Master_Account Where ID=(Select Account from Purchase_Header where VNo=B.VNo )) As Name,(Select  Convert(Varchar(20),Date,103) from Purchase_Header where VNo=B.VNo ) as Date,ProductType,Weight,VNo+'-'+Convert(nvarchar(20),Product)+'-'+IsNull((Select Convert(nvarchar(20),Account)  from Purchase_Header where VNo=B.VNo ),'')   from Purchase_Body B Where VNo+'-'+Convert(nvarchar(20),Product)+'-'+IsNull((Select Convert(nvarchar(20),Account)   from Purchase_Header where VNo=B.VNo )+'-'+Convert(nvarchar(20),convert(decimal(15,2),Weight )),'') Not In (Select IsNull(BillNo,'') +'-' +CONVERT(nvarchar(20),IsNull(Productname,'')  )+'-'+ CONVERT(nvarchar(20),IsNull(Designer,''))+'-'+CONVERT(nvarchar(20),IsNull(convert(decimal(15,2),GrsWeight ),'0')) from Master_LotEntry )  And (Select Account  from Purchase_Header where VNo=B.VNo ) IN ('" + Me.AccessibleName + "') And (VNo='#VALUES#' or ''='#VALUES#') Order By dbo.Removechar(VNo) "
            End If
            If Me.Tag = "LOT_ORDERBILL" Then
                ' Lists sales order lines whose VNo-Product key has no lot entry. The search text
                ' plays no part.
                QUERY = " Select ID,VNo ,(Select Name from Master_Product Where ID=B.Product) as Product,(Select Name From Master_Account Where ID=(Select Account from Sales_Order_Header where VNo=B.VNo )) As Name,(Select  Convert(Varchar(20),Date,103) from Sales_Order_Header where VNo=B.VNo ) as Date,(Select Type from Master_Product Where ID=B.Product) as ProductType,Weight,VNo+'-'+Convert(nvarchar(20),Product)+'-'++IsNull((Select Convert(nvarchar(20),Account)  from Sales_Order_Header where VNo=B.VNo ),'')   from Sales_Order_Body B Where VNo+'-'+Convert(nvarchar(20),Product) Not In (Select BillNo +'-' +CONVERT(nvarchar(20),Productname  )from Master_LotEntry ) "
            End If
            If Me.Tag = "LOCATION" Then
                QUERY = " select ID,Name from Master_Location Where Name Like '#VALUES#%'"
            End If
            If Me.Tag = "ACCOUNTVOUCHER" Then
                ' Lists cash_body rows of AV vouchers whose VNo or account name starts with the
                ' text. The account id serves as ID, so the chosen key is the account, and Amount
                ' is debit plus credit with nulls as 0.
                QUERY = " SELECT Account as ID,(Select Name from Master_Account Where M.Account =ID) as Name,VNo,(Select Name from Master_Product Where M.Product =ID) as Product,Type ,NetWeight ,IsNull(Debit,0) +IsNull(Credit,0) as Amount  FROM Cash_body  M Where ((VNo Like '#VALUES#%' or  (Select Name from Master_Account Where M.Account =ID) Like '#VALUES#%')  ) And VNo Like 'AV%' " + Me.AccessibleDescription & " Order By ID desc "
            End If
            If Me.Tag = "PURITY" Then
                ' The list is a fixed set of literal purity texts, filtered by prefix, each with
                ' ID 0.
                QUERY = " Select 0 as ID,Data from (select '916 BIS HM' as Data Union All select '22 CT' as Data  Union All select '24 CT' as Data Union All select '925' as Data Union All select '75' as Data Union All select '70' as Data Union All select 'Others' as Data)T Where Data  Like '#VALUES#%'"
            End If
            If Me.Tag = "Approval Receipt" Then
                ' Shows sales-approval order lines with weight and quantity reduced by what
                ' Approval_Receipt rows for the same OrderID have already taken. Lines whose
                ' remaining weight is 0 are left out.
                QUERY = "Select ID,(Select Name from Master_Product Where S.Product=ID) +'/'+IsNull((Select Batchno from Master_BatchList  Where S.Product=ID),'')  as Name,Vno,(Select Date from Salesorder_Header where vno=s.vno) as Date,(Select Name from Master_account where id=(Select Account from Salesorder_Header where vno=s.vno)) as Account,Weight-isnull((select Sum(Weight) from Approval_Receipt Where S.ID =OrderID ),0) as Weight,Quantity-isnull((select Sum(Qty ) from Approval_Receipt Where S.ID =OrderID ),0) as Qty from Salesorder_body  s where vno in (select VNo from Salesorder_Header Where Invoicetype='SALES APPROVAL') and (Weight-isnull((select Sum(Weight) from Approval_Receipt Where S.ID =OrderID ),0))<>0"
            End If
            If Me.Tag = "BATCHINFO APPROVAL" Then
                ' ID is the text batch.product, with a missing batch as 0, so no batch and product
                ' 7 give 0.7. AccessibleDescription follows Account= unquoted and must hold the
                ' account value itself, and groups with zero pending weight are dropped.
                QUERY = "Select convert(nvarchar(20),isnull(Batchno,0))+'.'+convert(nvarchar(20),Product) as ID,(Select Name from Master_product where id=m.Product) as Product,(Select Batchno from Master_Batchlist where id=M.BatchNo) as Batchno,sum(Weight) as Weight from ApprovalPending m Where Account=" & Me.AccessibleDescription & " Group By Product,BatchNo Having sum(Weight)<>0"
            End If
            If Me.Tag = "PURITYINFO" Then
                ' Lists purity groups whose Type equals AccessibleDescription and whose name
                ' starts with the text.
                QUERY = " SELECT ID,Name from Master_Group where category='Purity' and Type='" & Me.AccessibleDescription & "' and Name Like '#VALUES#%' "
            End If
            If Me.Tag = "RETURN_BATCHINFO" Then
                QUERY = " Select Convert(Nvarchar(20),Case When BatchNo Is Null Then Product Else BatchNo End)+ ','+Convert(Nvarchar(20),ID) as ID, Case When BatchNo Is Null Then (Select Barcode from Master_Product Where ID=Mb.Product) Else (Select BatchNo from Master_BatchList  Where ID=Mb.Batchno) End as TagNo,VNo,(Select Name from Master_Product Where MB.Product=ID) as Name,VNo,Weight,Wastages ,MakingCharge as MC from Sales_Body Mb Where VNo In (Select VNo from Sales_Header Where Account ='" & Me.AccessibleDescription & "') And (Case When BatchNo Is Null Then (Select Name+' '+BarCode  from Master_Product Where ID=Mb.Product) Else (Select BatchNo from Master_BatchList  Where ID=Mb.Batchno) End) Like '%#VALUES#%'"
            End If
            If Me.Tag = "SEARCHSALESPRODUCTDESCRIPTION" Then
                ' Lists distinct past sales_body descriptions containing the text, each with ID 0.
                QUERY = " Select 0 as ID,data from (Select Distinct(description) as data from sales_body where description Like '%#VALUES#%')T"
            End If
            If Me.Tag = "LOT_SEARCH" Then
                ' Lists COMPLETED lot entries matched by lot number, designer name or product
                ' name.
                QUERY = " Select Top(50) ID,LotNo ,(Select Name from Master_Account Where P.Designer =ID) as Designer,(Select Name from Master_Product Where P.Productname =ID) as Name,Pcs,GrsWeight,Convert(Nvarchar(20),Date,103) as Date  from Master_LotEntry P WHERE   (LOTNO Like '%#VALUES#%' OR (Select Name from Master_Account Where P.Designer =ID) Like '%#VALUES#%' Or (Select Name from Master_Product Where P.Productname =ID)  Like '%#VALUES#%') And Status='COMPLETED'"
            End If
            If Me.Tag = "BARCODE" Then
                QUERY = " select ID,Name from Settings_barcode WHERE Name Like '%#VALUES#%'"
            End If
            If Me.Tag = "MANUAL" Then
                QUERY = ManualQuery
            End If
            ' Single quotes in the typed text are doubled so it stays inside the SQL literals; a'b
            ' becomes a''b. Every #VALUES# in the template receives the same text.
            DGV.DataSource = General_Class.Get_Datatable(QUERY.Replace("#VALUES#", SEARCHTXT.Text.Replace("'", "''")))
            Call ASIGNINDEX()
        End If
        ' The key column is hidden but stays in the grid, and the handlers still read it through
        ' Cells(0).
        If DGV.Columns.Contains("ID") Then
            DGV.Columns("ID").Visible = False
        End If
        If Me.Tag = "MANUAL" Then DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Fill weights are set per tag. The Try absorbs the out-of-range error when a query
        ' returns fewer columns than the weights assume, and weights set before that point are
        ' kept.
        If Me.Tag = "CHITMEMBERS" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 30
                DGV.Columns(2).FillWeight = 40
                DGV.Columns(3).FillWeight = 15
                DGV.Columns(4).FillWeight = 15
                DGV.Columns(5).FillWeight = 15
                DGV.Columns(6).FillWeight = 30
            Catch ex As Exception

            End Try
        End If
        If Me.Tag = "PRODUCT" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 75
                DGV.Columns(2).FillWeight = 10
                DGV.Columns(3).FillWeight = 15
            Catch ex As Exception

            End Try
        End If
        If Me.Tag = "PHYSICAL_STOCK_HEADER" Or Me.Tag = "PURCHASEORDER_BILL_SEARCH" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 20
                DGV.Columns(2).FillWeight = 40
                DGV.Columns(3).FillWeight = 20
                DGV.Columns(4).FillWeight = 20
            Catch ex As Exception

            End Try
        End If

        If Me.Tag = "ACCOUNT" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 30
                DGV.Columns(2).FillWeight = 20
                DGV.Columns(3).FillWeight = 20
                DGV.Columns(4).FillWeight = 20
                DGV.Columns(5).FillWeight = 20
            Catch ex As Exception

            End Try
        End If
        If Me.Tag = "ACCOUNT_PAWN" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 20
                DGV.Columns(2).FillWeight = 30
                DGV.Columns(3).FillWeight = 20
                DGV.Columns(4).FillWeight = 20
                DGV.Columns(5).FillWeight = 20
                DGV.Columns(6).FillWeight = 20
            Catch ex As Exception

            End Try
        End If
        If Me.Tag = "WHOLESALES" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 100
            Catch ex As Exception

            End Try
        End If
        If Me.Tag = "BATCHINFO" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 18
                DGV.Columns(2).FillWeight = 20
                DGV.Columns(3).FillWeight = 12
                DGV.Columns(4).FillWeight = 4
                DGV.Columns(5).FillWeight = 8
                DGV.Columns(6).FillWeight = 10
                DGV.Columns(7).FillWeight = 10
                DGV.Columns(8).FillWeight = 10
            Catch ex As Exception

            End Try
        End If
        If Me.Tag = "LOT_SEARCH" Then
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Try
                DGV.Columns(1).FillWeight = 15
                DGV.Columns(2).FillWeight = 25
                DGV.Columns(3).FillWeight = 25
                DGV.Columns(4).FillWeight = 9
                DGV.Columns(5).FillWeight = 13
                DGV.Columns(6).FillWeight = 13
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Called after every rebind of the grid.
    ''' </summary>
    Public Sub ASIGNINDEX()
        ' Sorting is disabled so rows stay in the query's order and the row numbers written next
        ' match what is displayed.
        For i As Integer = 0 To DGV.ColumnCount - 1
            DGV.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        ' Row headers show 1-based positions, so the first row reads 1.
        For i As Integer = 0 To DGV.Rows.Count - 1
            DGV.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next
    End Sub

    Private Sub SEARCHTXT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SEARCHTXT.TextChanged
        ' Typing clears the STOPENTER flag, so the next Enter in the box accepts the current row.
        Me.AccessibleDefaultActionDescription = ""
        ' Skipped while a handler is writing a grid row into the box, and while no template has
        ' been built yet (QUERY empty).
        If GridSearch = False Then
            If QUERY <> "" Then
                QRY = QUERY.Replace("#VALUES#", SEARCHTXT.Text.Replace("'", "''"))
                DGV.DataSource = General_Class.Get_Datatable(QRY)
                Call ASIGNINDEX()
            End If
        End If
    End Sub
    Private Sub SEARCHTXT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SEARCHTXT.KeyDown, SEARCHTXT.KeyUp
        ' Each keystroke raises KeyDown then KeyUp, and both come here. The first sets the counter
        ' to 1 and goes on; the second resets it to 0 and leaves, so an arrow press moves one row,
        ' not two.
        If S_txt_count = 0 Then : S_txt_count = 1
        Else : S_txt_count = 0 : Exit Sub
        End If
        GridSearch = True
        ' With no current row, the first row is selected on its first visible cell among columns 0
        ' to 2, because making a hidden cell current throws. Column 0 is usually the hidden ID, so
        ' column 1 is the one taken.
        If DGV.CurrentRow Is Nothing Then
            Dim ROWS As Integer = 0
            If DGV.RowCount <> 0 Then
                If DGV.Rows(0).Cells(0).Visible Then
                    DGV.CurrentCell = DGV.Rows(ROWS).Cells(0)
                ElseIf DGV.Rows(0).Cells(1).Visible Then
                    DGV.CurrentCell = DGV.Rows(ROWS).Cells(1)
                ElseIf DGV.Rows(0).Cells(2).Visible Then
                    DGV.CurrentCell = DGV.Rows(ROWS).Cells(2)
                Else
                    Exit Sub
                End If
            End If
        End If
        Dim TRUE_VAL As Boolean = False
        If Not DGV.CurrentRow Is Nothing Then
            ' Down moves only when the current row is not the last, Up only when it is not the
            ' first; the column stays the same. TRUE_VAL records that a move happened.
            If e.KeyCode = Keys.Down Then
                If DGV.CurrentRow.Index + 1 <> DGV.RowCount Then
                    DGV.CurrentCell = DGV.Rows(DGV.CurrentRow.Index + 1).Cells(DGV.CurrentCell.ColumnIndex)
                    TRUE_VAL = True
                End If
            ElseIf e.KeyCode = Keys.Up Then
                If DGV.CurrentRow.Index <> 0 Then
                    DGV.CurrentCell = DGV.Rows(DGV.CurrentRow.Index - 1).Cells(DGV.CurrentCell.ColumnIndex)
                    TRUE_VAL = True
                End If
            End If
        End If
        If TRUE_VAL Then
            If DGV.Rows.Count <> 0 Then
                If Not DGV Is Nothing Then
                    Try
                        ' The new row's text and key go into the box, and the text is selected so
                        ' further typing replaces it. The Try ignores failures such as a DBNull
                        ' text.
                        SEARCHTXT.Text = DGV.CurrentRow.Cells(1).Value
                        SEARCHTXT.Tag = DGV.CurrentRow.Cells(0).Value
                        SEARCHTXT.SelectAll()
                    Catch ex As Exception

                    Finally
                    End Try
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' While STOPENTER is set, Enter only clears the flag, so a second Enter accepts. With
            ' rows present, the current row is copied before closing with OK; with none, the box
            ' keeps the typed text and its Tag keeps the last value (0 after load).
            If Me.AccessibleDefaultActionDescription <> "STOPENTER" Then
                If DGV.Rows.Count <> 0 Then
                    If Not DGV Is Nothing Then
                        Try
                            SEARCHTXT.Text = DGV.CurrentRow.Cells(1).Value
                            SEARCHTXT.Tag = DGV.CurrentRow.Cells(0).Value
                        Catch ex As Exception
                        Finally
                        End Try
                    End If
                End If
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
            Me.AccessibleDefaultActionDescription = ""
        End If
        GridSearch = False
    End Sub
    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyUp, DGV.KeyUp
        ' The grid has already moved by key-up time, so the new current row is copied into the
        ' box; rows whose key is DBNull are not copied. Enter closes with OK using whatever the
        ' box already holds.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            If DGV.Rows.Count <> 0 Then
                GridSearch = True
                If Not IsDBNull(DGV.CurrentRow.Cells(0).Value) Then
                    SEARCHTXT.Text = DGV.CurrentRow.Cells(1).Value
                    SEARCHTXT.Tag = DGV.CurrentRow.Cells(0).Value
                End If
                GridSearch = False
            End If
        ElseIf e.KeyCode = Keys.Enter Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    Public NameDATA As String = ""
    Public SearchValue As String = ""
    Private Sub frmSEARCHDIALOG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' NameDATA, when given, becomes the title; SearchValue prefills the box and 0 is the
        ' default key.
        If NameDATA <> "" Then Me.Text = NameDATA
        ' The flag is set before SearchValue is written; if that write changes the text,
        ' TextChanged clears the flag again. On first load QUERY is still empty, so that
        ' TextChanged runs no query, and LOADQUERY then searches with the prefilled text.
        Me.AccessibleDefaultActionDescription = "STOPENTER"
        SEARCHTXT.Text = SearchValue
        SEARCHTXT.Tag = 0
        Me.BringToFront()
        Call LOADQUERY()
        Try
            ' Puts the caret after the prefilled text. The Try ignores any error from the Select
            ' call.
            SEARCHTXT.Select(SEARCHTXT.Text.Length, SEARCHTXT.Text.Length)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGV.MouseClick
        ' A click copies the clicked row's text and key into the box without requerying; rows with
        ' a DBNull key are skipped.
        If DGV.Rows.Count <> 0 Then
            GridSearch = True
            If Not DGV.CurrentRow Is Nothing Then
                If Not IsDBNull(DGV.CurrentRow.Cells(0).Value) Then
                    SEARCHTXT.Text = DGV.CurrentRow.Cells(1).Value
                    SEARCHTXT.Tag = DGV.CurrentRow.Cells(0).Value
                End If
            End If
            GridSearch = False
        End If
    End Sub


    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2

    Private Sub BTN_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_OK.Click
        ' Accepts whatever text and key the box currently holds.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmSEARCHDIALOG_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus is set in Shown because a control can take focus only once its form is visible.
        SEARCHTXT.Focus()
    End Sub
End Class
