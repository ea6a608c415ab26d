' Runs SQL against the SQL Server database in My.Settings.ConnectionString, brings an existing
' database schema up to date, and queues SMS messages built from stored templates. Update_Database
' checks INFORMATION_SCHEMA.COLUMNS or a settings row for one marker before each block of ALTER,
' CREATE or UPDATE statements, so running it again skips blocks already applied. Send_sms reads
' the templates stored for a form and action, evaluates each template's optional SQL condition,
' and builds the message text with get_sms_message. It then fills the URL placeholders and logs
' the result to Settings_Smsdetails with status '0'. Queries go through SingleInteger,
' SingleString, Get_Datatable and Cmd_Execute, and several template parts are themselves SQL text
' that is executed.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports System.Windows.Forms
Imports System.Drawing
Imports DevExpress.XtraPopupMenu
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo
Imports Newtonsoft
Imports Newtonsoft.Json.JsonConvert
Imports System.Net.Mail
Imports DevExpress.XtraSplashScreen
Imports MySql.Data.MySqlClient

Partial Module General_Class
    ''' <summary>
    ''' Opens an SMO Server over a new SqlConnection built from My.Settings.ConnectionString and
    ''' runs the whole string through ConnectionContext.ExecuteNonQuery, which accepts scripts split
    ''' into batches by GO lines, unlike a plain SqlCommand. Returns True when no exception occurs
    ''' and False otherwise, so callers can only tell success from failure, not the number of rows
    ''' affected.
    ''' </summary>
    Function Update_Information(ByVal Querystr As String) As Boolean
        Try
            Dim server As Microsoft.SqlServer.Management.Smo.Server = New Microsoft.SqlServer.Management.Smo.Server(New Microsoft.SqlServer.Management.Common.ServerConnection(New SqlClient.SqlConnection(My.Settings.ConnectionString)))
            server.ConnectionContext.ExecuteNonQuery(Querystr)
            Return True

        Catch ex As Exception
            ' On failure ConClosed runs first, then Error_Update receives the exception message
            ' with the query text appended directly after it, with no separator, so the failing
            ' statement is kept with the error.
            ConClosed()
            Error_Update(ex.Message + Querystr)
            Return False
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Calls View_Updates first, then applies each schema step only when its marker is absent. For
    ''' blocks of several statements only the marker column is checked, so the other statements run
    ''' only on the pass where the marker is first added. Table names such as 'Master_batchlist' and
    ''' 'Master_Batchlist' are matched in mixed case, which relies on the database collation being
    ''' case-insensitive.
    ''' </summary>
    Sub Update_Database()
        View_Updates()
        Dim result As Boolean
        ' Example: if PawnBroker has no InterestType column, COUNT(*) returns 0, result becomes
        ' True and the ALTER runs. On the next start the count is 1, so the step is skipped.
        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='PawnBroker' AND COLUMN_NAME = 'InterestType'", False) = 0
        If result = True Then Cmd_Execute("Alter Table PawnBroker Add InterestType NVarchar(50) Null")
        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='USER_RIGHTS' AND COLUMN_NAME = 'Company'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table User_Rights Add Company Bigint Null")
            ' The new column starts out null for every existing rights row, so all existing rows
            ' are set to company 1 right after it is added.
            Cmd_Execute("Update User_Rights Set Company=1")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='sales_order_header' AND COLUMN_NAME = 'Username'", False) = 0
        If result = True Then
            ' Username and Salesman are added by one ALTER, but only Username is the marker.
            ' Existing orders get Username 1, while Salesman stays null.
            Cmd_Execute("Alter Table sales_order_header Add Username Bigint Null,Salesman Bigint Null")
            Cmd_Execute("Update sales_order_header Set Username=1")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_batchlist' AND COLUMN_NAME = 'PurchaseTouch'", False) = 0
        If result = True Then
            ' The Master_BatchList column is the marker for both tables, so Master_Account gets
            ' PurchaseTouch only in the same pass.
            Cmd_Execute("Alter Table Master_BatchList Add PurchaseTouch Decimal(15,2) Null")
            Cmd_Execute("Alter Table Master_Account Add PurchaseTouch Decimal(15,2) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_batchlist' AND COLUMN_NAME = 'REMARKS5'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table Master_BatchList Add REMARKS5 NVarchar(50) Null")
            Cmd_Execute("Alter Table Cash_header Add REMARKS5 NVarchar(50) Null")
            Cmd_Execute("Alter Table Cash_body Add REMARKS5 NVarchar(50) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Location_Transfer' AND COLUMN_NAME = 'BatchNo'", False) = 0
        ' Looking up a column of the table about to be created doubles as a table-existence test:
        ' a missing table has no rows in INFORMATION_SCHEMA.COLUMNS, so the count is 0 and CREATE
        ' TABLE runs once.
        If result = True Then Cmd_Execute("CREATE TABLE [dbo].[Location_Transfer](	[ID] [bigint] NULL,	[BatchNo] [bigint] NULL,	[Product] [bigint] NULL,	[LocationFrom] [bigint] NULL,	[LocationTo] [bigint] NULL,	[Qty] [decimal](18, 2) NULL,	[Weight] [decimal](18, 3) NULL,	[Date] [datetime] NULL) ON [PRIMARY]")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_Batchlist' AND COLUMN_NAME = 'P_HMCharges'", False) = 0
        If result = True Then Cmd_Execute("ALTER TABLE Master_Batchlist ADD P_HMCharges Decimal(15,2) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='ChitGroup' AND COLUMN_NAME = 'Prefix'", False) = 0
        If result = True Then Cmd_Execute("ALTER TABLE ChitGroup ADD Prefix nvarchar(20) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='chitmembers' AND COLUMN_NAME = 'OpeningPayment'", False) = 0
        If result = True Then Cmd_Execute("ALTER TABLE chitmembers ADD OpeningPayment Decimal(15,2) Null,OpeningPaymentDate Date Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Purchase_Header' AND COLUMN_NAME = 'OVNoID'", False) = 0
        If result = True Then
            Cmd_Execute("ALTER TABLE Purchase_Header ADD OVNoID bigint Null")
            Cmd_Execute("ALTER TABLE Purchase_Body ADD OVNoID bigint Null")
        End If
        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_Body' AND COLUMN_NAME = 'Comment2'", False) = 0
        If result = True Then Cmd_Execute("ALTER TABLE Cash_Body ADD Comment2 Nvarchar(100) Null,Comment3 Nvarchar(100) Null,Comment4 Nvarchar(100) Null,Comment5 Nvarchar(100) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Purchase_Header' AND COLUMN_NAME = 'Verified'", False) = 0
        If result = True Then
            Cmd_Execute("ALTER TABLE Purchase_Header ADD Verified bigint Null")
            Cmd_Execute("ALTER TABLE Purchasereturn_Header ADD Verified bigint Null")
            Cmd_Execute("ALTER TABLE Purchaseorder_Header ADD Verified bigint Null")
            Cmd_Execute("ALTER TABLE Purchase_Body ADD DustWeight Decimal(15,3) Null")
            Cmd_Execute("ALTER TABLE Purchasereturn_Body ADD DustWeight Decimal(15,3) Null")
            Cmd_Execute("ALTER TABLE Purchaseorder_Body ADD DustWeight Decimal(15,3) Null")
            Cmd_Execute("ALTER TABLE Sales_Order_Header ADD Xerox nvarchar(100) null,sampledetails nvarchar(100) null,otherdetails nvarchar(250) null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_body' AND COLUMN_NAME = 'Charges'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Cash_body Add Charges Decimal(15,2) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Daybook_Entry' AND COLUMN_NAME = 'Debitaccount'", False) = 0
        ' Same table-existence test as Location_Transfer. All columns except Company and Username
        ' are NOT NULL, so inserts into Daybook_Entry must supply every other value.
        If result = True Then Cmd_Execute("CREATE TABLE [dbo].[Daybook_Entry](	[SNo] [bigint] NOT NULL,	[Date] [date] NOT NULL,	[Debitaccount] [bigint] NOT NULL,	[Debit] [decimal](18, 3) NOT NULL,	[Credit] [decimal](18, 3) NOT NULL,	[Narrations] [nvarchar](250) NOT NULL,	[Company] [bigint] NULL,	[Username] [bigint] NULL) ON [PRIMARY]")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='SalesOrder_Body' AND COLUMN_NAME = 'ReturnPcs'", False) = 0
        If result = True Then Cmd_Execute("Alter Table SalesOrder_Body Add ReturnPcs Decimal(15,2) Null,ReturnWeight Decimal(15,2) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_body' AND COLUMN_NAME = 'Charges'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Cash_body Add Charges Decimal(15,2) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_body' AND COLUMN_NAME = 'Charges'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Cash_body Add Charges Decimal(15,2) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Pawnbroker' AND COLUMN_NAME = 'NName'", False) = 0
        If result = True Then
            ' The last item adds PrincipalAmount as a computed column over AmountPaid and the
            ' existing Amount column, so it is never written directly. Example: AmountPaid null
            ' and Amount 5000 gives 0 + 5000 = 5000. The ALTER needs Amount to already exist in
            ' Pawnbroker.
            Cmd_Execute("Alter Table Pawnbroker Add NName	nvarchar(50) Null,NFather nvarchar(50)	Null,NPhone	nvarchar(50)	Null,NAddress	nvarchar(250)	Null,Pledge	int	Null,CurrentDate	date	Null,NImage	image	Null,ItemImage	image	Null,LoanId	nvarchar(50)	Null,CusCode	nvarchar(50)	Null,Silver	smalldatetime	Null,Gold	decimal(10, 3)	Null,Interestamount	decimal(18, 2)	Null,DueNo	decimal(10, 2)	Null,PrincipalDate	date	Null,Booking	decimal(18, 2)	Null,Mode	nvarchar(50)	Null,InterestPaid	decimal(18, 2)	Null,AmountPaid	decimal(18, 2)	Null,PrincipalAmount as	IsNull(AmountPaid,0) +IsNull(Amount,0)")
        End If
        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Pawnbroker_body' AND COLUMN_NAME = 'Qty'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Pawnbroker_body add Qty int null,Description nvarchar(50) null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Pawnbroker' AND COLUMN_NAME = 'AdvanceInterest'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Pawnbroker add AdvanceInterest Decimal(15,2) null,AdvanceInterestRate Decimal(15,2) null,BookingRate Decimal(15,2) null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_Body' AND COLUMN_NAME = 'Interestpaid'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Cash_Body add Interestpaid	decimal(18, 2)	Null,Principalpaid	decimal(18, 2)	Null,Discount	decimal(18, 2)	Null,Excessamount	decimal(18, 2)	Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_LotEntry' AND COLUMN_NAME = 'PPurity'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Master_LotEntry Add PPurity Bigint Null,PTouch Decimal(15,3) Null,PWastagesRate Decimal(15,3) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_Batchlist' AND COLUMN_NAME = 'PureRate'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Master_Batchlist Add PureRate decimal(18, 2) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_Batchlist' AND COLUMN_NAME = 'Pname'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Master_Batchlist Add pname nvarchar(100) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_Lotentry' AND COLUMN_NAME = 'WeightRate'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Master_Lotentry Add WeightRate decimal(18, 2) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_Lotentry' AND COLUMN_NAME = 'VAType'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Master_Lotentry Add VAType nvarchar(20) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_LOCATION' AND COLUMN_NAME = 'Shortname'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Master_LOCATION Add Shortname nvarchar(20) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_Body' AND COLUMN_NAME = 'Tax'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Cash_Body Add Tax Bigint Null,TaxAmount Decimal(15,2) Null,Copper Decimal(15,3) Null,MeltLoss Decimal(15,3) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_Body' AND COLUMN_NAME = 'TaxType'", False) = 0
        If result = True Then Cmd_Execute("Alter Table Cash_Body Add TaxType nvarchar(50) Null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Sales_body' AND COLUMN_NAME = 'DiamondValue'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table Sales_body Add DiamondValue decimal(15,2) Null,StoneValue decimal(15,2) Null")
            Cmd_Execute("Alter Table Salesorder_body Add DiamondValue decimal(15,2) Null,StoneValue decimal(15,2) Null")
            Cmd_Execute("Alter Table Salesreturn_body Add DiamondValue decimal(15,2) Null,StoneValue decimal(15,2) Null")
            Cmd_Execute("Alter Table Hold_body Add DiamondValue decimal(15,2) Null,StoneValue decimal(15,2) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Sales_body' AND COLUMN_NAME = 'HUID'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table Sales_body Add HUID nvarchar(20) Null")
            Cmd_Execute("Alter Table Salesorder_body Add HUID nvarchar(20) Null")
            Cmd_Execute("Alter Table Salesreturn_body Add HUID nvarchar(20) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Sales_body' AND COLUMN_NAME = 'PureGoldRate'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table Sales_body Add PureGoldRate Decimal(15,2) Null,SilverRate Decimal(15,2) Null,GoldRate Decimal(15,2) Null,SilverPureRate Decimal(15,2) Null")
            Cmd_Execute("Alter Table Salesorder_body Add PureGoldRate Decimal(15,2) Null,SilverRate Decimal(15,2) Null,GoldRate Decimal(15,2) Null,SilverPureRate Decimal(15,2) Null")
            Cmd_Execute("Alter Table Salesreturn_body Add PureGoldRate Decimal(15,2) Null,SilverRate Decimal(15,2) Null,GoldRate Decimal(15,2) Null,SilverPureRate Decimal(15,2) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Cash_Header' AND COLUMN_NAME = 'LastInterestpaid'", False) = 0
        If result = True Then Cmd_Execute("Alter table Cash_Header add LastPrincipaldate	date	null,LastInterestpaid	decimal(15, 2)	null,LastReturndate	date null,Due	bigint	null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Chitmembers' AND COLUMN_NAME = 'GiftValue'", False) = 0
        If result = True Then Cmd_Execute("Alter table Chitmembers add GiftValue	Decimal(15,2)	null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Chitreceipt' AND COLUMN_NAME = 'Months'", False) = 0
        If result = True Then
            Cmd_Execute("Alter table Chitreceipt add Months	Decimal(15,2)	null")
            Cmd_Execute("Alter table Chitreceipt add OpeningPaidMonths	Decimal(15,2)	null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Chitreceipt' AND COLUMN_NAME = 'OpeningReceipt'", False) = 0
        ' Order matters here. OpeningReceipt must exist before the new Balance expression can
        ' reference it, and the old Balance must be dropped before a column of the same name can
        ' be added again.
        If result = True Then
            Cmd_Execute("Alter table ChitReceipt add OpeningReceipt	Decimal(15,2)	null")
            Cmd_Execute("ALTER TABLE ChitReceipt DROP COLUMN Balance")
            ' Balance becomes computed from Due minus Paid minus OpeningReceipt, with nulls
            ' counted as 0. Example: Due 1000, Paid 300 and OpeningReceipt null gives 1000 - 300 -
            ' 0 = 700.
            Cmd_Execute("ALTER TABLE ChitReceipt ADD Balance AS [Due]-isnull([Paid],0)-isnull([Openingreceipt],0)")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Sales_Order_Body' AND COLUMN_NAME = 'Description'", False) = 0
        If result = True Then Cmd_Execute("Alter table Sales_Order_Body add Description Nvarchar(150)	null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='SalesOrder_Body' AND COLUMN_NAME = 'Sno'", False) = 0
        If result = True Then Cmd_Execute("Alter table SalesOrder_Body add Sno integer	null")

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='PawnBroker_Body' AND COLUMN_NAME = 'LoanNo'", False) = 0
        If result = True Then
            Cmd_Execute("Alter table PawnBroker_Body add LoanNo nvarchar(20) Null,Value Decimal(15,2) Null")
            Cmd_Execute("Alter table PawnBroker add AnnualIncome Decimal(15,2) Null")
        End If

        ' This marker is a data row rather than a column. Only GOLDAVG is counted, so SILVERAVG is
        ' inserted only in the same pass, and both start with all four values set to '0'.
        result = SingleInteger("SELECT COUNT(*) FROM General_Settings Where Description = 'GOLDAVG'", False) = 0
        If result = True Then
            Cmd_Execute("Insert Into General_Settings(Description,Value1,Value2,Value3,Value4)Values('GOLDAVG','0','0','0','0')")
            Cmd_Execute("Insert Into General_Settings(Description,Value1,Value2,Value3,Value4)Values('SILVERAVG','0','0','0','0')")
        End If
        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Sales_Body' AND COLUMN_NAME = 'PureRate'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table Sales_body Add PureRate Decimal(15,2) Null")
            Cmd_Execute("Alter Table Salesorder_body Add PureRate Decimal(15,2) Null")
            Cmd_Execute("Alter Table Salesreturn_body Add PureRate Decimal(15,2) Null")
        End If
        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Salesorderchit_body' AND COLUMN_NAME = 'ID'", False) = 0
        If result = True Then
            ' Creates Salesorderchit_body with an IDENTITY key, using its ID column as the
            ' existence marker.
            Cmd_Execute("CREATE TABLE [dbo].[Salesorderchit_body](	[ID] [bigint] IDENTITY(1,1) NOT NULL,	[VNoID] [int] NULL,	[VNo] [varchar](100) NOT NULL,	[Type] [nvarchar](10) NOT NULL,	[date] [date] NULL,	[AccountID] [bigint] NULL,	[ChitGroupID] [bigint] NULL,	[ChitMemberID] [bigint] NULL,	[Maturity] [nvarchar](50) NULL,	[CreditedGold] [decimal](18, 4) NULL,	[CreditedAmount] [decimal](18, 4) NULL,	[Username] [bigint] NULL,	[Company] [bigint] NULL) ON [PRIMARY]")
            Cmd_Execute("ALTER TABLE SALESORDER_BODY DROP COLUMN IDV")
            ' IDV on SALESORDER_BODY is dropped and re-added as an IDENTITY column, so SQL Server
            ' renumbers every existing row from 1 and the previous IDV values are lost.
            Cmd_Execute("ALTER TABLE SALESORDER_BODY ADD [IDV] [bigint] IDENTITY(1,1) NOT NULL")
        End If
        ' If no account has ROOT 'VOUCHER', the row with ID 17 is relabelled as VOUCHER in all
        ' five columns. If no row 17 exists, nothing changes and the check matches again on every
        ' later run.
        result = SingleInteger("Select Count(*) from Master_Account Where ROOT = 'VOUCHER'", False) = 0
        If result = True Then
            Cmd_Execute("Update Master_Account set ROOT ='VOUCHER',Parent ='VOUCHER',pARTYTYPE ='VOUCHER',Child ='VOUCHER',NAME='VOUCHER' WHERE ID=17")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Chitgroup' AND COLUMN_NAME = 'GiftTerm'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table Chitgroup Add GiftCount Integer Null,GiftValue Integer Null,GiftTerm Nvarchar(100) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Chitgroup' AND COLUMN_NAME = 'Cash'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table Chitgroup Add Cash Nvarchar(100) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='MASTER_PRODUCT' AND COLUMN_NAME = 'AVGCost'", False) = 0
        If result = True Then
            Cmd_Execute("Alter Table MASTER_PRODUCT Add AVGCost Decimal(15,2) Null")
        End If

        result = SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='Master_WMTable' AND COLUMN_NAME = 'Product'", False) = 0
        If result = True Then
            ' The table is created with a clustered primary key on the identity Id column, and
            ' Product is used as the existence marker.
            Cmd_Execute("CREATE TABLE [dbo].[Master_WMTable](	[Id] [bigint] IDENTITY(1,1) NOT NULL,	[Product] [bigint] NULL,	[Weightfrom] [decimal](18, 3) NULL,	[Weightto] [decimal](18, 3) NULL,	[Wastages] [decimal](18, 3) NULL,	[MakingCharges] [decimal](18, 0) NULL,	[Time] [nvarchar](50) NULL, CONSTRAINT [PK_Master_WMTable] PRIMARY KEY CLUSTERED (	[Id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]")
            ' WITH CHECK validates existing rows against Master_Product.ID, and the following
            ' CHECK CONSTRAINT leaves the foreign key enabled. From then on, every Product value
            ' written must match a Master_Product ID or be null.
            Cmd_Execute("ALTER TABLE [dbo].[Master_WMTable]  WITH CHECK ADD  CONSTRAINT [FK_Master_WMTable_Master_WMTable] FOREIGN KEY([Product])REFERENCES [dbo].[Master_Product] ([ID])")
            Cmd_Execute("ALTER TABLE [dbo].[Master_WMTable] CHECK CONSTRAINT [FK_Master_WMTable_Master_WMTable]")
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 without doing anything when the SMS general option is 0. It also returns 0 at the
    ''' first template row that throws, after any earlier rows in the loop have already been logged.
    ''' Otherwise it returns 1.
    ''' </summary>
    Function Send_sms(ByVal form As String, ByVal action As String, ByVal vno As String) As Integer
        Dim dt As DataTable = New DataTable()
        If My.Forms.MAINFORM.GENERAL_OPTIONS_1("SMS") = 0 Then Return 0
        ' Quotes in form and action are doubled before being embedded. The form argument is
        ' matched against the Subform column, so one call can select several templates.
        dt = Get_Datatable("Select condition,[Name],[Form],[Subform],[Action],[Message],[Sender],[Receiver],[Status],url From Settings_Smssettings Where Subform=N'" & form.Replace("'", "''") & "' and Action='" & action.Replace("'", "''") & "'")
        ' Each matching template row is evaluated and logged on its own, so one call can queue
        ' several messages for the same voucher.
        For i As Integer = 0 To dt.Rows.Count - 1
            Try
                Dim name As String = dt.Rows(i)("name")
                Dim form1 As String = dt.Rows(i)("form")
                Dim subform As String = dt.Rows(i)("subform")
                Dim action1 As String = dt.Rows(i)("action")
                ' Stored template text uses the character আ in place of a single quote, and it is
                ' turned back into a quote before use. The condition, url, sender and receiver
                ' fields get the same treatment.
                Dim message As String = dt.Rows(i)("message").Replace("আ", "'")
                ' The condition is SQL text in which #field# becomes the voucher number with its
                ' quotes doubled. Example: for vno S1, "SELECT COUNT(*) FROM T WHERE
                ' VNo='#field#'" is run with VNo='S1', and a result of 0 skips this template.
                Dim condition As String = dt.Rows(i)("condition").Replace("আ", "'").Replace("#field#", vno.Replace("'", "''"))
                Dim status As String
                ' An empty condition means the template is always sent.
                If condition <> "" Then
                    If (SingleInteger(condition, False)) = 0 Then Continue For
                End If
                ' The message template is expanded into final text before it is placed in the URL.
                message = get_sms_message(message, vno)
                Dim url As String = dt.Rows(i)("url").Replace("আ", "'")
                ' #message# is filled in before #sender# and #receiver#, with the message text
                ' escaped for use in the URL.
                url = url.Replace("#message#", Uri.EscapeDataString(message))
                ' Sender and receiver are also SQL templates, run through SingleString with
                ' #field# replaced. Their results, not the templates, go into the URL and the log
                ' row.
                Dim sender As String = SingleString(dt.Rows(i)("sender").ToString.Replace("আ", "'").Replace("#field#", vno.Replace("'", "''")))
                Dim receiver As String = SingleString(dt.Rows(i)("receiver").ToString.Replace("আ", "'").Replace("#field#", vno.Replace("'", "''")))
                ' Unlike the message, the sender and receiver values are inserted into the URL
                ' without escaping.
                url = url.Replace("#sender#", sender)
                url = url.Replace("#receiver#", receiver)
                ' The Message column of Settings_Smsdetails receives the finished URL, not the
                ' bare message text, and Status is set to '0' for every row logged here.
                status = Cmd_Execute("insert into [Settings_Smsdetails]([Name],[Form],[Subform],[Action],[Message],[Sender],[Receiver],[Status])values ('" & name.Replace("'", "''") & "','" & form1.Replace("'", "''") & "','" & subform.Replace("'", "''") & "',N'" & action1.Replace("'", "''") & "',N'" & url.Replace("'", "''") & "',N'" & sender.Replace("'", "''") & "',N'" & receiver.Replace("'", "''") & "','0')")

                Try
                    Dim formparent As String = form.Split("_")(0)
                    ' For every template row that gets logged, SP_Edited_History runs with the
                    ' voucher number and the fixed argument 'SALES', whatever the form. Any
                    ' exception inside this inner Try is discarded, so it never triggers the outer
                    ' handler that returns 0.
                    Cmd_Execute("EXECUTE [dbo].[SP_Edited_History] '" & vno.Replace("'", "''") & "','SALES'")

                Catch ex As Exception

                End Try
            Catch ex As Exception
                ' The first exception in any row ends the whole loop, so later templates for the
                ' same form and action are not processed.
                Return 0
            End Try
        Next
        ' Also reached when no template matches or when every condition returns 0, so 1 does not
        ' mean that any message was queued.
        Return 1

    End Function

    ''' <summary>
    ''' Builds the message text from pieces separated by ~. Each piece, with #field# filled in, is
    ''' first run as a query through SingleString, and a non-empty result replaces the piece.
    ''' Example: for vno S12, "Bill ~SELECT Amt FROM T WHERE VNo='#field#'~ due" gives "Bill 500.00
    ''' due" when the query returns 500.00.
    ''' </summary>
    Function get_sms_message(ByVal str As String, ByVal vno As String) As String
        Dim SpliStr() As String
        Dim SpliStr1 As String
        SpliStr = str.Split("~")
        get_sms_message = ""
        For i As Integer = 0 To SpliStr.Length - 1
            ' In the version run as a query, the voucher number has its quotes doubled so it can
            ' sit inside SQL string literals.
            SpliStr1 = SingleString(SpliStr(i).Replace("#field#", vno.Replace("'", "''")))
            ' An empty query result means the piece is kept as literal text. So plain words depend
            ' on SingleString returning an empty string for text that is not a valid query or that
            ' returns nothing.
            If SpliStr1 = "" Then
                ' The literal fallback uses the voucher number unchanged, without doubled quotes,
                ' because this text is message content and not SQL.
                get_sms_message = get_sms_message & SpliStr(i).Replace("#field#", vno)
            Else
                get_sms_message = get_sms_message & SpliStr1
            End If
        Next
    End Function
End Module
