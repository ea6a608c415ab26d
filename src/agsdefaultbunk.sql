-- agsdefaultbunk: the template database of SelnoNix, as a T-SQL script.
-- frmCOMPANY makes a new company with RESTORE DATABASE <name> FROM DISK = '<exe folder>\agsdefaultbunk';
-- the SQL Server in stubs/SqlServer restores from this script by running it, batch by batch,
-- split on lines that hold only GO.
--
-- Sign in as user ADMIN with password admin (user type ADMIN, all menu rights in company 1).
--
-- What it holds: every table and view the program reads (columns and types as the code uses them,
-- IDs as IDENTITY(1,1)), including the columns that General_Class.Update_Database would add and the
-- six views (with their View_Updates version rows) that General_Class.View_Updates would build, so
-- that both run at login without changing anything; dbo.removechar, dbo.Proc_BackUP,
-- dbo.SP_Edited_History; and the rows the program needs to run: company 1, the ADMIN user and its
-- rights, MENU_SETTINGS for every ribbon page, group and item of MAINFORM, the General_Settings keys
-- that must hold a value, the voucher-type accounts with their voucher prefixes, a cash account,
-- the Voucher and Creditcard accounts and two tax accounts.
-- ===== Tables =====
CREATE TABLE [dbo].[Bunk_Stock] (
    [Date] date NULL,
    [Diesel] decimal(18,3) NULL,
    [Petrol] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Cash_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [AccountType] bigint NULL,
    [allselect] nvarchar(100) NULL,
    [Amount] decimal(18,3) NULL,
    [BatchNo] bigint NULL,
    [billingTime] datetime NULL,
    [CardType] nvarchar(100) NULL,
    [Charges] decimal(15,2) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [ChitGroup] bigint NULL,
    [ChitGroupID] bigint NULL,
    [ChitMemberID] bigint NULL,
    [ChitReceiptID] bigint NULL,
    [Comment1] nvarchar(100) NULL,
    [Comment2] nvarchar(100) NULL,
    [Comment3] nvarchar(100) NULL,
    [Comment4] nvarchar(100) NULL,
    [Comment5] nvarchar(100) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [Copper] decimal(15,3) NULL,
    [Credit] decimal(18,3) NULL,
    [Date] date NULL,
    [Debit] decimal(18,3) NULL,
    [Discount] decimal(18,2) NULL,
    [Excessamount] decimal(18,2) NULL,
    [GoldGain] decimal(18,3) NULL,
    [Interestpaid] decimal(18,2) NULL,
    [MeltLoss] decimal(15,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [Pbid] bigint NULL,
    [Principalpaid] decimal(18,2) NULL,
    [Product] bigint NULL,
    [ProductType] nvarchar(100) NULL,
    [Purity] bigint NULL,
    [Quantity] decimal(18,3) NULL,
    [Rate] decimal(18,3) NULL,
    [Remarks5] nvarchar(50) NULL,
    [Stock] nvarchar(50) NULL,
    [Tax] bigint NULL,
    [TAXAmount] decimal(15,2) NULL,
    [TaxType] nvarchar(50) NULL,
    [Touch] decimal(18,3) NULL,
    [Type] nvarchar(100) NULL,
    [UPI] nvarchar(100) NULL,
    [Username] bigint NULL,
    [VNo] nvarchar(50) NULL,
    [Weight] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Cash_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [AccountType] bigint NULL,
    [allselect] nvarchar(100) NULL,
    [CardType] nvarchar(100) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Company] bigint NULL,
    [CompanyName] decimal(18,3) NULL,
    [Contra] bigint NULL,
    [Credit] decimal(18,3) NULL,
    [Date] date NULL,
    [Debit] decimal(18,3) NULL,
    [Due] bigint NULL,
    [LastInterestpaid] decimal(15,2) NULL,
    [LastPrincipaldate] date NULL,
    [LastReturndate] date NULL,
    [Pbid] bigint NULL,
    [Remarks] nvarchar(100) NULL,
    [Remarks5] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [UPI] nvarchar(100) NULL,
    [Username] bigint NULL,
    [VNo] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[ChitGroup] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Amount] decimal(18,3) NULL,
    [Cash] nvarchar(100) NULL,
    [Date] date NULL,
    [Due] decimal(18,3) NULL,
    [GiftCount] int NULL,
    [GiftTerm] nvarchar(100) NULL,
    [GiftValue] decimal(18,3) NULL,
    [Months] decimal(18,3) NULL,
    [Name] nvarchar(100) NULL,
    [Prefix] nvarchar(20) NULL,
    [Scheme] nvarchar(100) NULL,
    [Status] int NULL,
    [Time] nvarchar(30) NULL,
    [Type] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Chitmembers] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [AccountID] bigint NULL,
    [Cashback] decimal(18,3) NULL,
    [ChitGroup] bigint NULL,
    [ChitNo] nvarchar(50) NULL,
    [Company] bigint NULL,
    [Date] date NULL,
    [Gift] decimal(18,3) NULL,
    [GiftValue] decimal(15,2) NULL,
    [MaturityDate] date NULL,
    [OpeningPayment] decimal(15,2) NULL,
    [OpeningPaymentDate] date NULL,
    [PaymentVno] nvarchar(100) NULL,
    [SNo] bigint NULL,
    [Status] nvarchar(50) NULL,
    [Months] decimal(15,2) NULL
)
GO

CREATE TABLE [dbo].[ChitPayment] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [ActionDate] date NULL,
    [ActionTime] nvarchar(30) NULL,
    [Casor] decimal(18,3) NULL,
    [ChitGroup] bigint NULL,
    [ChitValue] decimal(18,3) NULL,
    [Com] decimal(18,3) NULL,
    [Discount] decimal(18,3) NULL,
    [Due] decimal(18,3) NULL,
    [Name] nvarchar(100) NULL,
    [NetPay] decimal(18,3) NULL,
    [SNo] bigint NULL
)
GO

CREATE TABLE [dbo].[Chitreceipt] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [AccountID] bigint NULL,
    [ActionDate] date NULL,
    [ActionTime] nvarchar(30) NULL,
    [Casor] decimal(18,3) NULL,
    [ChitGroup] bigint NULL,
    [ChitMemberID] bigint NULL,
    [ChitPaymentID] bigint NULL,
    [ChitSNo] nvarchar(100) NULL,
    [ChitValue] decimal(18,3) NULL,
    [Com] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Discount] decimal(18,3) NULL,
    [Due] decimal(18,3) NULL,
    [GoldGain] decimal(18,3) NULL,
    [Months] decimal(15,2) NULL,
    [Name] nvarchar(100) NULL,
    [NetPay] decimal(18,3) NULL,
    [OpeningPaidMonths] decimal(15,2) NULL,
    [OpeningReceipt] decimal(15,2) NULL,
    [Paid] decimal(18,3) NULL,
    [PaidDate] date NULL,
    [Payment] nvarchar(100) NULL,
    [Paymentdate] date NULL,
    [ReceiptVNo] nvarchar(50) NULL,
    [SNo] bigint NULL,
    [Balance] AS [Due]-isnull([Paid],0)-isnull([Openingreceipt],0)
)
GO

CREATE TABLE [dbo].[Daybook_Entry] (
    [Company] bigint NULL,
    [Credit] decimal(18,3) NULL,
    [Date] date NULL,
    [Debit] decimal(18,3) NULL,
    [Debitaccount] bigint NULL,
    [Narrations] nvarchar(250) NULL,
    [SNo] bigint NULL,
    [Username] bigint NULL
)
GO

CREATE TABLE [dbo].[EVSANO_Field_Settings] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BaseField] nvarchar(100) NULL,
    [BaseTable] nvarchar(100) NULL,
    [Bill_ID] bigint NULL,
    [Border] nvarchar(100) NULL,
    [BorderStyle] nvarchar(100) NULL,
    [Condition] nvarchar(100) NULL,
    [DataType] nvarchar(100) NULL,
    [DateFormat] nvarchar(100) NULL,
    [DecimalPlace] nvarchar(100) NULL,
    [Field1] nvarchar(100) NULL,
    [Field2] nvarchar(100) NULL,
    [Field3] nvarchar(100) NULL,
    [Field4] nvarchar(100) NULL,
    [FieldName] nvarchar(100) NULL,
    [FieldType] nvarchar(100) NULL,
    [Find1] nvarchar(100) NULL,
    [Find2] nvarchar(100) NULL,
    [Formula] nvarchar(100) NULL,
    [FormulaExpression] nvarchar(100) NULL,
    [FormulaType] nvarchar(100) NULL,
    [Functions] nvarchar(100) NULL,
    [Height] bigint NULL,
    [Horizantal] nvarchar(100) NULL,
    [Line_ID] bigint NULL,
    [Numbertoword] nvarchar(100) NULL,
    [OnPage] nvarchar(100) NULL,
    [PageTotal] decimal(18,3) NULL,
    [Prefix] nvarchar(100) NULL,
    [RemoveChar] nvarchar(100) NULL,
    [Replace1] nvarchar(100) NULL,
    [Replace2] nvarchar(100) NULL,
    [Show1] nvarchar(100) NULL,
    [Show2] nvarchar(100) NULL,
    [Show3] nvarchar(100) NULL,
    [Show4] nvarchar(100) NULL,
    [Sort] nvarchar(100) NULL,
    [Suffix] nvarchar(100) NULL,
    [Table1] nvarchar(100) NULL,
    [Table2] nvarchar(100) NULL,
    [Table3] nvarchar(100) NULL,
    [Table4] nvarchar(100) NULL,
    [Visible] int NULL,
    [Width] bigint NULL
)
GO

CREATE TABLE [dbo].[EVSANO_Line_Settings] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Bill_ID] bigint NULL,
    [Border] nvarchar(100) NULL,
    [BorderStyle] nvarchar(100) NULL,
    [Height] bigint NULL,
    [LineHead] nvarchar(100) NULL,
    [LineName] nvarchar(100) NULL,
    [MergeLine] nvarchar(100) NULL,
    [OnPage] nvarchar(100) NULL,
    [Visible] int NULL,
    [Width] bigint NULL
)
GO

CREATE TABLE [dbo].[EVSANO_Page_Settings] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BaseField] nvarchar(100) NULL,
    [BaseTable] nvarchar(100) NULL,
    [BillFor] nvarchar(100) NULL,
    [BillName] nvarchar(100) NULL,
    [Condition] nvarchar(100) NULL,
    [Copy] bigint NULL,
    [Defaultqueryvno] nvarchar(100) NULL,
    [Height] bigint NULL,
    [MAll] nvarchar(100) NULL,
    [MBottom] bigint NULL,
    [MLeft] bigint NULL,
    [MRight] bigint NULL,
    [MTop] bigint NULL,
    [PaperRows] nvarchar(100) NULL,
    [PaperType] nvarchar(100) NULL,
    [PrinterName] nvarchar(100) NULL,
    [PrintType] nvarchar(100) NULL,
    [SetDefault] bit NULL,
    [Status] int NULL,
    [Tables] nvarchar(100) NULL,
    [Width] bigint NULL,
    [Zoom] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[GridAdjustment] (
    [Display_At] bigint NULL,
    [Field] nvarchar(100) NULL,
    [GridName] nvarchar(100) NULL,
    [LabelName] nvarchar(100) NULL,
    [Readonlyfield] bit NULL,
    [Visiblity] bit NULL,
    [Width] bigint NULL
)
GO

CREATE TABLE [dbo].[GUI_Field_Settings] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BackColor] nvarchar(100) NULL,
    [BackImage] image NULL,
    [BackType] nvarchar(100) NULL,
    [BaseField] nvarchar(100) NULL,
    [BaseTable] nvarchar(100) NULL,
    [Bill_ID] bigint NULL,
    [Border] nvarchar(100) NULL,
    [BorderColor] nvarchar(100) NULL,
    [BorderStyle] nvarchar(100) NULL,
    [BorderWidth] nvarchar(100) NULL,
    [Condition] nvarchar(100) NULL,
    [DataType] nvarchar(100) NULL,
    [DateFormat] nvarchar(100) NULL,
    [DecimalPlace] nvarchar(100) NULL,
    [Direction] nvarchar(100) NULL,
    [Field1] nvarchar(100) NULL,
    [Field2] nvarchar(100) NULL,
    [Field3] nvarchar(100) NULL,
    [Field4] nvarchar(100) NULL,
    [FieldName] nvarchar(100) NULL,
    [FieldType] nvarchar(100) NULL,
    [Find1] nvarchar(100) NULL,
    [Find2] nvarchar(100) NULL,
    [FontColor] nvarchar(100) NULL,
    [FontName] nvarchar(100) NULL,
    [Formula] nvarchar(100) NULL,
    [FormulaExpression] nvarchar(100) NULL,
    [FormulaType] nvarchar(100) NULL,
    [Functions] nvarchar(100) NULL,
    [Height] bigint NULL,
    [Horizantal] nvarchar(100) NULL,
    [Line_ID] bigint NULL,
    [Numbertoword] nvarchar(100) NULL,
    [OnPage] nvarchar(100) NULL,
    [PageTotal] decimal(18,3) NULL,
    [Prefix] nvarchar(100) NULL,
    [RemoveChar] nvarchar(100) NULL,
    [Replace1] nvarchar(100) NULL,
    [Replace2] nvarchar(100) NULL,
    [Shape] nvarchar(100) NULL,
    [ShapeX] nvarchar(100) NULL,
    [ShapeX1] nvarchar(100) NULL,
    [ShapeY] nvarchar(100) NULL,
    [ShapeY1] nvarchar(100) NULL,
    [Show1] nvarchar(100) NULL,
    [Show2] nvarchar(100) NULL,
    [Show3] nvarchar(100) NULL,
    [Show4] nvarchar(100) NULL,
    [Sort] nvarchar(100) NULL,
    [Suffix] nvarchar(100) NULL,
    [Table1] nvarchar(100) NULL,
    [Table2] nvarchar(100) NULL,
    [Table3] nvarchar(100) NULL,
    [Table4] nvarchar(100) NULL,
    [Vertical] nvarchar(100) NULL,
    [Visible] int NULL,
    [Width] bigint NULL,
    [WordWrap] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[GUI_Line_Settings] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BackColor] nvarchar(100) NULL,
    [BackImage] image NULL,
    [BackType] nvarchar(100) NULL,
    [Bill_ID] bigint NULL,
    [Border] nvarchar(100) NULL,
    [BorderColor] nvarchar(100) NULL,
    [BorderStyle] nvarchar(100) NULL,
    [BorderWidth] nvarchar(100) NULL,
    [Condition] nvarchar(100) NULL,
    [Height] bigint NULL,
    [LineHead] nvarchar(100) NULL,
    [LineName] nvarchar(100) NULL,
    [OnPage] nvarchar(100) NULL,
    [Shape] nvarchar(100) NULL,
    [ShapeX] nvarchar(100) NULL,
    [ShapeX1] nvarchar(100) NULL,
    [ShapeY] nvarchar(100) NULL,
    [ShapeY1] nvarchar(100) NULL,
    [Visible] int NULL,
    [Width] bigint NULL
)
GO

CREATE TABLE [dbo].[GUI_Page_Settings] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BackColor] nvarchar(100) NULL,
    [BackImage] image NULL,
    [BackType] nvarchar(100) NULL,
    [BaseField] nvarchar(100) NULL,
    [BaseTable] nvarchar(100) NULL,
    [BillFor] nvarchar(100) NULL,
    [BillName] nvarchar(100) NULL,
    [Border] nvarchar(100) NULL,
    [BorderColor] nvarchar(100) NULL,
    [BorderStyle] nvarchar(100) NULL,
    [BorderWidth] nvarchar(100) NULL,
    [Condition] nvarchar(100) NULL,
    [Copy] bigint NULL,
    [Defaultqueryvno] nvarchar(100) NULL,
    [Height] bigint NULL,
    [MAll] nvarchar(100) NULL,
    [MBottom] bigint NULL,
    [MLeft] bigint NULL,
    [MRight] bigint NULL,
    [MTop] bigint NULL,
    [PaperName] nvarchar(100) NULL,
    [PaperRows] nvarchar(100) NULL,
    [PaperType] nvarchar(100) NULL,
    [PrinterName] nvarchar(100) NULL,
    [PrintType] nvarchar(100) NULL,
    [SetDefault] bit NULL,
    [Shape] nvarchar(100) NULL,
    [ShapeX] nvarchar(100) NULL,
    [ShapeX1] nvarchar(100) NULL,
    [ShapeY] nvarchar(100) NULL,
    [ShapeY1] nvarchar(100) NULL,
    [Status] int NULL,
    [Tables] nvarchar(100) NULL,
    [Width] bigint NULL,
    [Zoom] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Location_Transfer] (
    [BatchNo] bigint NULL,
    [Date] datetime NULL,
    [ID] bigint NULL,
    [LocationFrom] bigint NULL,
    [LocationTo] bigint NULL,
    [Product] bigint NULL,
    [Qty] decimal(18,2) NULL,
    [Weight] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Master_Account] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [AadharNo] nvarchar(100) NULL,
    [AccountType] int NULL,
    [Address1] nvarchar(100) NULL,
    [Address2] nvarchar(100) NULL,
    [BankAccountNo] nvarchar(100) NULL,
    [Basicsalary] decimal(18,3) NULL,
    [Bata] decimal(18,3) NULL,
    [Birthdate] date NULL,
    [Child] nvarchar(100) NULL,
    [City] nvarchar(100) NULL,
    [Company] bigint NULL,
    [Credit_OLD] decimal(18,3) NULL,
    [Creditlimit] decimal(18,3) NULL,
    [DateofBirth] date NULL,
    [DateofJoin] date NULL,
    [Dateofreleave] date NULL,
    [Debit_OLD] decimal(18,3) NULL,
    [Defaultprefix] nvarchar(100) NULL,
    [Description] nvarchar(100) NULL,
    [Discount] decimal(18,3) NULL,
    [Distance] decimal(18,3) NULL,
    [District] nvarchar(100) NULL,
    [Duedays] nvarchar(100) NULL,
    [EmailID1] nvarchar(100) NULL,
    [Fathername] nvarchar(100) NULL,
    [FullName] nvarchar(100) NULL,
    [Image] image NULL,
    [ISGroup] bigint NULL,
    [Jobtime1] datetime NULL,
    [Jobtime2] datetime NULL,
    [Jobtime3] datetime NULL,
    [Jobtime4] datetime NULL,
    [MainGroup] nvarchar(100) NULL,
    [Margin] nvarchar(100) NULL,
    [Marriagedate] date NULL,
    [Name] nvarchar(100) NULL,
    [PanNo] nvarchar(100) NULL,
    [Parent] nvarchar(100) NULL,
    [PartyType] nvarchar(100) NULL,
    [Phone1] nvarchar(100) NULL,
    [Phone2] nvarchar(100) NULL,
    [Pin] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [PurchaseTouch] decimal(15,2) NULL,
    [RegisterNo] nvarchar(100) NULL,
    [Root] nvarchar(100) NULL,
    [Shortname] nvarchar(100) NULL,
    [Spoucename] nvarchar(100) NULL,
    [State] nvarchar(100) NULL,
    [Status] int NULL,
    [Street] nvarchar(100) NULL,
    [Subgroup] nvarchar(100) NULL,
    [Tank] decimal(18,3) NULL,
    [TaxRate] decimal(18,3) NULL,
    [TaxType] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[Master_BatchList] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [AlternateBarcode] nvarchar(100) NULL,
    [BatchDate] date NULL,
    [BatchNo] nvarchar(50) NULL,
    [BDescription] nvarchar(100) NULL,
    [BWeight] decimal(18,3) NULL,
    [Code] nvarchar(100) NULL,
    [Color] bigint NULL,
    [Comment1] nvarchar(100) NULL,
    [Comment2] nvarchar(100) NULL,
    [Comment3] nvarchar(100) NULL,
    [CompanyName] decimal(18,3) NULL,
    [DdCost] decimal(18,3) NULL,
    [DdInfo] nvarchar(100) NULL,
    [DdPcs] decimal(18,3) NULL,
    [DdUnit] decimal(18,3) NULL,
    [DdWt] decimal(18,3) NULL,
    [Discount] decimal(18,3) NULL,
    [ExpiryDate] date NULL,
    [Freedescriptions] nvarchar(100) NULL,
    [FreeManualQty] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Huid] nvarchar(20) NULL,
    [Image] image NULL,
    [Issued] int NULL,
    [LDate] date NULL,
    [LessWeight] decimal(18,3) NULL,
    [Location] bigint NULL,
    [LotNo] nvarchar(100) NULL,
    [LStock] decimal(18,3) NULL,
    [LWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [Manufacturer] bigint NULL,
    [MinMC] decimal(18,3) NULL,
    [MinWa] decimal(18,3) NULL,
    [Mrp] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [Openingstock] decimal(18,3) NULL,
    [OpeningWeight] decimal(18,3) NULL,
    [OtherCharges] decimal(18,3) NULL,
    [OVNo] nvarchar(50) NULL,
    [P_HMCharges] decimal(15,2) NULL,
    [Package] nvarchar(100) NULL,
    [Pattern] bigint NULL,
    [Pid] bigint NULL,
    [PName] nvarchar(100) NULL,
    [Product] bigint NULL,
    [PTax] decimal(18,3) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PurchaseTouch] decimal(15,2) NULL,
    [Purchasevalue] decimal(18,3) NULL,
    [PureRate] decimal(18,2) NULL,
    [Purity] bigint NULL,
    [PVNo] decimal(18,3) NULL,
    [PX] nvarchar(100) NULL,
    [Quantity] decimal(18,3) NULL,
    [Receipt] decimal(18,3) NULL,
    [Remarks5] nvarchar(50) NULL,
    [Sales] decimal(18,3) NULL,
    [SalesRate] decimal(18,3) NULL,
    [Salesrate1] decimal(18,3) NULL,
    [Salesrate2] decimal(18,3) NULL,
    [SalesRate3] decimal(18,3) NULL,
    [Size] bigint NULL,
    [SPLInclRate] decimal(18,3) NULL,
    [STax] decimal(18,3) NULL,
    [StCost] decimal(18,3) NULL,
    [StInfo] nvarchar(100) NULL,
    [StoneWeight] decimal(18,3) NULL,
    [Stopsales] decimal(18,3) NULL,
    [StPcs] decimal(18,3) NULL,
    [StUnit] decimal(18,3) NULL,
    [StWt] decimal(18,3) NULL,
    [Style] bigint NULL,
    [Supplier] nvarchar(100) NULL,
    [Touch] decimal(18,3) NULL,
    [Username] bigint NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WSQty] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Master_Batchlist_Barcode] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Barcode] nvarchar(100) NULL,
    [BatchID] bigint NULL
)
GO

CREATE TABLE [dbo].[Master_Benefit] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Description1] nvarchar(100) NULL,
    [Description2] nvarchar(100) NULL,
    [Description3] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Color] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Name] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Company] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Address1] nvarchar(100) NULL,
    [Address2] nvarchar(100) NULL,
    [City] nvarchar(100) NULL,
    [Email] nvarchar(100) NULL,
    [Enddate] date NULL,
    [Image] image NULL,
    [Message] nvarchar(100) NULL,
    [Mobile1] nvarchar(100) NULL,
    [Mobile2] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Pin] nvarchar(100) NULL,
    [Prefix] nvarchar(100) NULL,
    [Register] nvarchar(100) NULL,
    [Shortname] nvarchar(100) NULL,
    [Startdate] date NULL,
    [Tin] nvarchar(100) NULL,
    [Website] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Group] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Category] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Type] nvarchar(100) NULL,
    [Value] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Master_LabProduct] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Fees] decimal(18,3) NULL,
    [Groupname] nvarchar(100) NULL,
    [NormalValue] decimal(18,3) NULL,
    [PName] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Location] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Name] nvarchar(100) NULL,
    [Section] bigint NULL,
    [Shortname] nvarchar(20) NULL
)
GO

CREATE TABLE [dbo].[Master_LotEntry] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Date] date NULL,
    [BillNo] nvarchar(50) NULL,
    [Designer] nvarchar(100) NULL,
    [GrsWeight] decimal(18,3) NULL,
    [LotNo] nvarchar(100) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Pcs] decimal(18,3) NULL,
    [PPurity] bigint NULL,
    [Productname] nvarchar(100) NULL,
    [PTouch] decimal(15,3) NULL,
    [PWastagesRate] decimal(15,3) NULL,
    [Status] int NULL,
    [VAType] nvarchar(20) NULL,
    [WeightRate] decimal(18,2) NULL
)
GO

CREATE TABLE [dbo].[Master_Manufacturer] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Name] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Pattern] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Name] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Pricelist] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [DiscountRate] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [Name] nvarchar(100) NULL,
    [Productname] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [Qty] decimal(18,3) NULL,
    [SalesRate] decimal(18,3) NULL,
    [Salesrate1] decimal(18,3) NULL,
    [Salesrate2] decimal(18,3) NULL,
    [Unit] bigint NULL
)
GO

CREATE TABLE [dbo].[Master_Product] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Assorted] nvarchar(100) NULL,
    [AVGCost] decimal(15,2) NULL,
    [Barcode] nvarchar(100) NULL,
    [Batch] bigint NULL,
    [BatchID] bigint NULL,
    [BDate] date NULL,
    [BenefitName] nvarchar(100) NULL,
    [CalNetGrs] nvarchar(100) NULL,
    [Category] nvarchar(100) NULL,
    [Company] bigint NULL,
    [Damaged] nvarchar(100) NULL,
    [Description] nvarchar(100) NULL,
    [Excess] decimal(18,3) NULL,
    [HSNCode] nvarchar(100) NULL,
    [Inclrate] decimal(18,3) NULL,
    [InternalConsumption] nvarchar(100) NULL,
    [ISGroup] int NULL,
    [Issued] int NULL,
    [Location] bigint NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MaxQty] decimal(18,3) NULL,
    [MINQty] decimal(18,3) NULL,
    [Name] nvarchar(100) NULL,
    [OId] bigint NULL,
    [OpeningCost] decimal(18,3) NULL,
    [Openingstock] decimal(18,3) NULL,
    [OpeningWeight] decimal(18,3) NULL,
    [Order_ID] bigint NULL,
    [Parent] nvarchar(100) NULL,
    [Physicalstock] decimal(18,3) NULL,
    [Points] decimal(18,3) NULL,
    [Prefix] nvarchar(100) NULL,
    [Pricetype] nvarchar(100) NULL,
    [ProductionIssued] nvarchar(100) NULL,
    [ProductionReceipt] decimal(18,3) NULL,
    [Purchase] decimal(18,3) NULL,
    [Purchasereturn] nvarchar(100) NULL,
    [Purity] bigint NULL,
    [Quantity] decimal(18,3) NULL,
    [Receipt] decimal(18,3) NULL,
    [Sales] decimal(18,3) NULL,
    [SalesRate] decimal(18,3) NULL,
    [Salesreturn] nvarchar(100) NULL,
    [Shortages] nvarchar(100) NULL,
    [Shortname] nvarchar(100) NULL,
    [Size] nvarchar(100) NULL,
    [SPLInclRate] decimal(18,3) NULL,
    [Status] int NULL,
    [Subitems] decimal(18,3) NULL,
    [Supplier] nvarchar(100) NULL,
    [Tax] bigint NULL,
    [TaxInclusive] nvarchar(100) NULL,
    [Type] nvarchar(100) NULL,
    [Unit] bigint NULL,
    [VaTable] nvarchar(100) NULL,
    [VAType] nvarchar(100) NULL,
    [Wastage] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL,
    [Wholesale] int NULL,
    [Zeropcs] nvarchar(100) NULL,
    [PName] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Section] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Name] nvarchar(100) NULL,
    [Type] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Size] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Description] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Type] nvarchar(100) NULL,
    [Value] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Master_Stonelist] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Amount] decimal(18,3) NULL,
    [BatchNo] bigint NULL,
    [Description] nvarchar(100) NULL,
    [Size] bigint NULL,
    [Time] nvarchar(30) NULL,
    [Type] nvarchar(100) NULL,
    [Weight] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Master_Style] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Description] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Product] bigint NULL,
    [Type] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Master_Unit] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Description] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Qty] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Master_User] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Menuoption] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Password] nvarchar(100) NULL,
    [Userprefix] nvarchar(20) NULL,
    [UserType] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[Master_UserRights] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Description] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Status] int NULL
)
GO

CREATE TABLE [dbo].[Netcharges_Body] (
    [Account] bigint NULL,
    [Amount] decimal(18,3) NULL,
    [ChitMemberID] bigint NULL,
    [Contra] bigint NULL,
    [Credit] decimal(18,3) NULL,
    [Debit] decimal(18,3) NULL,
    [ProcessType] nvarchar(50) NULL,
    [Product] bigint NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks2] nvarchar(100) NULL,
    [Remarks3] nvarchar(100) NULL,
    [Remarks4] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] nvarchar(100) NULL,
    [Type] nvarchar(100) NULL,
    [VNo] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[Pawnbroker] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Date] date NULL,
    [Account] bigint NULL,
    [AdvanceInterest] decimal(15,2) NULL,
    [AdvanceInterestRate] decimal(15,2) NULL,
    [Amount] decimal(18,3) NULL,
    [Amountpaid] decimal(18,2) NULL,
    [AnnualIncome] decimal(15,2) NULL,
    [Booking] decimal(18,2) NULL,
    [BookingRate] decimal(15,2) NULL,
    [Closeddate] date NULL,
    [CurrentDate] date NULL,
    [CusCode] nvarchar(50) NULL,
    [Discount] decimal(18,3) NULL,
    [Dueno] decimal(10,2) NULL,
    [Gold] decimal(10,3) NULL,
    [Interest] decimal(18,3) NULL,
    [InterestAmount] decimal(18,2) NULL,
    [Interestpaid] decimal(18,2) NULL,
    [InterestType] nvarchar(50) NULL,
    [ItemImage] image NULL,
    [Items] nvarchar(100) NULL,
    [LessWeight] decimal(18,3) NULL,
    [LoanID] nvarchar(50) NULL,
    [LoanNo] nvarchar(50) NULL,
    [MaxValue] decimal(18,3) NULL,
    [Mode] nvarchar(50) NULL,
    [NAddress] nvarchar(250) NULL,
    [NetWeight] decimal(18,3) NULL,
    [NFather] nvarchar(50) NULL,
    [NImage] image NULL,
    [NName] nvarchar(50) NULL,
    [NPhone] nvarchar(50) NULL,
    [PaymentVno] nvarchar(100) NULL,
    [Pledge] int NULL,
    [PrincipalDate] date NULL,
    [Rate] decimal(18,3) NULL,
    [ReceiptVNo] decimal(18,3) NULL,
    [ReturnDate] date NULL,
    [Salesman] bigint NULL,
    [Silver] datetime NULL,
    [Status] nvarchar(50) NULL,
    [Weight] decimal(18,3) NULL,
    [PrincipalAmount] AS IsNull(Amount,0)-IsNull(AmountPaid,0)
)
GO

CREATE TABLE [dbo].[PawnBroker_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Description] nvarchar(50) NULL,
    [LoanNo] nvarchar(20) NULL,
    [Particular] nvarchar(100) NULL,
    [Pbid] bigint NULL,
    [Qty] int NULL,
    [Type] nvarchar(100) NULL,
    [Value] decimal(15,2) NULL,
    [Weight] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Pumpreading_Body] (
    [Balance] decimal(18,3) NULL,
    [Billing] decimal(18,3) NULL,
    [Closing] decimal(18,3) NULL,
    [Date] date NULL,
    [Missing] decimal(18,3) NULL,
    [Opening] decimal(18,3) NULL,
    [Pumpname] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [Testing] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Reminder] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Particular] nvarchar(100) NULL,
    [Date] date NULL
)
GO

CREATE TABLE [dbo].[Sales_Order_Body] (
    [A_ID] bigint IDENTITY(1,1) NOT NULL,
    [Batch] bigint NULL,
    [Description] nvarchar(150) NULL,
    [ID] bigint NULL,
    [MakingCharge] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Product] bigint NULL,
    [Quantity] decimal(18,3) NULL,
    [Rate] decimal(18,3) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [WastageRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Sales_Order_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Amount] decimal(18,3) NULL,
    [Balance] decimal(18,3) NULL,
    [Bankaccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [Date] date NULL,
    [Items] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [OldItems] decimal(18,3) NULL,
    [otherdetails] nvarchar(250) NULL,
    [Salesman] bigint NULL,
    [SalesVNo] nvarchar(100) NULL,
    [sampledetails] nvarchar(100) NULL,
    [Term] nvarchar(100) NULL,
    [Time] nvarchar(30) NULL,
    [Type] nvarchar(100) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL,
    [Username] bigint NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Xerox] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[SalesChit_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [ChitGroupID] bigint NULL,
    [ChitMemberID] bigint NULL,
    [CreditedAmount] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[Salesorderchit_body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [AccountID] bigint NULL,
    [ChitGroupID] bigint NULL,
    [ChitMemberID] bigint NULL,
    [Company] bigint NULL,
    [CreditedAmount] decimal(18,4) NULL,
    [CreditedGold] decimal(18,4) NULL,
    [Date] date NULL,
    [Maturity] nvarchar(50) NULL,
    [Type] nvarchar(10) NULL,
    [Username] bigint NULL,
    [VNo] varchar(100) NULL,
    [VNoID] int NULL
)
GO

CREATE TABLE [dbo].[Settings_barcode] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Name] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Settings_Smsdetails] (
    [Action] nvarchar(100) NULL,
    [Form] nvarchar(100) NULL,
    [Message] nvarchar(max) NULL,
    [Name] nvarchar(100) NULL,
    [Receiver] nvarchar(max) NULL,
    [Sender] nvarchar(max) NULL,
    [Status] int NULL,
    [Subform] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Settings_Smssettings] (
    [Action] nvarchar(100) NULL,
    [Condition] nvarchar(max) NULL,
    [Form] nvarchar(100) NULL,
    [Message] nvarchar(max) NULL,
    [Name] nvarchar(100) NULL,
    [Receiver] nvarchar(max) NULL,
    [Sender] nvarchar(max) NULL,
    [Status] int NULL,
    [Subform] nvarchar(100) NULL,
    [url] nvarchar(max) NULL
)
GO

CREATE TABLE [dbo].[Settings_VoucherPrefix] (
    [Datesuffix] nvarchar(50) NULL,
    [Defaultprefix] nvarchar(100) NULL,
    [FormName] nvarchar(100) NULL,
    [Subform] nvarchar(100) NULL,
    [Suffix] nvarchar(100) NULL,
    [Userprefix] int NULL
)
GO

CREATE TABLE [dbo].[Staffattendance_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Date] date NULL,
    [EInTime] datetime NULL,
    [EOutTime] datetime NULL,
    [Evening] decimal(18,3) NULL,
    [MInTime] datetime NULL,
    [Morning] decimal(18,3) NULL,
    [MoutTime] datetime NULL,
    [Narrations] nvarchar(250) NULL,
    [Permission] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Staffholidays_Master] (
    [Date] date NULL,
    [Duties] decimal(18,3) NULL,
    [Holidays] decimal(18,3) NULL,
    [LAstDate] date NULL,
    [MonthDays] decimal(18,3) NULL,
    [Name] nvarchar(100) NULL,
    [Status] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[Staffincrement_body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Amount] decimal(18,3) NULL,
    [Date] date NULL,
    [Reason] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Tank_Master] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Capacity] nvarchar(100) NULL,
    [Description] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [OILType] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Tank_Measurement] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Dip] nvarchar(100) NULL,
    [TankName] nvarchar(100) NULL,
    [Volume] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[Tank_Reading] (
    [ClosingDIP] decimal(18,3) NULL,
    [ClosingQTY] decimal(18,3) NULL,
    [ClosingStock] decimal(18,3) NULL,
    [CumulativeSales] decimal(18,3) NULL,
    [Date] date NULL,
    [Openingstock] decimal(18,3) NULL,
    [PUMPTest] decimal(18,3) NULL,
    [Receipt] decimal(18,3) NULL,
    [Sales] decimal(18,3) NULL,
    [SalesByMETER] decimal(18,3) NULL,
    [TankName] bigint NULL,
    [TotalStock] decimal(18,3) NULL,
    [Variation] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[SALES_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [allselect] nvarchar(100) NULL,
    [Bankaccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Credit] decimal(18,3) NULL,
    [Customer] nvarchar(100) NULL,
    [Invoicetype] nvarchar(100) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [PaidAmount] decimal(18,3) NULL,
    [ReturnReceipt] decimal(18,3) NULL,
    [ReturnVNo] nvarchar(100) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [UPI] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TotalItems] decimal(18,3) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [CardType] nvarchar(100) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [UPIService] nvarchar(100) NULL,
    [IRNCode] nvarchar(100) NULL,
    [AckNo] nvarchar(50) NULL,
    [AckDate] nvarchar(50) NULL,
    [SignedInvoice] nvarchar(max) NULL,
    [SignedQR] nvarchar(max) NULL,
    [Ewaybillno] nvarchar(50) NULL,
    [EWayBDate] nvarchar(50) NULL,
    [EWayBillValid] nvarchar(50) NULL,
    [EInvCancel] nvarchar(10) NULL,
    [EInvCancelDate] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[SALES_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Cessamount] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiamondValue] decimal(15,2) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [GoldRate] decimal(15,2) NULL,
    [Gross] decimal(18,3) NULL,
    [Huid] nvarchar(20) NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Product] bigint NULL,
    [PureGoldRate] decimal(15,2) NULL,
    [PureRate] decimal(15,2) NULL,
    [Quantity] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SilverPureRate] decimal(15,2) NULL,
    [SilverRate] decimal(15,2) NULL,
    [StoneValue] decimal(15,2) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Unit] bigint NULL,
    [UnitQty] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Addcharge] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [MRPRate] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[SALESRETURN_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [allselect] nvarchar(100) NULL,
    [Bankaccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [Cheque] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Credit] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [UPI] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TotalItems] decimal(18,3) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [CardType] nvarchar(100) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[SALESRETURN_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [DiamondValue] decimal(15,2) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [GoldRate] decimal(15,2) NULL,
    [Huid] nvarchar(20) NULL,
    [Product] bigint NULL,
    [PureGoldRate] decimal(15,2) NULL,
    [PureRate] decimal(15,2) NULL,
    [SilverPureRate] decimal(15,2) NULL,
    [SilverRate] decimal(15,2) NULL,
    [StoneValue] decimal(15,2) NULL,
    [Unit] bigint NULL,
    [UnitQty] decimal(18,3) NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[SALESORDER_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Invoicetype] nvarchar(100) NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[SALESORDER_Body] (
    [IDV] bigint IDENTITY(1,1) NOT NULL,
    [DiamondValue] decimal(15,2) NULL,
    [GoldRate] decimal(15,2) NULL,
    [Huid] nvarchar(20) NULL,
    [ID] bigint NULL,
    [Product] bigint NULL,
    [PureGoldRate] decimal(15,2) NULL,
    [PureRate] decimal(15,2) NULL,
    [Quantity] decimal(18,3) NULL,
    [ReturnPcs] decimal(15,2) NULL,
    [ReturnWeight] decimal(15,2) NULL,
    [SilverPureRate] decimal(15,2) NULL,
    [SilverRate] decimal(15,2) NULL,
    [SNo] int NULL,
    [StoneValue] decimal(15,2) NULL,
    [VNo] nvarchar(50) NULL,
    [Weight] decimal(18,3) NULL,
    [Addcharge] decimal(18,3) NULL,
    [BatchNo] bigint NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [Unit] bigint NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[HOLD_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[HOLD_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [DiamondValue] decimal(15,2) NULL,
    [StoneValue] decimal(15,2) NULL,
    [Addcharge] decimal(18,3) NULL,
    [BatchNo] bigint NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [Product] bigint NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [Unit] bigint NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[PURCHASE_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [BillTime] nvarchar(30) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [OVNoID] bigint NULL,
    [Pricelist] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] bigint NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] bigint NULL,
    [VNo] nvarchar(50) NULL,
    [VNoID] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillWeight] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [CostCenter] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Tcs] decimal(18,3) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[PURCHASE_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Company] bigint NULL,
    [DustWeight] decimal(15,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [NetAmount] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [OVNoID] bigint NULL,
    [Product] bigint NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Round] decimal(18,3) NULL,
    [SVNo] nvarchar(50) NULL,
    [Tax] bigint NULL,
    [Touch] decimal(18,3) NULL,
    [Unit] bigint NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [VNo] nvarchar(50) NULL,
    [VNoID] bigint NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] nvarchar(100) NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [Variance] decimal(18,3) NULL,
    [Wastages] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[PURCHASEORDER_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Type] nvarchar(100) NULL,
    [Verified] bigint NULL,
    [VNo] nvarchar(50) NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Username] bigint NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[PURCHASEORDER_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [DustWeight] decimal(15,3) NULL,
    [Product] bigint NULL,
    [Quantity] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Weight] decimal(18,3) NULL,
    [Addcharge] decimal(18,3) NULL,
    [BatchNo] bigint NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [Unit] bigint NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[PURCHASERETURN_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Verified] bigint NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[PURCHASERETURN_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [DustWeight] decimal(15,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [UnitQty] decimal(18,3) NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[PHYSICALSTOCK_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Message] nvarchar(100) NULL,
    [VNo] nvarchar(50) NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Location] bigint NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[PHYSICALSTOCK_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[DAMAGED_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [VNo] nvarchar(50) NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[DAMAGED_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[PRODUCTION_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [VNo] nvarchar(50) NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[PRODUCTION_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[RAWMATERIAL_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[RAWMATERIAL_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[INTERNALCONSUMPTION_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[INTERNALCONSUMPTION_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[EXCESS_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[EXCESS_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[SHORTAGES_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[SHORTAGES_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [UnitQty] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO

CREATE TABLE [dbo].[OPENINGSTOCK_Header] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [Account] bigint NULL,
    [Bankaccount] bigint NULL,
    [BankReceipt] decimal(18,3) NULL,
    [billingTime] datetime NULL,
    [BillPcs] decimal(18,3) NULL,
    [BillTime] nvarchar(30) NULL,
    [BillWeight] decimal(18,3) NULL,
    [CashAccount] bigint NULL,
    [CashReceipt] decimal(18,3) NULL,
    [CashRefund] decimal(18,3) NULL,
    [ChitCash] decimal(18,3) NULL,
    [Company] bigint NULL,
    [Contra] bigint NULL,
    [CostCenter] decimal(18,3) NULL,
    [Date] date NULL,
    [Discount] decimal(18,3) NULL,
    [Discount1] decimal(18,3) NULL,
    [DiscountID] bigint NULL,
    [Doctor] nvarchar(100) NULL,
    [Estimatevalue] decimal(18,3) NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMCharges] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [Invoicevalue] decimal(18,3) NULL,
    [Location] bigint NULL,
    [Message] nvarchar(100) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netcharges] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [Patient] nvarchar(100) NULL,
    [PointDiscount] decimal(18,3) NULL,
    [Pricelist] nvarchar(100) NULL,
    [ProductType] nvarchar(100) NULL,
    [PureGold] decimal(18,3) NULL,
    [PureSilver] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [RefDate] date NULL,
    [RefVNO] nvarchar(100) NULL,
    [Remarks1] nvarchar(100) NULL,
    [Remarks5] nvarchar(100) NULL,
    [Remarks6] decimal(18,3) NULL,
    [RoundedPaise] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [Status] int NULL,
    [Systemname] nvarchar(100) NULL,
    [Tax] decimal(18,3) NULL,
    [Taxable] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [Term] nvarchar(100) NULL,
    [TotalItems] decimal(18,3) NULL,
    [TowardsVNo] nvarchar(50) NULL,
    [Type] nvarchar(100) NULL,
    [Username] bigint NULL,
    [Verified] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Voucher] decimal(18,3) NULL,
    [VoucherAccount] bigint NULL,
    [Card] decimal(18,3) NULL,
    [CardType] nvarchar(100) NULL,
    [Cheque] decimal(18,3) NULL,
    [ChequeDate] date NULL,
    [ChequeNo] nvarchar(100) NULL,
    [Credit] decimal(18,3) NULL,
    [UPI] decimal(18,3) NULL,
    [UPIService] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[OPENINGSTOCK_Body] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [BatchNo] bigint NULL,
    [FreeProductQty] decimal(18,3) NULL,
    [Product] bigint NULL,
    [Unit] bigint NULL,
    [UnitQty] decimal(18,3) NULL,
    [Addcharge] decimal(18,3) NULL,
    [Cessamount] decimal(18,3) NULL,
    [CessRate] decimal(18,3) NULL,
    [Company] bigint NULL,
    [deductionamount1] decimal(18,3) NULL,
    [deductionrate1] decimal(18,3) NULL,
    [Description] nvarchar(100) NULL,
    [DiffGain] decimal(18,3) NULL,
    [DiscountAmount] decimal(18,3) NULL,
    [DiscountRate] decimal(18,3) NULL,
    [DustWeight] decimal(18,3) NULL,
    [FreeProduct] decimal(18,3) NULL,
    [Gross] decimal(18,3) NULL,
    [HMAmount] decimal(18,3) NULL,
    [HMGross] decimal(18,3) NULL,
    [HMRate] decimal(18,3) NULL,
    [HMTax] decimal(18,3) NULL,
    [HMTaxamount] decimal(18,3) NULL,
    [IDV] bigint NULL,
    [Inclrate] decimal(18,3) NULL,
    [LessStoneWeight] decimal(18,3) NULL,
    [MakingCharge] decimal(18,3) NULL,
    [MRPRate] decimal(18,3) NULL,
    [NetAmount] decimal(18,3) NULL,
    [Netvalue] decimal(18,3) NULL,
    [NetWeight] decimal(18,3) NULL,
    [OldSPInclRate] decimal(18,3) NULL,
    [OldStockbal] decimal(18,3) NULL,
    [OrderNo] nvarchar(100) NULL,
    [Othercostamount1] decimal(18,3) NULL,
    [Othercostamount2] decimal(18,3) NULL,
    [Othercostrate1] decimal(18,3) NULL,
    [Othercostrate2] decimal(18,3) NULL,
    [Package] nvarchar(100) NULL,
    [Pricelist] nvarchar(100) NULL,
    [Pricetype] decimal(18,3) NULL,
    [ProductType] nvarchar(100) NULL,
    [PurchaseRate] decimal(18,3) NULL,
    [PureWeight] decimal(18,3) NULL,
    [Purity] bigint NULL,
    [PurityLessWeight] decimal(18,3) NULL,
    [Quantity] decimal(18,3) NULL,
    [Remarks1] bigint NULL,
    [Remarks2] decimal(18,3) NULL,
    [Salesman] bigint NULL,
    [SalesRate] decimal(18,3) NULL,
    [SNo] bigint NULL,
    [SPInclrate] decimal(18,3) NULL,
    [StAmount] decimal(18,3) NULL,
    [Systemname] decimal(18,3) NULL,
    [Tax] bigint NULL,
    [Taxable] decimal(18,3) NULL,
    [TAXAmount] decimal(18,3) NULL,
    [Tcs] decimal(18,3) NULL,
    [TCSAmount] decimal(18,3) NULL,
    [Touch] decimal(18,3) NULL,
    [UnitPurchaserate] decimal(18,3) NULL,
    [Username] bigint NULL,
    [Variance] decimal(18,3) NULL,
    [VNo] nvarchar(50) NULL,
    [Wastages] decimal(18,3) NULL,
    [WastagesRate] decimal(18,3) NULL,
    [Weight] decimal(18,3) NULL,
    [Weightscale] decimal(18,3) NULL
)
GO
CREATE TABLE [dbo].[General_Settings] (
    [Description] nvarchar(100) NULL,
    [Value1] nvarchar(250) NULL,
    [Value2] nvarchar(250) NULL,
    [Value3] nvarchar(250) NULL,
    [Value4] nvarchar(250) NULL
)
GO
-- REPORTID: 2 characters = ribbon page, 4 = page group, 5 or more = bar item (MAINFORM.HideRights);
-- a child's REPORTID is its parent's plus '_' and a segment (USERRIGHTS tree). SELECT * is read by
-- position, so HEADERTEXT (the control's Name) must stay the third column.
CREATE TABLE [dbo].[Menu_Settings] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [REPORTID] nvarchar(50) NULL,
    [HEADERTEXT] nvarchar(100) NULL,
    [REPORTNAME] nvarchar(50) NULL,
    [CLICK] int NULL,
    [VISIBLITY] nvarchar(10) NULL
)
GO
-- USERTYPE = Master_UserRights.ID, REPORTID = Menu_Settings.ID, REPORT_ID = Menu_Settings.REPORTID.
CREATE TABLE [dbo].[User_Rights] (
    [USERTYPE] bigint NULL,
    [REPORTID] bigint NULL,
    [REPORT_ID] nvarchar(50) NULL,
    [Company] bigint NULL
)
GO
CREATE TABLE [dbo].[View_Updates] (
    [Name] nvarchar(50) NOT NULL PRIMARY KEY,
    [Value1] int NULL
)
GO
CREATE TABLE [dbo].[Master_WMTable] (
    [Id] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Product] bigint NULL,
    [Weightfrom] decimal(18,3) NULL,
    [Weightto] decimal(18,3) NULL,
    [Wastages] decimal(18,3) NULL,
    [MakingCharges] decimal(18,0) NULL,
    [Time] nvarchar(50) NULL
)
GO
-- Written by dbo.SP_Edited_History.
CREATE TABLE [dbo].[Edited_History] (
    [ID] bigint IDENTITY(1,1) NOT NULL,
    [VNo] nvarchar(50) NULL,
    [Type] nvarchar(50) NULL,
    [EditedOn] datetime NULL
)
GO
-- ===== Functions and procedures =====
-- Strips the letters and punctuation from a voucher, loan or tag number, leaving its digits, so
-- that CONVERT(Decimal, dbo.removechar(...)) and BETWEEN can number and order them.
CREATE FUNCTION [dbo].[removechar] (@Text nvarchar(max))
RETURNS nvarchar(max)
AS
BEGIN
    RETURN REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(@Text, N'A', N''), N'B', N''), N'C', N''), N'D', N''), N'E', N''), N'F', N''), N'G', N''), N'H', N''), N'I', N''), N'J', N''), N'K', N''), N'L', N''), N'M', N''), N'N', N''), N'O', N''), N'P', N''), N'Q', N''), N'R', N''), N'S', N''), N'T', N''), N'U', N''), N'V', N''), N'W', N''), N'X', N''), N'Y', N''), N'Z', N''), N'a', N''), N'b', N''), N'c', N''), N'd', N''), N'e', N''), N'f', N''), N'g', N''), N'h', N''), N'i', N''), N'j', N''), N'k', N''), N'l', N''), N'm', N''), N'n', N''), N'o', N''), N'p', N''), N'q', N''), N'r', N''), N's', N''), N't', N''), N'u', N''), N'v', N''), N'w', N''), N'x', N''), N'y', N''), N'z', N''), N'-', N''), N'/', N''), N'\', N''), N'.', N''), N'_', N''), N' ', N''), N',', N''), N'#', N''), N':', N''), N'(', N''), N')', N''), N'&', N''), N'+', N''), N'*', N''), N'@', N''), N'$', N''), N'%', N''), N'!', N''), N'?', N''), N'=', N''), N'"', N''), N';', N''), N'|', N''), N'<', N''), N'>', N''), N'~', N'')
END
GO
-- BACKUP_DB: Exec dbo.Proc_BackUP @COMPANY=[db], @LOCATION=N'<file>', @FILENAME=N'<name>'.
CREATE PROCEDURE [dbo].[Proc_BackUP] @COMPANY nvarchar(128), @LOCATION nvarchar(1000), @FILENAME nvarchar(500)
AS
BEGIN
    BACKUP DATABASE @COMPANY TO DISK = @LOCATION WITH INIT, NAME = @FILENAME
END
GO
-- General_Class.Send_sms: EXECUTE [dbo].[SP_Edited_History] '<vno>','SALES' after it queues an SMS.
CREATE PROCEDURE [dbo].[SP_Edited_History] @VNo nvarchar(50), @Type nvarchar(50)
AS
BEGIN
    INSERT INTO Edited_History (VNo, Type, EditedOn) VALUES (@VNo, @Type, GETDATE())
END
GO
-- Stock movements, one row per voucher line: receipts (RWt/RQty) and issues (IWt/IQty) per
-- product and tag (BatchNo). Torlarel_Stocksummary and the stock screens sum RWt-IWt, RQty-IQty.
-- A tag cut from a purchase's lot (its VNo the purchase's, the same product) takes its pieces and
-- weight out of the purchase's untagged stock (TAGGED), so the product counts them once.
CREATE VIEW [dbo].[Torlarel_Stock] AS
SELECT 'OPENING' AS TagType, B.ID AS BatchNo, B.Product, B.BatchNo AS TagNo, B.Size, B.Location, B.BatchDate AS Date, '' AS VNo, IsNull(B.OpeningWeight,0) AS RWt, 0 AS IWt, IsNull(B.OpeningStock,0) AS RQty, 0 AS IQty FROM Master_BatchList B WHERE IsNull(B.OpeningStock,0)<>0 OR IsNull(B.OpeningWeight,0)<>0
UNION ALL
SELECT 'PURCHASE', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From PURCHASE_Header Where VNo=M.VNo), M.VNo, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0), 0 FROM PURCHASE_Body M
UNION ALL
SELECT 'OPENINGSTOCK', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From OPENINGSTOCK_Header Where VNo=M.VNo), M.VNo, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0), 0 FROM OPENINGSTOCK_Body M
UNION ALL
SELECT 'SALESRETURN', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From SALESRETURN_Header Where VNo=M.VNo), M.VNo, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0), 0 FROM SALESRETURN_Body M
UNION ALL
SELECT 'EXCESS', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From EXCESS_Header Where VNo=M.VNo), M.VNo, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0), 0 FROM EXCESS_Body M
UNION ALL
SELECT 'PRODUCTION', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From PRODUCTION_Header Where VNo=M.VNo), M.VNo, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0), 0 FROM PRODUCTION_Body M
UNION ALL
SELECT 'SALES', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From SALES_Header Where VNo=M.VNo), M.VNo, 0, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0) FROM SALES_Body M
UNION ALL
SELECT 'PURCHASERETURN', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From PURCHASERETURN_Header Where VNo=M.VNo), M.VNo, 0, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0) FROM PURCHASERETURN_Body M
UNION ALL
SELECT 'DAMAGED', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From DAMAGED_Header Where VNo=M.VNo), M.VNo, 0, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0) FROM DAMAGED_Body M
UNION ALL
SELECT 'SHORTAGES', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From SHORTAGES_Header Where VNo=M.VNo), M.VNo, 0, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0) FROM SHORTAGES_Body M
UNION ALL
SELECT 'INTERNALCONSUMPTION', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From INTERNALCONSUMPTION_Header Where VNo=M.VNo), M.VNo, 0, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0) FROM INTERNALCONSUMPTION_Body M
UNION ALL
SELECT 'RAWMATERIAL', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), (Select Date From RAWMATERIAL_Header Where VNo=M.VNo), M.VNo, 0, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0) FROM RAWMATERIAL_Body M
UNION ALL
SELECT 'CHITGIFT', M.BatchNo, M.Product, (Select BatchNo From Master_BatchList Where ID=M.BatchNo), (Select Size From Master_BatchList Where ID=M.BatchNo), (Select Location From Master_BatchList Where ID=M.BatchNo), M.Date, M.VNo, 0, IsNull(M.Weight,0), 0, IsNull(M.Quantity,0) FROM Cash_Body M WHERE M.VNo Like 'Cg-%'
UNION ALL
SELECT 'TAGGED', NULL, B.Product, NULL, NULL, NULL, B.BatchDate, B.VNo, 0, IsNull(B.OpeningWeight,0), 0, IsNull(B.OpeningStock,0) FROM Master_BatchList B WHERE B.VNo IN (Select VNo From PURCHASE_Body Where Product=B.Product) AND (IsNull(B.OpeningStock,0)<>0 OR IsNull(B.OpeningWeight,0)<>0)
GO

-- Account ledger: every debit and credit an account has, from opening balances, cash and bank
-- entries and the bills. AccountID and Account are the same account; Contra is the other side.
-- A sale debits the customer with its Credit part where the bill records one, else with what it
-- left unpaid (invoice value less the cash net of refund, card (BankReceipt/Card), UPI, cheque and
-- voucher taken at the bill); a return credits its Credit part (else what was not paid back).
-- Later receipts come from Cash_Header/Cash_Body. The other side of each bill (BreakID 7): a sale
-- credits its voucher-type account (Contra) with the bill's value less its lines' tax (old items
-- taken in count in it, as their old purchase books them), each line's tax account with its tax,
-- and debits the cash, bank and voucher accounts with what was paid there; a return the other way;
-- a purchase debits its account with the bill less tax and the tax accounts, and a bill not on
-- credit credits the cash paid. A Cash_Body line's pure weight (NetWeight) takes the gold or silver
-- column of its ProductType (else of its purity's metal), debit for a Pay mode, credit for a Rec mode.
CREATE VIEW [dbo].[S_B_Accountledger] AS
SELECT 'OPENING' AS Type, '' AS VNo, (Select DateAdd(day,-1,StartDate) From Master_Company Where ID=1) AS Date, M.ID AS AccountID, M.ID AS Account, NULL AS Contra, M.Name, IsNull(M.Debit_OLD,0) AS Debit, IsNull(M.Credit_OLD,0) AS Credit, IsNull(M.Debit_OLD,0)-IsNull(M.Credit_OLD,0) AS Amount, NULL AS Product, NULL AS Purity, 0 AS Weight, 0 AS NetWeight, 0 AS Rate, 0 AS DrGold, 0 AS CrGold, 0 AS DrSilver, 0 AS CrSilver, 0 AS MeltGold, 0 AS MeltSilver, 1 AS BreakID, M.Company FROM Master_Account M WHERE IsNull(M.Debit_OLD,0)<>0 OR IsNull(M.Credit_OLD,0)<>0
UNION ALL
SELECT CH.Type, CH.VNo, CH.Date, CH.Account, CH.Account, CH.Contra, (Select Name From Master_Account Where ID=CH.Account), IsNull(CH.Debit,0), IsNull(CH.Credit,0), IsNull(CH.Debit,0)-IsNull(CH.Credit,0), NULL, NULL, 0, 0, 0, 0, 0, 0, 0, 0, 0, 2, CH.Company FROM Cash_Header CH WHERE IsNull(CH.Account,0)<>0
UNION ALL
SELECT CB.Type, CB.VNo, CB.Date, CB.Account, CB.Account, CB.Contra, (Select Name From Master_Account Where ID=CB.Account), IsNull(CB.Debit,0), IsNull(CB.Credit,0), IsNull(CB.Debit,0)-IsNull(CB.Credit,0), CB.Product, CB.Purity, IsNull(CB.Weight,0), IsNull(CB.NetWeight,0), IsNull(CB.Rate,0), Case When CB.Metal='GOLD' And CB.Type Like '%Pay' Then IsNull(CB.NetWeight,0) Else 0 End, Case When CB.Metal='GOLD' And CB.Type Like '%Rec' Then IsNull(CB.NetWeight,0) Else 0 End, Case When CB.Metal='SILVER' And CB.Type Like '%Pay' Then IsNull(CB.NetWeight,0) Else 0 End, Case When CB.Metal='SILVER' And CB.Type Like '%Rec' Then IsNull(CB.NetWeight,0) Else 0 End, 0, 0, 3, CB.Company FROM (SELECT *, Upper(IsNull(NullIf(ProductType,''),(Select Type From Master_Group Where ID=Cash_Body.Purity))) AS Metal FROM Cash_Body) CB WHERE IsNull(CB.Account,0)<>0
UNION ALL
SELECT 'SALES', T.VNo, T.Date, T.Account, T.Account, NULL, (Select Name From Master_Account Where ID=T.Account), Case When T.Due>0 Then T.Due Else 0 End, Case When T.Due<0 Then -T.Due Else 0 End, T.Due, NULL, NULL, 0, 0, 0, 0, 0, 0, 0, 0, 0, 4, T.Company FROM (SELECT SH.VNo, SH.Date, SH.Account, SH.Company, IsNull(SH.Credit,IsNull(SH.InvoiceValue,IsNull(SH.NetAmount,0))-IsNull(SH.CashReceipt,0)+IsNull(SH.CashRefund,0)-IsNull(SH.BankReceipt,0)-IsNull(SH.Card,0)-IsNull(SH.UPI,0)-IsNull(SH.Cheque,0)-IsNull(SH.Voucher,0)) AS Due FROM SALES_Header SH) T WHERE T.Due<>0
UNION ALL
SELECT 'SALESRETURN', T.VNo, T.Date, T.Account, T.Account, NULL, (Select Name From Master_Account Where ID=T.Account), Case When T.Due<0 Then -T.Due Else 0 End, Case When T.Due>0 Then T.Due Else 0 End, -T.Due, NULL, NULL, 0, 0, 0, 0, 0, 0, 0, 0, 0, 5, T.Company FROM (SELECT SH.VNo, SH.Date, SH.Account, SH.Company, IsNull(SH.Credit,IsNull(SH.InvoiceValue,IsNull(SH.NetAmount,0))-IsNull(SH.CashReceipt,0)-IsNull(SH.Card,0)-IsNull(SH.UPI,0)-IsNull(SH.Cheque,0)-IsNull(SH.Voucher,0)) AS Due FROM SALESRETURN_Header SH) T WHERE T.Due<>0
UNION ALL
SELECT 'PURCHASE', PH.VNo, PH.Date, PH.Account, PH.Account, NULL, (Select Name From Master_Account Where ID=PH.Account), 0, IsNull(PH.InvoiceValue,0), -IsNull(PH.InvoiceValue,0), NULL, NULL, 0, 0, 0, 0, 0, 0, 0, 0, 0, 6, PH.Company FROM PURCHASE_Header PH WHERE PH.Term='CREDIT'
UNION ALL
SELECT T.Type, T.VNo, T.Date, T.AccountID, T.AccountID, T.Contra, (Select Name From Master_Account Where ID=T.AccountID), Case When T.Amount>0 Then T.Amount Else 0 End, Case When T.Amount<0 Then -T.Amount Else 0 End, T.Amount, NULL, NULL, 0, 0, 0, 0, 0, 0, 0, 0, 0, 7, T.Company FROM (
SELECT 'SALES' AS Type, SH.VNo, SH.Date, SH.Contra AS AccountID, SH.Account AS Contra, -(IsNull(SH.InvoiceValue,0)+IsNull(SH.Netcharges,0)-IsNull((Select Sum(TAXAmount) From SALES_Body Where VNo=SH.VNo),0)) AS Amount, SH.Company FROM SALES_Header SH
UNION ALL SELECT 'SALES', SB.VNo, SH.Date, SB.Tax, SH.Account, -IsNull(SB.TAXAmount,0), SH.Company FROM SALES_Body SB INNER JOIN SALES_Header SH ON SH.VNo=SB.VNo
UNION ALL SELECT 'SALES', VNo, Date, CashAccount, Account, IsNull(CashReceipt,0)-IsNull(CashRefund,0), Company FROM SALES_Header
UNION ALL SELECT 'SALES', VNo, Date, BankAccount, Account, IsNull(BankReceipt,0)+IsNull(Card,0)+IsNull(UPI,0)+IsNull(Cheque,0), Company FROM SALES_Header
UNION ALL SELECT 'SALES', VNo, Date, VoucherAccount, Account, IsNull(Voucher,0), Company FROM SALES_Header
UNION ALL SELECT 'SALESRETURN', SH.VNo, SH.Date, SH.Contra, SH.Account, IsNull(SH.InvoiceValue,0)-IsNull((Select Sum(TAXAmount) From SALESRETURN_Body Where VNo=SH.VNo),0), SH.Company FROM SALESRETURN_Header SH
UNION ALL SELECT 'SALESRETURN', SB.VNo, SH.Date, SB.Tax, SH.Account, IsNull(SB.TAXAmount,0), SH.Company FROM SALESRETURN_Body SB INNER JOIN SALESRETURN_Header SH ON SH.VNo=SB.VNo
UNION ALL SELECT 'SALESRETURN', VNo, Date, CashAccount, Account, -(IsNull(CashReceipt,0)-IsNull(CashRefund,0)), Company FROM SALESRETURN_Header
UNION ALL SELECT 'SALESRETURN', VNo, Date, BankAccount, Account, -(IsNull(Card,0)+IsNull(UPI,0)+IsNull(Cheque,0)), Company FROM SALESRETURN_Header
UNION ALL SELECT 'SALESRETURN', VNo, Date, (Select Max(ID) From Master_Account Where Name='Voucher'), Account, -IsNull(Voucher,0), Company FROM SALESRETURN_Header
UNION ALL SELECT 'PURCHASE', PH.VNo, PH.Date, PH.Contra, PH.Account, IsNull(PH.InvoiceValue,0)-IsNull((Select Sum(TAXAmount) From PURCHASE_Body Where VNo=PH.VNo),0), PH.Company FROM PURCHASE_Header PH
UNION ALL SELECT 'PURCHASE', PB.VNo, PH.Date, PB.Tax, PH.Account, IsNull(PB.TAXAmount,0), PH.Company FROM PURCHASE_Body PB INNER JOIN PURCHASE_Header PH ON PH.VNo=PB.VNo
UNION ALL SELECT 'PURCHASE', VNo, Date, CashAccount, Account, -(IsNull(CashReceipt,0)-IsNull(CashRefund,0)), Company FROM PURCHASE_Header WHERE IsNull(Term,'')<>'CREDIT'
) T WHERE T.Amount<>0
GO

CREATE VIEW [dbo].[S_AccountLedger] AS
SELECT Type, VNo, Date, Account, Contra, Name, Debit, Credit, Company FROM S_B_Accountledger
GO
-- ===== Views =====
-- The six views General_Class.View_Updates keeps (same text), with their version rows below.
CREATE View [dbo].[Torlarel_Stocksummary] as Select Groupname,Purity,Location,WeightWise,Section   ,Type,TagName,huid,Name,Size,Style,NA,case when zeropcs ='STOCK IN ONE' then 1 WHEN zeropcs ='ZERO SALES' then 0 else Convert(Decimal(15,3),sum(Stock)) END as Stock,case when zeropcs ='PCS IN ONE' then 1 WHEN zeropcs ='ZERO SALES' then 0 else Convert(Decimal(15,0),Sum(Pcs)) end as Pcs,convert(decimal(15,3),sum(DiamondWt)) as DiamondWt,convert(decimal(15,3),sum(StoneWt)) as StoneWt from (Select (Select Parent  from Master_Product Where ID=Product) as Groupname,(Select upper(Type)  from Master_Product Where ID=Product) as Type,(Select isnull(upper(Zeropcs ),'NO')  from Master_Product Where ID=Product) as zeropcs,(select huid  from Master_BatchList Where ID=M.BatchNo ) as huid,(Select BatchNO  from Master_BatchList Where M.BatchNo =ID) as TagName,Case When Batchno Is null Then (Select Name from Master_Section Where id=(Select Section  from Master_Location Where ID=(select Location  from Master_Product Where ID=M.Product ))) else  (Select Name from Master_Section Where id=(Select Section  from Master_Location Where ID=(select Location  from Master_BatchList Where ID=M.BatchNo ))) end  as Section,Case When Batchno Is null Then (Select Name from Master_Location Where ID=(select Location  from Master_Product Where ID=M.Product )) else  (Select Name from Master_Location Where ID=(select Location  from Master_BatchList Where ID=M.BatchNo )) end  as Location,(Select Name from Master_Product Where ID=Product) as Name,(Select Name  from Master_Group  Where ID=(Select Purity  from Master_BatchList  Where ID=M.BatchNO )) as Purity,(Select Value from Master_size Where ID=(Select Size from Master_BatchList Where M.BatchNo =ID)) as Size,(Select Round(bWeight,0) from Master_BatchList Where M.BatchNo =ID) as WeightWise,IsNull((Select Name from Master_Style  Where ID=(Select Style  from Master_BatchList Where M.BatchNo =ID)),'') as Style,IsNull(RWt,0) -IsNull(IWt,0) as Stock,IsNull(RWt,0) -IsNull(IWt,0) as Weight,IsNull(RQty,0) -IsNull(IQty ,0) as Pcs,(Select BDescription  from Master_BatchList Where M.BatchNo=ID ) as NA,(Select Ddwt  from Master_BatchList Where M.BatchNo=ID ) as DiamondWt,(Select Stwt  from Master_BatchList Where M.BatchNo=ID ) as StoneWt   from Torlarel_stock M )T group by groupname,Purity ,Location,tagname,TYPE,huid,Weightwise,name,size,style,zeropcs,Na,Section   having SUM(stock)<>0 or SUM(pcs)<>0
GO
CREATE View [dbo].[SubsidaryBook] as  
Select ch.VNo,ch.date,Ch.AccountType,Ch.Account as Account,(Select Parent From Master_Account  Where ID=ch.Account ) AS Parent,(Select Name From Master_Account  Where ID=ch.Account ) AS Name ,case when CH.Credit  <>0 then 'TO ' else 'BY ' end +(Select Name From Master_Account  Where ID=CH.CONTRA ) AS Particular ,Ch.Debit   as Receipt,  CH.Credit as Payment,Company  from Cash_Header CH  where  (Select AccountType from Master_Account  Where ID=Ch.Account ) in (1,5)  and Not (ISNULL((Select AccountType from Master_Account  Where ID=ch.account ),0)  in (1,5) and  ISNULL((Select AccountType from Master_Account Where ID=ch.Contra ),0)  in (1,5) )
Union All
Select cB.VNo,cB.date,Cb.AccountType,Cb.Account as Account,(Select Parent From Master_Account  Where ID=cb.Account ) AS Parent,(Select Name From Master_Account  Where ID=cb.Account ) AS Name ,case when Cb.Credit <>0 then 'TO ' else 'BY ' end +(Select Name From Master_Account  Where ID=CB.contra )  AS Particular ,  Cb.Credit as Receipt,Cb.Debit  as Payment,Company  from Cash_Body CB  where  (Select AccountType from Master_Account  Where ID=Cb.Account ) in (1,5)  and Not ((Select AccountType from Master_Account  Where ID=cb.account )  in (1,5) and  (Select AccountType from Master_Account Where ID=cb.Contra )  in (1,5) )
Union All
Select ch.VNo,ch.date,Ch.AccountType,Ch.Account as Account,(Select Parent From Master_Account  Where ID=ch.Account ) AS Parent,(Select Name From Master_Account  Where ID=ch.Account ) AS Name ,case when CH.Credit  <>0 then 'TO ' else 'BY ' end +(Select Name From Master_Account  Where ID=CH.CONTRA ) AS Particular , Ch.Debit  as Receipt,CH.Credit   as Payment ,Company from Cash_Header CH  where    ((Select AccountType from Master_Account  Where ID=ch.account )  in (1,5) and  ISNULL((Select AccountType from Master_Account Where ID=ch.Contra ) ,0) in (1,5) )
Union All
Select cB.VNo,cB.date,Cb.AccountType,Cb.Account as Account,(Select Parent From Master_Account  Where ID=cb.Account ) AS Parent,(Select Name From Master_Account  Where ID=cb.Account ) AS Name ,case when Cb.Credit <>0 then 'To ' else 'BY ' end +(Select Name From Master_Account  Where ID=CB.contra )  AS Particular , Cb.Debit as Receipt,Cb.Credit  as Payment,Company  from Cash_Body CB  where   ((Select AccountType from Master_Account  Where ID=cb.account )  in (1,5) and  ISNULL((Select AccountType from Master_Account Where ID=cb.Contra ),0)  in (1,5) )
Union All
Select VNo,Date,5 as AccountType,sh.Bankaccount ,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) + '(Cheque) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular  , sh.Cheque As Debit,NULL   as Credit ,Company From  Sales_Header SH  Where IsNull(Cheque ,0) <>0
Union All
Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(Card) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,sh.Card  As Debit, NULL   as Credit,Company From  Sales_Header SH  Where IsNull(Card,0) <>0
Union All
Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(UPI) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,sh.UPI  As Debit, NULL   as Credit ,Company From  Sales_Header SH  Where IsNull(UPI,0) <>0
Union All
Select VNo,Date,1 as AccountType,sh.Cashaccount,(Select Parent  From Master_Account  Where ID=sh.Cashaccount  ) as Parent,(Select Name From Master_Account  Where ID=sh.Cashaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Cashaccount  ) +'(Cash) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,IsNull(sh.CashReceipt,0) -IsNull(Sh.CashRefund,0)  As Debit, NULL   as Credit,Company From  Sales_Header SH  Where IsNull(CashReceipt ,0) <>0
UNION ALL
SELECT '' as VNO, (Select dateadd(day,-1,StartDATE) from Master_Company  Where ID=1),1 as AccountType,ID as Account,Parent,Name,'Opening Entries' as Particular  ,Debit_OLD , Credit_OLD,Company    FROM Master_Account  SH where AccountType in (1,5)
Union All
Select VNo,Date,1 as AccountType,sh.Cashaccount,(Select Parent  From Master_Account  Where ID=sh.Cashaccount  ) as Parent,(Select Name From Master_Account  Where ID=sh.Cashaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Cashaccount  ) +'(Cash) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,   nULL as Debit, IsNull(sh.CashReceipt,0) -IsNull(Sh.CashRefund,0) Credit,Company From  PURCHASE_Header SH  Where IsNull(CashReceipt ,0) <>0
Union All
Select VNo,Date,5 as AccountType,sh.Bankaccount ,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) + '(Cheque) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,nULL   as Debit, sh.Cheque  As Credit,Company From  SalesRETURN_Header SH  Where IsNull(Cheque ,0) <>0
Union All
Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(Card) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular, NULL    as Debit, sh.Card  As Credit,Company From  SalesRETURN_Header SH  Where IsNull(Card,0) <>0
Union All
Select VNo,Date,5 as AccountType,sh.Bankaccount,(Select Parent  From Master_Account  Where ID=sh.Bankaccount ) as Parent,(Select Name From Master_Account  Where ID=sh.Bankaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Bankaccount ) +'(UPI) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular, NULL   As Debit,  sh.UPI as Credit,Company From  SalesRETURN_Header SH  Where IsNull(UPI,0) <>0
Union All
Select VNo,Date,1 as AccountType,sh.Cashaccount,(Select Parent  From Master_Account  Where ID=sh.Cashaccount  ) as Parent,(Select Name From Master_Account  Where ID=sh.Cashaccount ) as Name,'BY '+(Select Name From Master_Account  Where ID=sh.Cashaccount  ) +'(Cash) NO ' +VNo +IsNull(sh.TowardsVNo,'') AS Particular,  NULL As Debit, IsNull(sh.CashReceipt,0) -IsNull(Sh.CashRefund,0)  as Credit,Company From  SalesRETURN_Header SH  Where IsNull(CashReceipt ,0) <>0
GO
CREATE View [dbo].[Chitsummary] as  
 Select convert(Date,date) as DAte,0 as Receiptno,0 as Bookno,1 as Releaseno,Debit-isnull(charges,0)  as Payment,0 as Receipt ,(case when Charges>0 then charges end )as [Add],case when Charges<0 then -charges end as Less,Debit as Paid ,company from Cash_body p where vno like 'CP%' 
 Union All 
 Select convert(Date,date) as DAte,1 as Receipt,0 as Bookno,0 as Releaseno,0 as Payment,Credit as Receipt,0 as Adjust,0 as Adjust,0 as Payment ,company  from Cash_body where vno like 'CRV%' 
 Union All
 Select convert(Date,PaidDate) as DAte,1 as Receipt,0 as Bookno,0 as Releaseno,0 as Payment,OpeningReceipt   as Receipt,0 as Adjust,0 as Adjust,0 as Payment ,company from Chitreceipt sh where IsNull(OpeningReceipt ,0)<>0
 Union All
 Select Date,0 as Receipt,1 as BookNo,0 as Releaseno,0 as payment, 0 as  Receipt,0 as Adjust,0 as Adjust,0 as Payment,company from Chitmembers
GO
CREATE View [dbo].[Sales_Mode_Payment] as  
 Select 1 as ID,VNo, 'Sales Return' as Particular,Convert(decimal(15,2),IsNull(ReturnReceipt ,0)) as Amount from Sales_Header where (IsNull(ReturnReceipt ,0))<>0
 Union All
 Select 2 as ID,SVNo ,'Bill No:'+VNo+','+(Select Name from Master_Product Where ID=M.Product ) +' Wt.'+Convert(nvarchar(20),Convert(decimal(15,3),Weight)) as Particular,Convert(decimal(15,2),IsNull(Netamount ,0)) as Amount from Purchase_Body M  where (IsNull(Netamount ,0))<>0 And IsNull(SVNo,'') <>''
 Union All
 Select 3 as ID, VNo,'By Chits: Group:'+(Select Name from Chitgroup  where id =m.ChitGroupID  )+',Chit:'+(Select ChitNo from Chitmembers where id =m.ChitMemberID )+',Paid:'+Convert(nvarchar(20),(Select sum(Paid) from Chitreceipt Where ChitMemberID =M.ChitMemberID ))+',Bonus:'+Convert(nvarchar(20),(Select sum(Charges ) from Cash_body  Where ChitMemberID =M.ChitMemberID And VNo Like 'CP%' )),Convert(decimal(15,2),CreditedAmount)  FROM SalesChit_Body M
 Union All
 Select 4 as ID,VNo,'By Bank Received -'+(Select Name from Master_Account Where ID=S.BankAccount)  as Particular,Convert(decimal(15,2),IsNull(Card,0)+IsNUll(UPI,0)+IsNull(Cheque,0)) as Amount from Sales_Header S where (IsNull(Card,0)+IsNUll(UPI,0)+IsNull(Cheque,0))<>0
 Union All
 Select 5 as ID,VNo,'Voucher Received' as Particular,Convert(decimal(15,2),IsNull(Voucher,0)) as Amount from Sales_Header where (IsNull(Voucher,0))<>0
 Union All
 Select 6 as ID,VNo,'Cash Received' as Particular,Convert(decimal(15,2),(IsNull(CashReceipt -CashRefund ,0))) as Amount from Sales_Header where (IsNull(CashReceipt -CashRefund ,0))<>0
 Union All
 Select 7 as ID,VNo,'Credit Balance' as Particular,Convert(decimal(15,2),IsNull(Credit,0)) as Amount from Sales_Header where (IsNull(Credit ,0))<>0
GO
CREATE VIEW [dbo].[Chit_AccountLedger] As  
 Select 1 as Sn, '' as VNo,Date,'Chit' as Type,ChitNo,(Select Name  from Chitgroup Where ID=Sh.Chitgroup) as Chitgroup,Null as DueNo,(Select Due from Chitgroup Where ID=Sh.ChitGroup ) as Due,(Select Name From Master_Account Where sh.Accountid=id) as Account,0 as Gold,(Select Case When Scheme='FLEXI CASH' Then (Select Max(ChitValue)  from Chitreceipt Where Sno=1 And ChitMemberID  =SH.ID) Else Due End from Chitgroup Where SH.ChitGroup=ID) as Debit,0 as Credit,-(Select Case When Scheme='FLEXI CASH' Then (Select Max(ChitValue)  from Chitreceipt Where Sno=1 And ChitMemberID  =SH.ID) Else Amount  End from Chitgroup Where SH.ChitGroup=ID) as Balance  from Chitmembers sh 
 Union All 
 select 2 as sn,'OB' AS VNo,PaidDate ,'OB' AS Type,(Select Chitno from Chitmembers  Where sh.ChitMemberID =ID) as ChitNo,(Select Name  from Chitgroup Where ID=Sh.Chitgroup) as Chitgroup,SNo  as DueNo,(Select Due from Chitgroup Where ID=Sh.Chitgroup) as Due,(Select Name From Master_Account Where sh.AccountID =id) as Account,GoldGain ,0 AS Debit,IsNull(OpeningReceipt ,0) as Credit,IsNull(Paid ,0) as Balance  from Chitreceipt sh where (IsNull(OpeningReceipt ,0)<>0 ) 
 Union All 
 Select 3 as sn,VNo,Date,Type,(Select Chitno from Chitmembers  Where sh.ChitMemberID =ID) as ChitNo,(Select Name  from Chitgroup Where ID=Sh.Chitgroupid) as Chitgroup,(Select SNo    from Chitreceipt Where ID=Sh.ChitReceiptID ) as DueNo,(Select Due from Chitgroup Where ID=Sh.Chitgroupid) as Due,(Select Name From Master_Account Where sh.Account=id) as Account,GoldGain ,Debit,Credit,IsNull(Debit,0)-IsNull(Credit,0) as Balance  from Cash_body sh Where IsNull(Account,0)<>0 And (sh.VNo  Like '%CRV%' Or Sh.VNo  Like '%CPV%')
GO
CREATE VIEW [dbo].[P_Daybook] AS 
 SELECT '002' AS ID,'' as VNO,date,'SALES' As ACCOUNTID,'SALES' As ACCOUNT,Null as Debit,CONVERT(DECIMAL(15,0),Sum(Netamount)) as Credit,Company from Sales_Header Group By Date,Company 
 UNION ALL
 SELECT '002' AS ID,'' as VNO,date,'SALES ROUNDED' As ACCOUNT,'SALES ROUNDED' As ACCOUNT,Null as Debit,CONVERT(DECIMAL(15,0),Sum(ROUNDEDPAISE)) as Credit ,Company from Sales_Header Group By Date,Company
 UNION ALL
 SELECT '001' AS ID,'' AS VNO, DATE, 'TORLAREL CREDIT' AS ACCOUNT, 'TORLAREL CREDIT' AS ACCOUNT,SUM(Credit) AS DEBIT,null AS CREDIT ,Company FROM Sales_Header   SH WHERE IsNull(Credit,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '003' AS ID,'' as VNO, DATE, 'CARD SALES' AS ACCOUNT,'CARD SALES' AS ACCOUNT,SUM(Card) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(CARD,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '004' AS ID,'' as VNO, DATE, 'CHEQUE SALES' AS ACCOUNT,'CHEQUE SALES' AS ACCOUNT,SUM(Cheque) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(CHEQUE,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '005' AS ID,'' as VNO, DATE, 'UPI SALES' AS ACCOUNT,'UPI SALES' AS ACCOUNT,SUM(UPI) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(UPI,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '005' AS ID,'' as VNO, DATE, 'CHIT PAYMENT LESS' AS ACCOUNT,'CHIT PAYMENT LESS' AS ACCOUNT,SUM(ChitCash ) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(ChitCash ,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '005' AS ID,'' as VNO, DATE, 'SALES RETURN LESS' AS ACCOUNT,'SALES RETURN LESS' AS ACCOUNT,SUM(ReturnReceipt  ) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(ReturnReceipt  ,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '006' AS ID,'' as VNO, DATE, 'VOUCHER SALES' AS ACCOUNT, 'VOUCHER SALES' AS ACCOUNT,SUM(Voucher ) AS DEBIT,NULL AS CREDIT,Company FROM Sales_Header  SH WHERE IsNull(VOUCHER,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '007' AS ID,'' as  VNO, DATE, (SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT),(SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT) + ' PURCHASE CREDIT'   AS ACCOUNT,NULL AS DEBIT,Sum(INVOICEVALUE) AS CREDIT ,Company FROM PURCHASE_Header  SH WHERE Term='CREDIT' group By Account ,DAte,Company
 UNION ALL 
 SELECT '008' AS ID,VNO, DATE, (SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT),(SELECT NAME FROM Master_Account WHERE ID=SH.ACCOUNT)  +' NO.'+SH.VNo  AS ACCOUNT,0 AS DEBIT,Credit AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(Credit,0)<>0
 UNION ALL 
 SELECT '009' AS ID,'' as VNO,date,'SALES RETURN' As ACCOUNT,'SALES RETURN' As ACCOUNT,Sum(Netamount) as Debit,Null as Credit,Company from SalesRETURN_Header Group By Date ,Company
 UNION ALL
 SELECT '010' AS ID,'' as VNO, DATE, 'VOUCHER SALESRETUN' AS ACCOUNT,'VOUCHER SALESRETUN' AS ACCOUNT,null AS DEBIT,SUM(Voucher ) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(VOUCHER,0)<>0 GROUP BY DATE,Company
 UNION ALL
 SELECT '003' AS ID,'' as VNO, DATE, 'CARD SALESRETURN' AS ACCOUNT, 'CARD SALESRETURN' AS ACCOUNT,NULL AS DEBIT,SUM(Card) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(CARD,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '004' AS ID,'' as VNO, DATE, 'CHEQUE SALESRETURN' AS ACCOUNT,'CHEQUE SALESRETURN' AS ACCOUNT,NULL AS DEBIT,SUM(Cheque) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(CHEQUE,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '005' AS ID,'' as VNO, DATE, 'UPI SALESRETURN' AS ACCOUNT,'UPI SALESRETURN' AS ACCOUNT, NULL AS DEBIT,SUM(UPI) AS CREDIT,Company FROM SalesRETURN_Header  SH WHERE IsNull(UPI,0)<>0 GROUP BY DATE,Company
 UNION ALL 
 SELECT '011' AS ID,'' as VNO,date,isnull(Type,'OLDPURCHASE')  As ACCOUNT,isnull(Type,'OLDPURCHASE')  As ACCOUNT,Sum(InvoiceValue ) as Debit, NULL as Credit,Company from PURCHASE_Header Group By Date,ISNULL(Type ,'OLDPURCHASE'),Company
 UNION ALL
 SELECT '012' AS ID,'' AS VNO,Date,Account ,Particular,sum(Debit),Sum(Credit),Company from (Select DATE,(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT) AS Account,(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT) + case when Debit =0 then ' Received' else ' Paid' end  as Particular  ,case when (Debit )=0 then null else (Debit)  end as Debit, case when (Credit)=0 then null else (Credit)  end  as Credit    ,Company FROM Cash_Header  SH  Where TYPE='BANK' )T Group By Particular,DAte,Account,Company
 UNION ALL
 Select Id,Null as VNo,Date,account1, Account,sum(Debit),Sum(credit),Company from ( SELECT '013' AS ID,VNO,DATE,case when vno like 'crv%' then ' Chit receipt' when vno like 'cp%' then ' Chit payment' when vno like 'pr%' then ' Pawn receipt' when  vno like 'lp%' then ' Pawn payment' else  (SELECT NAME  FROM Master_Account WHERE ID=SH.Account  ) end  as account1,case when vno like 'crv%' then ' Chit receipt' when vno like 'cp%' then ' Chit payment' when vno like 'pr%' then ' Pawn receipt' when  vno like 'lp%' then ' Pawn payment' else ' ('+(SELECT NAME  FROM Master_Account WHERE ID=SH.Account  ) +') '+sh.Comment1  end  as account ,case when Debit=0 then null else Debit end as Debit ,case when Credit=0 then null else Credit  end as Credit ,Company   FROM Cash_Body SH  Where (TYPE='CASH' OR TYPE='PAWN PAYMENT' OR TYPE='Pawnreceipt') and (isnull(credit,0) <>0 or isnull(debit,0)<>0) )t Group by Id,Date,Account,account1,Company
 UNION ALL
 SELECT '014' AS ID,VNO, DATE,(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT),(SELECT NAME  FROM Master_Account WHERE ID=SH.ACCOUNT)+' ('+(SELECT NAME  FROM Master_Account WHERE ID=SH.Contra ) +') '+' '+isnull(Comment1,'')+' '+Type  ,case when dEBIT=0 then null else dEBIT  end  ,case when CREDIT=0 then null else CREDIT end  ,Company   FROM Cash_Body SH  Where TYPE='BANK' and (SELECT AccountType   FROM Master_Account WHERE ID=SH.account )<>1
 UNION ALL
 SELECT '015' AS ID,'' as VNO, (Select dateadd(day,-1,StartDATE) from Master_Company  Where ID=1),Name,Name  , Credit_OLD ,Debit_OLD ,null as Company   FROM Master_Account  SH where AccountType in (1)
GO
-- Report views whose rows the program only reads; they have the columns the code reads and no rows yet.
CREATE VIEW [dbo].[AccountSummary] AS
SELECT CONVERT(bigint, NULL) AS [Account], CONVERT(decimal(18,3), NULL) AS [Credit], CONVERT(decimal(18,3), NULL) AS [Debit], CONVERT(date, NULL) AS [Date], CONVERT(bigint, NULL) AS [Company]
WHERE 1 = 0
GO
-- Goods out on approval: the lines of the SALESORDER bills marked SALES APPROVAL. What came back of a line
-- (its ReturnPcs/ReturnWeight) is its receipt; what is pending per account and tag is the weight given less
-- that, less what the ledger account took over from the approval (Cash_Body lines marked APPROVAL).
CREATE VIEW [dbo].[Approval_Receipt] AS
SELECT B.ID AS [OrderID], IsNull(B.ReturnPcs, 0) AS [Qty], IsNull(B.ReturnWeight, 0) AS [Weight], H.[Date], H.Company
FROM SALESORDER_Body B INNER JOIN SALESORDER_Header H ON H.VNo = B.VNo
WHERE H.Invoicetype = N'SALES APPROVAL' AND (IsNull(B.ReturnPcs, 0) <> 0 OR IsNull(B.ReturnWeight, 0) <> 0)
GO
CREATE VIEW [dbo].[ApprovalPending] AS
SELECT T.Account, T.BatchNo, T.Product, SUM(T.Weight) AS [Weight] FROM (
SELECT H.Account, B.BatchNo, B.Product, IsNull(B.Weight, 0) - IsNull(B.ReturnWeight, 0) AS Weight
FROM SALESORDER_Body B INNER JOIN SALESORDER_Header H ON H.VNo = B.VNo WHERE H.Invoicetype = N'SALES APPROVAL'
UNION ALL
SELECT CB.Account, CB.BatchNo, CB.Product, -IsNull(CB.Weight, 0) FROM Cash_Body CB WHERE CB.Comment2 = N'APPROVAL') T
GROUP BY T.Account, T.BatchNo, T.Product HAVING SUM(T.Weight) <> 0
GO
CREATE VIEW [dbo].[BalanceReport] AS
SELECT CONVERT(bigint, NULL) AS [Account], CONVERT(decimal(18,3), NULL) AS [Billamount], CONVERT(bigint, NULL) AS [Contra], CONVERT(nvarchar(100), NULL) AS [Description], CONVERT(nvarchar(100), NULL) AS [Duedays], CONVERT(decimal(18,3), NULL) AS [LastPaid], CONVERT(decimal(18,3), NULL) AS [NetAmount], CONVERT(decimal(18,3), NULL) AS [TotalItems], CONVERT(nvarchar(50), NULL) AS [VNo], CONVERT(date, NULL) AS [Date], CONVERT(bigint, NULL) AS [Company]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[Dash_Bunk_Sales] AS
SELECT CONVERT(decimal(18,3), NULL) AS [Credit], CONVERT(decimal(18,3), NULL) AS [CreditRec], CONVERT(nvarchar(100), NULL) AS [Exp], CONVERT(nvarchar(100), NULL) AS [HSD], CONVERT(nvarchar(100), NULL) AS [HSDiff], CONVERT(nvarchar(100), NULL) AS [HSDSt], CONVERT(nvarchar(100), NULL) AS [MS], CONVERT(nvarchar(100), NULL) AS [MSDiff], CONVERT(nvarchar(100), NULL) AS [MSDSt], CONVERT(decimal(18,3), NULL) AS [NetAmount], CONVERT(nvarchar(100), NULL) AS [Payment], CONVERT(decimal(18,3), NULL) AS [Sales], CONVERT(date, NULL) AS [VDate], CONVERT(date, NULL) AS [Date], CONVERT(bigint, NULL) AS [Company]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[Dash_Bunk_Sales_Detailed] AS
SELECT CONVERT(decimal(18,3), NULL) AS [Credit], CONVERT(decimal(18,3), NULL) AS [Debit], CONVERT(nvarchar(100), NULL) AS [Particular], CONVERT(nvarchar(50), NULL) AS [VNo], CONVERT(date, NULL) AS [Date], CONVERT(bigint, NULL) AS [Company]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[E_Invoice] AS
SELECT H.VNo, N'GST' AS TaxSch, N'B2B' AS SupTyp, N'N' AS IgstOnIntra, N'N' AS RegRev, N'INV' AS Typ, H.VNo AS [No], CONVERT(nvarchar(10), H.[Date], 103) AS DT,
 IsNull(C.Register, N'') AS SGstin, IsNull(C.Name, N'') AS SLglNm, IsNull(C.Address1, N'') AS SAddr1, IsNull(C.Address2, N'') AS SAddr2, IsNull(C.City, N'') AS SLoc, IsNull(C.Pin, N'') AS SPin, LEFT(IsNull(C.Register, N''), 2) AS SStcd, IsNull(C.Mobile1, N'') AS SPh, IsNull(C.Email, N'') AS SEm,
 IsNull(A.RegisterNo, N'') AS BGstin, IsNull(A.Name, N'') AS BLglNm, IsNull(A.Address1, N'') AS BAddr1, IsNull(A.Address2, N'') AS BAddr2, IsNull(A.City, N'') AS BLoc, IsNull(A.Pin, N'') AS BPin, LEFT(IsNull(A.RegisterNo, N''), 2) AS BStcd, IsNull(A.Phone1, N'') AS BPh, IsNull(A.EmailID1, N'') AS BEm,
 N'' AS ShName, N'' AS ShAddress1, N'' AS ShAddress2, N'' AS ShCity, N'' AS ShPhone, N'' AS ShPin,
 IsNull((SELECT SUM(X.Taxable) FROM Sales_Body X WHERE X.VNo = H.VNo), 0) AS AssVal, CONVERT(decimal(18,3), 0) AS IgstVal, IsNull((SELECT SUM(X.TAXAmount) FROM Sales_Body X WHERE X.VNo = H.VNo), 0) / 2 AS CgstVal, IsNull((SELECT SUM(X.TAXAmount) FROM Sales_Body X WHERE X.VNo = H.VNo), 0) / 2 AS SgstVal,
 IsNull((SELECT SUM(X.Cessamount) FROM Sales_Body X WHERE X.VNo = H.VNo), 0) AS CesVal, CONVERT(decimal(18,3), 0) AS StCesVal, IsNull(H.Discount1, 0) AS Discount, CONVERT(decimal(18,3), 0) AS OthChrg, IsNull(H.RoundedPaise, 0) AS RndOffAmt, IsNull((SELECT SUM(IsNull(X.Taxable, 0) + IsNull(X.TAXAmount, 0) + IsNull(X.Cessamount, 0)) FROM Sales_Body X WHERE X.VNo = H.VNo), 0) + IsNull(H.RoundedPaise, 0) - IsNull(H.Discount1, 0) AS TotInvVal,
 IsNull(B.SNo, B.ID) AS SlNo, IsNull(P.Name, IsNull(B.Description, N'')) AS PrdDesc, N'N' AS IsServc, IsNull(P.HSNCode, N'') AS HsnCd, IsNull(B.Quantity, 0) AS PQty, IsNull(B.FreeProductQty, 0) AS PFreeQty, N'NOS' AS PUnit, IsNull(B.SalesRate, 0) AS PUnitPrice,
 IsNull(B.Taxable, 0) + IsNull(B.DiscountAmount, 0) AS PTotAmt, IsNull(B.DiscountAmount, 0) AS PDiscount, IsNull(B.Taxable, 0) AS PPreTaxVal, IsNull(B.Taxable, 0) AS PAssAmt, IsNull((SELECT T.TaxRate FROM Master_Account T WHERE T.ID = B.Tax), 0) AS PGstRt,
 CONVERT(decimal(18,3), 0) AS PIgstAmt, IsNull(B.TAXAmount, 0) / 2 AS PCgstAmt, IsNull(B.TAXAmount, 0) / 2 AS PSgstAmt, IsNull(B.CessRate, 0) AS PCesRt, IsNull(B.Cessamount, 0) AS PCesAmt, CONVERT(decimal(18,3), 0) AS PCesNonAdvlAmt,
 CONVERT(decimal(18,3), 0) AS PStateCesRt, CONVERT(decimal(18,3), 0) AS PStateCesAmt, CONVERT(decimal(18,3), 0) AS PStateCesNonAdvlAmt, CONVERT(decimal(18,3), 0) AS POthChrg, IsNull(B.NetAmount, 0) AS PTotItemVal,
 IsNull(A.Distance, 0) AS Distance, N'' AS TransMode, N'' AS TransIn, N'' AS TransDocNo, N'' AS Transporter, N'' AS VehNo, N'' AS VehType, N'' AS Shipping
FROM Sales_Header H
INNER JOIN Sales_Body B ON B.VNo = H.VNo
INNER JOIN Master_Account A ON A.ID = H.Account
INNER JOIN Master_Company C ON C.ID = H.Company
LEFT JOIN Master_Product P ON P.ID = B.Product
GO
CREATE VIEW [dbo].[GSTR1B] AS
SELECT H.Account, IsNull(P.BenefitName, N'') AS BF, IsNull(B.Cessamount, 0) AS Cess, H.Company, IsNull(P.Name, B.Description) AS Description, IsNull(P.HSNCode, N'') AS HSN,
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN IsNull(B.TAXAmount, 0) ELSE 0 END AS IGst, IsNull(H.Invoicevalue, 0) AS Invoicevalue, IsNull(B.NetAmount, 0) AS NetAmount, IsNull(B.Quantity, 0) AS Quantity, CONVERT(nvarchar(20), H.RefDate, 103) AS RefDate,
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN 0 ELSE IsNull(B.TAXAmount, 0) / 2 END AS SGST,
 1 AS SN, B.Tax, IsNull(B.Taxable, 0) AS Taxable, IsNull(B.TAXAmount, 0) AS TAXAmount, IsNull(T.TaxRate, 0) AS TaxRate, H.TowardsVNo, N'Sales' AS TransType, IsNull(U.Name, N'') AS Unitname,
 H.ID AS V_SNo, H.VNo, H.[Date]
FROM Sales_Header H
INNER JOIN Sales_Body B ON B.VNo = H.VNo
LEFT JOIN Master_Account A ON A.ID = H.Account
LEFT JOIN Master_Product P ON P.ID = B.Product
LEFT JOIN Master_Account T ON T.ID = B.Tax
LEFT JOIN Master_Unit U ON U.ID = B.Unit
WHERE IsNull(H.Invoicetype, N'') <> N'ESTIMATE IN SALES'
UNION ALL
SELECT H.Account, IsNull(P.BenefitName, N''), IsNull(B.Cessamount, 0), H.Company, IsNull(P.Name, B.Description), IsNull(P.HSNCode, N''),
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN IsNull(B.TAXAmount, 0) ELSE 0 END, IsNull(H.NetAmount, 0), IsNull(B.NetAmount, 0), IsNull(B.Quantity, 0), CONVERT(nvarchar(20), S.[Date], 103),
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN 0 ELSE IsNull(B.TAXAmount, 0) / 2 END,
 -1, B.Tax, IsNull(B.Taxable, 0), IsNull(B.TAXAmount, 0), IsNull(T.TaxRate, 0), S.VNo, N'Salesreturn', IsNull(U.Name, N''),
 H.ID, H.VNo, H.[Date]
FROM SalesReturn_Header H
INNER JOIN SalesReturn_Body B ON B.VNo = H.VNo
LEFT JOIN Master_Account A ON A.ID = H.Account
LEFT JOIN Sales_Header S ON CONVERT(nvarchar(50), S.ID) = H.TowardsVNo
LEFT JOIN Master_Product P ON P.ID = B.Product
LEFT JOIN Master_Account T ON T.ID = B.Tax
LEFT JOIN Master_Unit U ON U.ID = B.Unit
GO
CREATE VIEW [dbo].[GSTR2B] AS
SELECT H.Account, IsNull(P.Name, B.Description) AS Description, N'' AS Details, IsNull(P.HSNCode, N'') AS HSN,
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN IsNull(B.TAXAmount, 0) ELSE 0 END AS IGst, IsNull(H.NetAmount, 0) AS Invoicevalue, IsNull(B.Quantity, 0) AS Quantity, N'' AS R,
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN 0 ELSE IsNull(B.TAXAmount, 0) / 2 END AS SGST,
 B.SNo, B.Tax, IsNull(B.Taxable, 0) AS Taxable, IsNull(B.TAXAmount, 0) AS TAXAmount, IsNull(T.TaxRate, 0) AS TaxRate, N'Purchase' AS TransType, IsNull(U.Name, N'') AS Unitname,
 H.ID AS V_SNo, H.VNo, H.[Date], H.Company
FROM Purchase_Header H
INNER JOIN Purchase_Body B ON B.VNo = H.VNo
LEFT JOIN Master_Account A ON A.ID = H.Account
LEFT JOIN Master_Product P ON P.ID = B.Product
LEFT JOIN Master_Account T ON T.ID = B.Tax
LEFT JOIN Master_Unit U ON U.ID = B.Unit
UNION ALL
SELECT H.Account, IsNull(P.Name, B.Description), N'', IsNull(P.HSNCode, N''),
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN IsNull(B.TAXAmount, 0) ELSE 0 END, IsNull(H.NetAmount, 0), IsNull(B.Quantity, 0), N'',
 CASE WHEN A.TaxType = N'INTER STATE TAX' THEN 0 ELSE IsNull(B.TAXAmount, 0) / 2 END,
 B.SNo, B.Tax, IsNull(B.Taxable, 0), IsNull(B.TAXAmount, 0), IsNull(T.TaxRate, 0), N'Purchasereturn', IsNull(U.Name, N''),
 H.ID, H.VNo, H.[Date], H.Company
FROM PurchaseReturn_Header H
INNER JOIN PurchaseReturn_Body B ON B.VNo = H.VNo
LEFT JOIN Master_Account A ON A.ID = H.Account
LEFT JOIN Master_Product P ON P.ID = B.Product
LEFT JOIN Master_Account T ON T.ID = B.Tax
LEFT JOIN Master_Unit U ON U.ID = B.Unit
GO
CREATE VIEW [dbo].[Orderreport] AS
SELECT CONVERT(bigint, NULL) AS [ID], CONVERT(nvarchar(50), NULL) AS [VNo], CONVERT(date, NULL) AS [Date], CONVERT(bigint, NULL) AS [Company]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[P_AccountProductLedger] AS
SELECT CONVERT(bigint, NULL) AS [Account], CONVERT(bigint, NULL) AS [BreakID], CONVERT(decimal(18,3), NULL) AS [Credit], CONVERT(decimal(18,3), NULL) AS [Debit], CONVERT(nvarchar(100), NULL) AS [Mode], CONVERT(nvarchar(100), NULL) AS [Name], CONVERT(bigint, NULL) AS [Product], CONVERT(decimal(18,3), NULL) AS [Quantity], CONVERT(decimal(18,3), NULL) AS [Rate], CONVERT(nvarchar(100), NULL) AS [Vehicle], CONVERT(nvarchar(50), NULL) AS [VNo], CONVERT(date, NULL) AS [Date], CONVERT(bigint, NULL) AS [Company]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[Sales_OrderReceipt] AS
SELECT CONVERT(bigint, NULL) AS [BatchNo], CONVERT(bigint, NULL) AS [Product], CONVERT(decimal(18,3), NULL) AS [Quantity], CONVERT(nvarchar(50), NULL) AS [VNo], CONVERT(date, NULL) AS [Date], CONVERT(bigint, NULL) AS [Company]
WHERE 1 = 0
GO
-- ===== Rows =====
INSERT INTO View_Updates (Name, Value1) VALUES (N'Torlarel_Stocksummary', 6)
INSERT INTO View_Updates (Name, Value1) VALUES (N'SubsidaryBook', 4)
INSERT INTO View_Updates (Name, Value1) VALUES (N'Chitsummary', 2)
INSERT INTO View_Updates (Name, Value1) VALUES (N'Sales_Mode_Payment', 2)
INSERT INTO View_Updates (Name, Value1) VALUES (N'Chit_AccountLedger', 3)
INSERT INTO View_Updates (Name, Value1) VALUES (N'P_Daybook', 4)
GO
INSERT INTO Master_Company (Name, Shortname, Prefix, Address1, Address2, City, Pin, Mobile1, Mobile2, Email, Website, Tin, Register, Message, Startdate, Enddate) VALUES (N'SELNONIX', N'SN', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'Thank You', '2026-04-01', '2027-03-31')
GO
INSERT INTO Master_UserRights (Name, Description, Status) VALUES (N'ADMIN', N'Administrator', 1)
GO
INSERT INTO Master_User (Name, Password, UserType, Userprefix, Account, MenuOption) VALUES (N'ADMIN', N'admin', N'ADMIN', N'', 0, N'')
GO
-- One row per ribbon page (REPORTNAME HEAD), group and item of MAINFORM (generated from MAINFORM.Designer.vb).
-- RBN_CHITS_INFO is a group whose name lacks the RPG_ prefix that LoadRights looks for, so its row is
-- not VISIBLITY 'True' (HideRights would hide it for good); its items are still granted one by one.
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01', N'RBN_PRODUCT', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_1', N'RPG_PRODUCT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_1_01', N'PR_PRODUCT_MASTER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_1_02', N'PR_OPENING_STOCK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_1_03', N'PR_PHYSICAL_STOCK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_1_04', N'PR_STOCK_TALLY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_1_05', N'PR_STOCKADJUST', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_1_06', N'PR_LOCATION_UPDATE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2', N'RPG_LOTENTRY', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_01', N'PR_LOT_ENTRY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_02', N'PR_TAG_ENTRY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_03', N'PR_LOTPENDING', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_04', N'PR_LOTDETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_05', N'PR_LOTSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_06', N'PR_TAGDETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_07', N'PR_TAGSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_2_08', N'PR_LOCATIONTRANSFER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_3', N'RPG_STOCKINFO', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_3_01', N'PR_STOCK_TAG_INFO', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_3_02', N'PR_STOCK_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_3_03', N'PR_STOCK_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_3_04', N'PR_STOCK_INFO', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_3_05', N'PR_STOCK_LEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_3_06', N'PR_STOCK_ANALYSIS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4', N'RPG_BOOKSTOCKINFO', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_01', N'PR_BOOKSTOCK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_01_01', N'PR_BOOK_STOCK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_01_02', N'PR_BOOKSTOCKLEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_01_03', N'PR_BOOKSTOCKSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_02', N'PR_Stock_DayBook', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_03', N'PR_STOCKTRANSACTION', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_03_01', N'PR_TRANS_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_4_03_02', N'PR_TRANS_PRODUCT_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_5', N'RPG_STOCKVALUE', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_5_01', N'PR_OPENING_BOOKVALUE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_5_02', N'PR_CLOSING_BOOKVALUE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_5_03', N'PR_CLOSING_STOCKVALUE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'01_5_04', N'PR_PHYSICALSTOCK_INFO', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02', N'RBN_ACCOUNT', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_1', N'RPG_ACCOUNT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_1_01', N'AC_CUSTOMER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_1_02', N'AC_SUPPLIER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_1_03', N'AC_GENERALACCOUNT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_1_04', N'AC_OPENING_BALANCE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_2', N'RPG_ACCOUNTS_ENTRY', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_2_01', N'AC_ACCOUNTSENTRY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_2_02', N'AC_Ornament_Stock_Accounts', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_2_03', N'AC_WHOLE_SALES', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_3', N'RPG_ACCOUNT_ENTRY_INFO', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_3_01', N'AC_ENTRY_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_3_02', N'AC_ENTRY_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_3_03', N'AC_PRODUCTPROCESS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4', N'RPG_ACCOUNT_LEDGER', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4_01', N'AC_ACCOUNTLEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4_01_01', N'AC_ACCOUNTLEDGER_CASH', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4_01_02', N'AC_ACCOUNTLEDGER_GOLD', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4_01_03', N'AC_ACCOUNTLEDGER_SILVER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4_01_04', N'AC_OLD_MATERIAL_LEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4_01_05', N'AC_GROUP_LEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_4_02', N'AC_DAYBOOK_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_5', N'RPG_ACCOUNT_BOOKS', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_5_01', N'AC_BANK_BOOK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_5_02', N'AC_CASH_BOOK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_5_03', N'AC_JOURNAL_BOOK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_6', N'RPG_ACCOUNT_SUMMARY', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_6_01', N'AC_ACCOUNTSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_6_02', N'AC_SHORTACSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_6_03', N'AC_OTHERINCEXPSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_6_04', N'AC_CONSOLIDATE_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_6_05', N'AC_TRANSACTION_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_6_06', N'AC_SHORTS_SPLIT_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7', N'RPG_FINAL_ACCOUNTS', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_01', N'AC_TRIAL_BALANCE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_02', N'AC_PROFIT_LOSS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_03', N'AC_BALANCE_SHEET', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_04', N'AC_TRIAL_BALANCE_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_05', N'AC_DAYBAYBOOK_ENTRY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_05_01', N'AC_DAYBOOK_ENTRY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_05_02', N'AC_DAYBOOK_DAYBOOK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_05_03', N'AC_DAYBOOK_ENTRY_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_7_05_04', N'AC_DAYBOOKLEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_8', N'RPG_ACCOUNTS_DETAILS', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_8_01', N'AC_CUSTOMER_DETAILS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_8_02', N'AC_SUPPLIER_DETAILS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'02_8_03', N'AC_GENERAL_ACCOUNTS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03', N'RBN_PAYROLL', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_1', N'RPG_EMPLOYEEMASTER', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_1_01', N'PL_EMPLOYEEACCONT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_1_02', N'PL_EMPLOYEEATTENDANCE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_1_03', N'Barbutton', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_1_04', N'PL_HOLIDAYS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_2', N'RPG_EMPLOYEEREPORT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_2_01', N'PL_SALARYSTATEMENT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_2_02', N'PL_DAILYATTENDANCE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'03_2_03', N'PL_EMPLOYEELEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04', N'RBN_PURCHASE', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04_1', N'RPG_PURCHASEINVOICE', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04_1_01', N'PI_PURCHASEINVOICE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04_1_02', N'PI_PURCHASE_ESTIMATE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04_2', N'RPG_PURCHASE_INFO', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04_2_01', N'PI_PURCHASE_BILL_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04_2_02', N'PI_PURCHASE_BILL_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'04_2_03', N'PI_PRODUCT_PURCHASE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05', N'RBN_SALES', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_1', N'RPG_SALES_INVOICE', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_1_01', N'SI_SALES_INVOICE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_1_02', N'SI_SALESRETURN_INVOICE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_1_03', N'SI_SALES_ESTIMATE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_1_04', N'SI_SALES_APPROVAL', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_1_04_01', N'SI_SALES_APPROVALS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_1_04_02', N'SI_SALES_APPROVAL_RETURN', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_2', N'RPG_BILLS_INSPECT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_2_01', N'SI_BILLS_INSPECT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_3', N'RPG_DAILY_REPORT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_3_01', N'SI_DAILY_REPORT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_3_02', N'SI_DAILY_TALLY_REPORT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4', N'RPG_SALES_INFO', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_01', N'SI_SALES_BILL_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_02', N'SI_SALES_BILL_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_03', N'SI_PRODUCT_SALES', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_03_01', N'SI_PRODUCT_TYPE_SALES', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_03_02', N'SI_PRODUCT_CATEGORY_SALES', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_03_03', N'SI_PRODUCT_SALES_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_03_04', N'SI_PRODUCT_SALES_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_03_05', N'SI_PRODUCT_SALESS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_04', N'SI_Sales_Tally_Report', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_05', N'SI_ESTIMATE_PRODUCT_SALES', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_06', N'SI_ESTIMATE_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_07', N'SI_ESTIMATE_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_08', N'SI_APPROVAL_DETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_08_01', N'SI_APPROVAL_PENDING', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_08_02', N'SI_APPROVAL_SUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_4_09', N'SI_CUSTOMER_ORDER_INFO', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_5', N'RPG_TAX_REPORT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_5_01', N'SI_TAX_REPORT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_5_02', N'SI_TAX_E_INVOICE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_6', N'RPG_CUSTOMER_ORDER', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_6_01', N'SI_CUSTOMER_ORDER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_7', N'RPG_PROFIT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_7_01', N'SI_SALES_PROFITSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_7_02', N'SI_SALES_PROFITDETAILED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'05_7_03', N'SI_SALES_PROFIT_INFO', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06', N'RBN_CHITS', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_1', N'RPG_CHITMASTER', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_1_01', N'CH_CHITSCHEME', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_1_02', N'CH_CHITMEMBER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_1_03', N'CH_CHITRECEIPT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_1_04', N'CH_CHITPAYMENT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_1_05', N'CH_CHITGIFT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2', N'RPG_CHITACCOUNTS_DETAILS', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_01', N'CH_CHITLEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_02', N'CH_CHITDETAILS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_03', N'CH_CHITPAYMENTS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_04', N'CH_CHITPAYABLE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_05', N'CH_CHITRECEIPTS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_06', N'CH_CHITGROUPRECEIPTS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_07', N'CH_CHITSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_08', N'CH_CHITNETRECEIPT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_09', N'CH_CHITGIFTDETAILS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_10', N'CH_CHITRECEIVABLE', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_2_11', N'CH_CHITFULLPAID', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_3', N'RBN_CHITS_INFO', N'GROUP', 1, N'False')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_3_01', N'CH_CHITSCHEMES', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'06_3_02', N'CH_CHITMEMBERS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07', N'RBN_PAWNBROKER', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_1', N'RPG_LOANMASTER', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_1_01', N'PB_LOANMASTER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_2', N'RPG_PAWNBROKER', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_2_01', N'PB_PAWNPAYMENT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_2_02', N'PB_PAWNRECEIPT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3', N'RPG_PAWNREPORT', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_01', N'PB_LOANSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_02', N'PB_LOANEXPIRED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_03', N'PB_LOANCLOSED', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_04', N'PB_LOANNETRECEIPT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_05', N'PB_LOANDETAILS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_06', N'PB_PAWNLEDGER', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_07', N'PB_Loanpayment', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_08', N'PB_LOANRECEIPT', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_09', N'PB_LOANFINALSUMMARY', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'07_3_10', N'PB_DAYBOOK', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'08', N'RBN_BACKUP', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'08_1', N'RPG_BACKUP', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'08_1_01', N'BACK_BACKUP', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'09', N'RBN_SKIN', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'09_1', N'RPG_SKIINS', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'09_1_01', N'SK_SKINS', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'10', N'RBN_HELP', N'HEAD', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'10_1', N'RPG_HELP', N'GROUP', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'10_1_01', N'HP_HOME', N'ITEM', 1, N'True')
INSERT INTO Menu_Settings (REPORTID, HEADERTEXT, REPORTNAME, CLICK, VISIBLITY) VALUES (N'10_1_02', N'HP_ABOUT', N'ITEM', 1, N'True')
GO
-- ADMIN (Master_UserRights 1) may use every menu row in company 1.
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 1, N'01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 2, N'01_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 3, N'01_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 4, N'01_1_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 5, N'01_1_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 6, N'01_1_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 7, N'01_1_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 8, N'01_1_06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 9, N'01_2', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 10, N'01_2_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 11, N'01_2_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 12, N'01_2_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 13, N'01_2_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 14, N'01_2_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 15, N'01_2_06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 16, N'01_2_07', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 17, N'01_2_08', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 18, N'01_3', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 19, N'01_3_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 20, N'01_3_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 21, N'01_3_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 22, N'01_3_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 23, N'01_3_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 24, N'01_3_06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 25, N'01_4', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 26, N'01_4_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 27, N'01_4_01_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 28, N'01_4_01_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 29, N'01_4_01_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 30, N'01_4_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 31, N'01_4_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 32, N'01_4_03_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 33, N'01_4_03_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 34, N'01_5', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 35, N'01_5_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 36, N'01_5_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 37, N'01_5_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 38, N'01_5_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 39, N'02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 40, N'02_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 41, N'02_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 42, N'02_1_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 43, N'02_1_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 44, N'02_1_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 45, N'02_2', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 46, N'02_2_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 47, N'02_2_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 48, N'02_2_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 49, N'02_3', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 50, N'02_3_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 51, N'02_3_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 52, N'02_3_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 53, N'02_4', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 54, N'02_4_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 55, N'02_4_01_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 56, N'02_4_01_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 57, N'02_4_01_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 58, N'02_4_01_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 59, N'02_4_01_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 60, N'02_4_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 61, N'02_5', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 62, N'02_5_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 63, N'02_5_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 64, N'02_5_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 65, N'02_6', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 66, N'02_6_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 67, N'02_6_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 68, N'02_6_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 69, N'02_6_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 70, N'02_6_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 71, N'02_6_06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 72, N'02_7', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 73, N'02_7_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 74, N'02_7_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 75, N'02_7_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 76, N'02_7_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 77, N'02_7_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 78, N'02_7_05_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 79, N'02_7_05_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 80, N'02_7_05_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 81, N'02_7_05_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 82, N'02_8', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 83, N'02_8_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 84, N'02_8_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 85, N'02_8_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 86, N'03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 87, N'03_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 88, N'03_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 89, N'03_1_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 90, N'03_1_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 91, N'03_1_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 92, N'03_2', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 93, N'03_2_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 94, N'03_2_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 95, N'03_2_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 96, N'04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 97, N'04_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 98, N'04_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 99, N'04_1_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 100, N'04_2', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 101, N'04_2_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 102, N'04_2_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 103, N'04_2_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 104, N'05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 105, N'05_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 106, N'05_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 107, N'05_1_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 108, N'05_1_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 109, N'05_1_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 110, N'05_1_04_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 111, N'05_1_04_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 112, N'05_2', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 113, N'05_2_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 114, N'05_3', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 115, N'05_3_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 116, N'05_3_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 117, N'05_4', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 118, N'05_4_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 119, N'05_4_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 120, N'05_4_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 121, N'05_4_03_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 122, N'05_4_03_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 123, N'05_4_03_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 124, N'05_4_03_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 125, N'05_4_03_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 126, N'05_4_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 127, N'05_4_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 128, N'05_4_06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 129, N'05_4_07', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 130, N'05_4_08', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 131, N'05_4_08_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 132, N'05_4_08_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 133, N'05_4_09', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 134, N'05_5', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 135, N'05_5_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 136, N'05_5_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 137, N'05_6', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 138, N'05_6_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 139, N'05_7', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 140, N'05_7_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 141, N'05_7_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 142, N'05_7_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 143, N'06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 144, N'06_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 145, N'06_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 146, N'06_1_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 147, N'06_1_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 148, N'06_1_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 149, N'06_1_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 150, N'06_2', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 151, N'06_2_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 152, N'06_2_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 153, N'06_2_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 154, N'06_2_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 155, N'06_2_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 156, N'06_2_06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 157, N'06_2_07', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 158, N'06_2_08', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 159, N'06_2_09', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 160, N'06_2_10', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 161, N'06_2_11', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 162, N'06_3', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 163, N'06_3_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 164, N'06_3_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 165, N'07', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 166, N'07_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 167, N'07_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 168, N'07_2', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 169, N'07_2_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 170, N'07_2_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 171, N'07_3', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 172, N'07_3_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 173, N'07_3_02', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 174, N'07_3_03', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 175, N'07_3_04', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 176, N'07_3_05', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 177, N'07_3_06', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 178, N'07_3_07', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 179, N'07_3_08', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 180, N'07_3_09', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 181, N'07_3_10', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 182, N'08', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 183, N'08_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 184, N'08_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 185, N'09', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 186, N'09_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 187, N'09_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 188, N'10', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 189, N'10_1', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 190, N'10_1_01', 1)
INSERT INTO User_Rights (USERTYPE, REPORTID, REPORT_ID, Company) VALUES (1, 191, N'10_1_02', 1)
GO
-- Keys read without a guard against a missing row (TOP(<TOPSEARCH>), row height, fonts, the print key),
-- SMS off, the metal rates the sales screen and the ribbon show, and the averages Update_Database adds.
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'TOPSEARCH', N'100', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'GRID_ROW_HEIGHT', N'25', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'GRIDHEADERFONT', N'Tahoma,9,1', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'GRIDBODYFONT', N'Tahoma,9,0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'PRINTKEY', N'F12', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'SMS', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Gold', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Silver', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Diamond', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Platinum', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Bronze', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'GOLDAVG', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'SILVERAVG', N'0', N'0', N'0', N'0')
-- The other rates and the pawn interest/rate rows the rate screen (frmGOLD_Update) reads and updates.
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'SilverVessels', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'GoldCoin', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'HMRate', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'HMTax', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'PAWN_INTEREST', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'PAWN_RATE', N'0', N'0', N'0', N'0')
-- The other keys the code reads by Description, and the options of the General Option window (frmGENERALOPTION) that
-- MAINFORM.GENERAL_OPTIONS_1..4 take, one row each, with the value the reading code falls back to when the row is
-- missing: 0 for numbers and flags (off), '' for texts. Options no window stores (WEIGHTSCALE, MEDICAL, the cashier
-- limits ...) are left to the machine's zgeneraloption.telvirix, which LOADSETTINGS adds after these rows.
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'BENEFIT_SEARCH', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'PAWN_RETURN_MONTH', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'ZEROQTY', N'0', N'0', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Chit_Receipt_Single_For_A_Month', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Companywise', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'DAY_USER_BILL_VNO', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Enable_Gold_Silver_Prefix_Sales_And_Pure', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'FIXED_PURITY_SALES', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'JWELLCHIT_RECEIPT_SHOW_ALL_MONTH', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'LEDGER_ACCOUNT_SHOW_ALL_PRODUCT', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'No_Need_Tag_Scan_In_Ledger_Account', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'SUB_ITEM_BASIS_TAG_PREFIX', N'0', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Barcode_Number_System', N'0', N'', N'0', N'0')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'GST_BENEFIT_PRO', N'', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'New_Purchase_Prefix', N'', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'SALES_REPORT_DASHBOARD', N'', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'WS_TYPE', N'GOLD', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'ACCOUNTS_ENTRY_TAX_VISIBILITY', N'', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'CHIT_GIFT_ISSUE_FORMAT', N'', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Chit_Member_ID_Prefix', N'', N'', N'', N'')
INSERT INTO General_Settings (Description, Value1, Value2, Value3, Value4) VALUES (N'Pawn_Member_ID_Prefix', N'', N'', N'', N'')
GO
-- Chart of accounts. IDs 1-16 are the voucher types (AccountType 101-600; a voucher screen's type is
-- <Root>_<ID>, e.g. SALES_1, SALESPERFORMA_3, SALESORDER_4, PURCHASE_6, PURCHASEORDER_9 as the code names them);
-- 17 is VOUCHER (Update_Database's check for ROOT 'VOUCHER' then finds it), 18 the cash account
-- (AccountType 1), 19 Creditcard (bank, AccountType 5), 20-21 tax accounts (AccountType 50).
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'SALES', N'SALES', N'SALES', N'SALES', N'SALES', 0, 101, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'SALESRETURN', N'SALESRETURN', N'SALESRETURN', N'SALESRETURN', N'SALESRETURN', 0, 102, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'ESTIMATE IN SALES', N'SALESPERFORMA', N'SALESPERFORMA', N'SALESPERFORMA', N'SALESPERFORMA', 0, 103, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'ESTIMATE SALES', N'SALESORDER', N'SALESORDER', N'SALESORDER', N'SALESORDER', 0, 104, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'HOLD', N'HOLD', N'HOLD', N'HOLD', N'HOLD', 0, 105, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'PURCHASE', N'PURCHASE', N'PURCHASE', N'PURCHASE', N'PURCHASE', 0, 201, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'PURCHASERETURN', N'PURCHASERETURN', N'PURCHASERETURN', N'PURCHASERETURN', N'PURCHASERETURN', 0, 202, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'PHYSICALSTOCK', N'PHYSICALSTOCK', N'PHYSICALSTOCK', N'PHYSICALSTOCK', N'PHYSICALSTOCK', 0, 304, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'PURCHASEORDER', N'PURCHASEORDER', N'PURCHASEORDER', N'PURCHASEORDER', N'PURCHASEORDER', 0, 204, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'DAMAGED', N'DAMAGED', N'DAMAGED', N'DAMAGED', N'DAMAGED', 0, 305, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'OPENINGSTOCK', N'OPENINGSTOCK', N'OPENINGSTOCK', N'OPENINGSTOCK', N'OPENINGSTOCK', 0, 301, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'EXCESS', N'EXCESS', N'EXCESS', N'EXCESS', N'EXCESS', 0, 303, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'SHORTAGES', N'SHORTAGES', N'SHORTAGES', N'SHORTAGES', N'SHORTAGES', 0, 302, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'PRODUCTION', N'PRODUCTION', N'PRODUCTION', N'PRODUCTION', N'PRODUCTION', 0, 308, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'RAWMATERIAL', N'RAWMATERIAL', N'RAWMATERIAL', N'RAWMATERIAL', N'RAWMATERIAL', 0, 310, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'INTERNALCONSUMPTION', N'INTERNALCONSUMPTION', N'INTERNALCONSUMPTION', N'INTERNALCONSUMPTION', N'INTERNALCONSUMPTION', 0, 307, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (N'VOUCHER', N'VOUCHER', N'VOUCHER', N'VOUCHER', N'VOUCHER', 0, 0, N'', 1, 0, 0, 0)
-- The cash account is ID 37: cash sales, purchases, pawn and chit vouchers and the tender dialog name it by that ID.
SET IDENTITY_INSERT Master_Account ON
INSERT INTO Master_Account (ID, Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (37, N'CASH', N'CASH', N'CASH', N'CASH', N'CASH', 0, 1, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (ID, Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (19, N'Creditcard', N'BANK', N'BANK', N'BANK', N'BANK', 0, 5, N'', 1, 0, 0, 0)
INSERT INTO Master_Account (ID, Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (20, N'GST 3%', N'TAX', N'TAX', N'TAX', N'TAX', 0, 50, N'', 1, 0, 0, 3)
INSERT INTO Master_Account (ID, Name, Parent, Root, Child, PartyType, IsGroup, AccountType, Shortname, Company, Debit_OLD, Credit_OLD, TaxRate) VALUES (21, N'NIL TAX', N'TAX', N'TAX', N'TAX', N'TAX', 0, 50, N'', 1, 0, 0, 0)
SET IDENTITY_INSERT Master_Account OFF
-- No shipped account holds a GSTIN: an empty RegisterNo (not NULL) puts a bill naming one, as a cash sale does, in the GST return's B2C.
UPDATE Master_Account SET RegisterNo = N'' WHERE RegisterNo IS NULL
GO
-- Account groups: Value is the account type and Category the root (CUSTOMER 3, SUPPLIER 4, EMPLOYEE 6, CASH 1,
-- BANK 5, INCOME 9, EXPENSES 10, ASSET 17, LIABILITIES 12, CAPITAL ACCOUNT 19), the pair the account windows list by.
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'CUSTOMER', N'SUNDRY DEBTORS', N'', 3)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'SUPPLIER', N'SUNDRY CREDITORS', N'', 4)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'EMPLOYEE', N'EMPLOYEES', N'', 6)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'CASH', N'CASH-IN-HAND', N'', 1)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'BANK', N'BANK ACCOUNTS', N'', 5)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'INCOME', N'DIRECT INCOMES', N'', 9)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'INCOME', N'INDIRECT INCOMES', N'', 9)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'EXPENSES', N'DIRECT EXPENSES', N'', 10)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'EXPENSES', N'INDIRECT EXPENSES', N'', 10)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'ASSET', N'FIXED ASSETS', N'', 17)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'ASSET', N'CURRENT ASSETS', N'', 17)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'LIABILITIES', N'CURRENT LIABILITIES', N'', 12)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'LIABILITIES', N'LOANS (LIABILITY)', N'', 12)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'CAPITAL ACCOUNT', N'CAPITAL ACCOUNT', N'', 19)
-- Purities (Category 'Purity'): Type is the product's metal type, Value its touch; names are unique, as the lot
-- entry finds a purity by name alone.
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Purity', N'24K', N'Gold', 99.9)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Purity', N'22K', N'Gold', 91.6)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Purity', N'18K', N'Gold', 75)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Purity', N'S999', N'Silver', 99.9)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Purity', N'S925', N'Silver', 92.5)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Purity', N'PT950', N'Platinum', 95)
-- Product categories (Category 'Product'): Type is the metal type, Value the HSN code Product Master takes from it.
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Product', N'GOLD ORNAMENTS', N'Gold', 7113)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Product', N'SILVER ORNAMENTS', N'Silver', 7113)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Product', N'PLATINUM ORNAMENTS', N'Platinum', 7113)
INSERT INTO Master_Group (Category, Name, Type, Value) VALUES (N'Product', N'DIAMOND ORNAMENTS', N'Diamond', 7113)
GO
-- Grid layouts (GridAdjustment), as Save Template writes them and Grid Adjust edits them: one row per column of the
-- grid, the columns an entry needs visible (Visiblity 1) in Display_At order, the rest hidden. The sales, return,
-- physical stock and tag list windows hide every column not listed here. Width is the column's share of the grid
-- where the grid fills its width (sales, return, physical stock), else its width in pixels.
-- The sales invoice (MASTER_SALES_JWELLS, GridName 'JL_' + its voucher type SALES_1).
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Product', N'PRODUCT', 160, 1, 0)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'BatchNO', N'TAG', 80, 1, 1)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Quantity', N'QTY', 45, 1, 2)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Weight', N'WEIGHT', 70, 1, 3)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'WastagesRate', N'WASTAGE', 70, 1, 4)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Wastages', N'WASTAGE %', 60, 1, 5)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'SalesRate', N'RATE', 80, 1, 6)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'MakingCharge', N'MC', 70, 1, 7)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'DiscountAmount', N'DISC', 60, 1, 8)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Taxable', N'TAXABLE', 90, 1, 9)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'TAX', N'TAX', 70, 1, 10)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'TAXAmount', N'TAX AMT', 80, 1, 11)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'NetAmount', N'AMOUNT', 100, 1, 12)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'CID', N'CID', 100, 0, 13)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'PID', N'PID', 100, 0, 14)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Company', N'COMPANY', 100, 0, 15)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Barcode', N'BARCODE', 100, 0, 16)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Description', N'Description', 100, 0, 17)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Unit', N'UNIT', 100, 0, 18)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'PRICELIST', N'PRICELIST', 100, 0, 19)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'PurchaseRate', N'PurchaseRate', 100, 0, 20)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'ProductType', N'ProductType', 100, 0, 21)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'LOCATION', N'LOCATION', 100, 0, 22)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'BALANCEQTY', N'BALANCE', 100, 0, 23)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'CODE', N'CODE', 100, 0, 24)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'MRPRate', N'MRP', 100, 0, 25)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'DiscountRate', N'DISC%', 100, 0, 26)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Weightscale', N'Weightscale', 100, 0, 27)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Gross', N'Gross', 100, 0, 28)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'BSize', N'Size', 100, 0, 29)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Salesman', N'Salesman', 100, 0, 30)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'BColor', N'Color', 100, 0, 31)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'BStyle', N'Style', 100, 0, 32)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'BPattern', N'Pattern', 100, 0, 33)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALES_1', N'Remarks1', N'Remarks1', 100, 0, 34)
-- Estimates (SALES_3) and approvals (SALESORDER_4) open the same sales window: the same layout.
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) SELECT N'JL_SALES_3', Field, LabelName, Width, Visiblity, Display_At FROM GridAdjustment WHERE GridName=N'JL_SALES_1'
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) SELECT N'JL_SALESORDER_4', Field, LabelName, Width, Visiblity, Display_At FROM GridAdjustment WHERE GridName=N'JL_SALES_1'
-- The sales return (Master_Salesreturn_Jwellary, and a return bill opened in the sales window).
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Product', N'PRODUCT', 160, 1, 0)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'BatchNO', N'TAG', 80, 1, 1)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'HUID', N'HUID', 70, 1, 2)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Quantity', N'QTY', 45, 1, 3)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Weight', N'WEIGHT', 70, 1, 4)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'LessStoneWeight', N'LESS WT', 60, 1, 5)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'NetWeight', N'NET WT', 70, 1, 6)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'WastagesRate', N'WASTAGE', 70, 1, 7)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Wastages', N'WASTAGE %', 60, 1, 8)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'SalesRate', N'RATE', 80, 1, 9)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'MakingCharge', N'MC', 70, 1, 10)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'DiscountAmount', N'DISC', 60, 1, 11)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Taxable', N'TAXABLE', 90, 1, 12)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'TAX', N'TAX', 70, 1, 13)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'TAXAmount', N'TAX AMT', 80, 1, 14)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'NetAmount', N'AMOUNT', 100, 1, 15)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'CID', N'CID', 100, 0, 16)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'PID', N'PID', 100, 0, 17)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Company', N'COMPANY', 100, 0, 18)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Barcode', N'BARCODE', 100, 0, 19)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Description', N'Description', 100, 0, 20)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Unit', N'UNIT', 100, 0, 21)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'PRICELIST', N'PRICELIST', 100, 0, 22)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'PurchaseRate', N'PurchaseRate', 100, 0, 23)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'ProductType', N'ProductType', 100, 0, 24)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'LOCATION', N'LOCATION', 100, 0, 25)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'BALANCEQTY', N'BALANCE', 100, 0, 26)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'CODE', N'CODE', 100, 0, 27)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'MRPRate', N'MRP', 100, 0, 28)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'DiscountRate', N'DISC%', 100, 0, 29)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'GrossWeight', N'GrossWeight', 100, 0, 30)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Weightscale', N'Weightscale', 100, 0, 31)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Gross', N'Gross', 100, 0, 32)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'BSize', N'Size', 100, 0, 33)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Salesman', N'Salesman', 100, 0, 34)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'BColor', N'Color', 100, 0, 35)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'BStyle', N'Style', 100, 0, 36)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'BPattern', N'Pattern', 100, 0, 37)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_SALESRETURN_2', N'Remarks1', N'Remarks1', 100, 0, 38)
-- Physical stock (Master_Physicalstock_Jwellary): a tag is typed in the BARCODE cell.
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Barcode', N'BARCODE', 100, 1, 0)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Product', N'PRODUCT', 160, 1, 1)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BatchNO', N'TAG', 80, 1, 2)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'HUID', N'HUID', 70, 1, 3)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Quantity', N'QTY', 50, 1, 4)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Weight', N'WEIGHT', 80, 1, 5)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Purity', N'TOUCH', 60, 1, 6)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'NetWeight', N'NET WT', 80, 1, 7)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'CID', N'CID', 100, 0, 8)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Package', N'Package', 100, 0, 9)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BDescription', N'BDescription', 100, 0, 10)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Inclrate', N'Inclrate', 100, 0, 11)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Pricetype', N'Pricetype', 100, 0, 12)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'PID', N'PID', 100, 0, 13)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Company', N'COMPANY', 100, 0, 14)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Description', N'Description', 100, 0, 15)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Unit', N'UNIT', 100, 0, 16)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'PRICELIST', N'PRICELIST', 100, 0, 17)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'PurchaseRate', N'PurchaseRate', 100, 0, 18)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'ProductType', N'ProductType', 100, 0, 19)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'LOCATION', N'LOCATION', 100, 0, 20)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BALANCEQTY', N'BALANCE', 100, 0, 21)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'CODE', N'CODE', 100, 0, 22)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'SalesRate', N'RATE', 100, 0, 23)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'MRPRate', N'MRP', 100, 0, 24)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'DiscountRate', N'DISC%', 100, 0, 25)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'DiscountAmount', N'DISC', 100, 0, 26)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'GrossWeight', N'GrossWeight', 100, 0, 27)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'WastagesRate', N'WastagesRate', 100, 0, 28)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Wastages', N'Wastages', 100, 0, 29)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'MakingCharge', N'MakingCharge', 100, 0, 30)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Weightscale', N'Weightscale', 100, 0, 31)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Gross', N'Gross', 100, 0, 32)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'TAX', N'TAX', 100, 0, 33)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'TAXAmount', N'TAXAmount', 100, 0, 34)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Taxable', N'Taxable', 100, 0, 35)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'NetAmount', N'NETAMOUNT', 100, 0, 36)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BSize', N'Size', 100, 0, 37)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Salesman', N'Salesman', 100, 0, 38)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BColor', N'Color', 100, 0, 39)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BStyle', N'Style', 100, 0, 40)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BPattern', N'Pattern', 100, 0, 41)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'BComment1', N'Comment1', 100, 0, 42)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'JL_PHYSICALSTOCK_8', N'Shortname', N'Shortname', 100, 0, 43)
-- Tag lists (MASTER_BATCH, MASTER_BATCH_new): a product's tags from Product Master, picked into a sale, or into
-- a purchase or physical stock.
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BatchNo', N'TAG', 80, 1, 0)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'HUID', N'HUID', 70, 1, 1)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BWeight', N'WEIGHT', 70, 1, 2)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'StoneWeight', N'STONE WT', 70, 1, 3)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'Wastages', N'WASTAGE', 70, 1, 4)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'MakingCharges', N'MC', 70, 1, 5)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BQuantity', N'QTY', 50, 1, 6)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BSize', N'SIZE', 50, 1, 7)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'Location', N'LOCATION', 90, 1, 8)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BSupplier', N'SUPPLIER', 100, 1, 9)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BDescription', N'DESCRIPTION', 120, 1, 10)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'Purity', N'Purity', 100, 0, 11)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BPurchaserate', N'Purchaserate', 100, 0, 12)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BSalesrate', N'Salesrate', 100, 0, 13)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BMrp', N'Mrp', 100, 0, 14)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BPTax', N'BPTax', 100, 0, 15)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BDiscount', N'Discount', 100, 0, 16)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BStyle', N'Style', 100, 0, 17)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BPattern', N'Pattern', 100, 0, 18)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'Margin', N'Margin', 100, 0, 19)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'InclPurchase', N'InclPurchase', 100, 0, 20)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'IncludeMargin', N'In_Margin', 100, 0, 21)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PRODUCT', N'BManufacturer', N'Manufacturer', 100, 0, 22)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BatchNo', N'TAG', 80, 1, 0)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'HUID', N'HUID', 70, 1, 1)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BWeight', N'WEIGHT', 70, 1, 2)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'Wastages', N'WASTAGE', 70, 1, 3)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'MakingCharges', N'MC', 70, 1, 4)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BSalesrate', N'RATE', 80, 1, 5)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BQuantity', N'QTY', 50, 1, 6)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BSize', N'SIZE', 50, 1, 7)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'Location', N'LOCATION', 90, 1, 8)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'Purity', N'Purity', 100, 0, 9)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BPurchaserate', N'Purchaserate', 100, 0, 10)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'StoneWeight', N'StoneWeight', 100, 0, 11)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BMrp', N'Mrp', 100, 0, 12)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BPTax', N'BPTax', 100, 0, 13)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BSupplier', N'Supplier', 100, 0, 14)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BDiscount', N'Discount', 100, 0, 15)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BDescription', N'BDescription', 100, 0, 16)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BStyle', N'Style', 100, 0, 17)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BPattern', N'Pattern', 100, 0, 18)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'Margin', N'Margin', 100, 0, 19)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'InclPurchase', N'InclPurchase', 100, 0, 20)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'IncludeMargin', N'In_Margin', 100, 0, 21)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_SALES', N'BManufacturer', N'Manufacturer', 100, 0, 22)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BatchNo', N'TAG', 80, 1, 0)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'HUID', N'HUID', 70, 1, 1)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BPurchaserate', N'PURCHASE RATE', 90, 1, 2)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BWeight', N'WEIGHT', 70, 1, 3)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'StoneWeight', N'STONE WT', 70, 1, 4)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'Wastages', N'WASTAGE', 70, 1, 5)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'MakingCharges', N'MC', 70, 1, 6)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BSalesrate', N'RATE', 80, 1, 7)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BQuantity', N'QTY', 50, 1, 8)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BSize', N'SIZE', 50, 1, 9)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'Location', N'LOCATION', 90, 1, 10)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BSupplier', N'SUPPLIER', 100, 1, 11)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'Purity', N'Purity', 100, 0, 12)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BMrp', N'Mrp', 100, 0, 13)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BPTax', N'BPTax', 100, 0, 14)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BDiscount', N'Discount', 100, 0, 15)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BDescription', N'BDescription', 100, 0, 16)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BStyle', N'Style', 100, 0, 17)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BPattern', N'Pattern', 100, 0, 18)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'Margin', N'Margin', 100, 0, 19)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'InclPurchase', N'InclPurchase', 100, 0, 20)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'IncludeMargin', N'In_Margin', 100, 0, 21)
INSERT INTO GridAdjustment (GridName, Field, LabelName, Width, Visiblity, Display_At) VALUES (N'MASTERBATCH_PURCHASE', N'BManufacturer', N'Manufacturer', 100, 0, 22)
GO
-- Voucher number prefixes per voucher type (InvoiceID: <prefix><company prefix><user prefix><suffix>-<n>).
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'SALES', N'SALES_1', N'SI', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'SALES', N'SALES_3', N'ES', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'SALESRETURN', N'SALESRETURN_2', N'SR', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'SALESPERFORMA', N'SALESPERFORMA_3', N'ES', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'SALESORDER', N'SALESORDER_4', N'SO', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'HOLD', N'HOLD_5', N'HD', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'PURCHASE', N'PURCHASE_6', N'PI', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'PURCHASERETURN', N'PURCHASERETURN_7', N'PRT', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'PHYSICALSTOCK', N'PHYSICALSTOCK_8', N'PS', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'PURCHASEORDER', N'PURCHASEORDER_9', N'PO', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'DAMAGED', N'DAMAGED_10', N'DM', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'OPENINGSTOCK', N'OPENINGSTOCK_11', N'OS', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'EXCESS', N'EXCESS_12', N'EX', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'SHORTAGES', N'SHORTAGES_13', N'SH', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'PRODUCTION', N'PRODUCTION_14', N'PD', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'RAWMATERIAL', N'RAWMATERIAL_15', N'RM', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'INTERNALCONSUMPTION', N'INTERNALCONSUMPTION_16', N'IC', N'', N'', 0)
INSERT INTO Settings_VoucherPrefix (FormName, SubForm, DefaultPrefix, Suffix, DateSuffix, UserPrefix) VALUES (N'ACCOUNTSENTRY', N'Cash', N'CV', N'', N'', 0)
GO
-- Default bill layouts: one graphics layout per printed voucher type (BillFor as Set_PrintInfo names it),
-- stored as the bill designer (GUI_Voucher) stores them: the page (SetDefault 1; Tables, joined by '+', the tables its
-- fields read, which the designer's field Table list offers), a HEADER line with the bill
-- number, date and party, and a BODY line with the product (or account), weight and amount of each line.
-- Fields in a line print left to right, each as wide as its Width.
SET IDENTITY_INSERT GUI_Page_Settings ON
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (1, N'SALES_1', N'SALES INVOICE', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'SALES_Header+SALES_Body+Master_Account+Master_Product', N'SALES_Header', N'VNo', N'')
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (2, N'SALES_3', N'ESTIMATE', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'SALES_Header+SALES_Body+Master_Account+Master_Product', N'SALES_Header', N'VNo', N'')
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (3, N'SALESRETURN_2', N'SALES RETURN', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'SALESRETURN_Header+SALESRETURN_Body+Master_Account+Master_Product', N'SALESRETURN_Header', N'VNo', N'')
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (4, N'SALESORDER_4', N'SALES ORDER', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'SALESORDER_Header+SALESORDER_Body+Master_Account+Master_Product', N'SALESORDER_Header', N'VNo', N'')
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (5, N'PURCHASE_6', N'PURCHASE INVOICE', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'PURCHASE_Header+PURCHASE_Body+Master_Account+Master_Product', N'PURCHASE_Header', N'VNo', N'')
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (6, N'PURCHASEORDER_9', N'PURCHASE ORDER', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'PURCHASEORDER_Header+PURCHASEORDER_Body+Master_Account+Master_Product', N'PURCHASEORDER_Header', N'VNo', N'')
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (7, N'Cash', N'RECEIPT', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'Cash_Header+Cash_Body+Master_Account', N'Cash_Header', N'VNo', N'')
INSERT INTO GUI_Page_Settings (ID, BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (8, N'ACCOUNTSENTRY', N'ACCOUNTS VOUCHER', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'Cash_Header+Cash_Body+Master_Account', N'Cash_Header', N'VNo', N'')
SET IDENTITY_INSERT GUI_Page_Settings OFF
-- The chit payout's bill: the payment form prints its Cash_Body line by ID, as the chit receipt prints its lines.
INSERT INTO GUI_Page_Settings (BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (N'CHITPAYMENT', N'CHIT PAYMENT', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'', N'Cash_Body', N'ID', N'')
SET IDENTITY_INSERT GUI_Line_Settings ON
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (1, 1, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (2, 1, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (3, 2, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (4, 2, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (5, 3, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (6, 3, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (7, 4, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (8, 4, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (9, 5, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (10, 5, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (11, 6, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (12, 6, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (13, 7, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (14, 7, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (15, 8, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (ID, Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (16, 8, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
SET IDENTITY_INSERT GUI_Line_Settings OFF
INSERT INTO GUI_Line_Settings (Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES ((Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
INSERT INTO GUI_Line_Settings (Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES ((Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
SET IDENTITY_INSERT GUI_Field_Settings ON
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (1, N'Field1', 1, 1, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (2, N'Field2', 1, 1, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (3, N'Field3', 1, 1, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (4, N'Field1', 1, 2, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Body', N'Product', N'Master_Product', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (5, N'Field2', 1, 2, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (6, N'Field3', 1, 2, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Body', N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (7, N'Field1', 2, 3, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (8, N'Field2', 2, 3, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (9, N'Field3', 2, 3, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (10, N'Field1', 2, 4, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Body', N'Product', N'Master_Product', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (11, N'Field2', 2, 4, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (12, N'Field3', 2, 4, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALES_Body', N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (13, N'Field1', 3, 5, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESRETURN_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (14, N'Field2', 3, 5, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESRETURN_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (15, N'Field3', 3, 5, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESRETURN_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (16, N'Field1', 3, 6, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESRETURN_Body', N'Product', N'Master_Product', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (17, N'Field2', 3, 6, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESRETURN_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (18, N'Field3', 3, 6, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESRETURN_Body', N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (19, N'Field1', 4, 7, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESORDER_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (20, N'Field2', 4, 7, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESORDER_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (21, N'Field3', 4, 7, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESORDER_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (22, N'Field1', 4, 8, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESORDER_Body', N'Product', N'Master_Product', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (23, N'Field2', 4, 8, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESORDER_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (24, N'Field3', 4, 8, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'SALESORDER_Body', N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (25, N'Field1', 5, 9, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASE_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (26, N'Field2', 5, 9, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASE_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (27, N'Field3', 5, 9, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASE_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (28, N'Field1', 5, 10, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASE_Body', N'Product', N'Master_Product', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (29, N'Field2', 5, 10, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASE_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (30, N'Field3', 5, 10, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASE_Body', N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (31, N'Field1', 6, 11, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASEORDER_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (32, N'Field2', 6, 11, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASEORDER_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (33, N'Field3', 6, 11, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASEORDER_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (34, N'Field1', 6, 12, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASEORDER_Body', N'Product', N'Master_Product', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (35, N'Field2', 6, 12, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASEORDER_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (36, N'Field3', 6, 12, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'PURCHASEORDER_Body', N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (37, N'Field1', 7, 13, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (38, N'Field2', 7, 13, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (39, N'Field3', 7, 13, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (40, N'Field1', 7, 14, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (41, N'Field2', 7, 14, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Debit', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (42, N'Field3', 7, 14, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Credit', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (43, N'Field1', 8, 15, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Bill No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (44, N'Field2', 8, 15, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (45, N'Field3', 8, 15, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (46, N'Field1', 8, 16, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (47, N'Field2', 8, 16, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (ID, FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (48, N'Field3', 8, 16, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Credit', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
SET IDENTITY_INSERT GUI_Field_Settings OFF
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field1', (Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), (Select ID From GUI_Line_Settings Where Bill_ID=(Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT') And LineHead='HEADER'), 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Voucher No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field2', (Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), (Select ID From GUI_Line_Settings Where Bill_ID=(Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT') And LineHead='HEADER'), 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 150, N'None', N'0.Left', N'1.Middle', N'Table', N'Date', N'0', N'False', N'(103)', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field3', (Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), (Select ID From GUI_Line_Settings Where Bill_ID=(Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT') And LineHead='HEADER'), 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 150, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Chit No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'ChitMemberID', N'Chitmembers', N'ID', N'ChitNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field4', (Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), (Select ID From GUI_Line_Settings Where Bill_ID=(Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT') And LineHead='HEADER'), 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field1', (Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), (Select ID From GUI_Line_Settings Where Bill_ID=(Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT') And LineHead='BODY'), 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'ChitGroupID', N'ChitGroup', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field2', (Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), (Select ID From GUI_Line_Settings Where Bill_ID=(Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT') And LineHead='BODY'), 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Number', N'2', N'False', N'', N'Bonus: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Charges', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field3', (Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT'), (Select ID From GUI_Line_Settings Where Bill_ID=(Select ID From GUI_Page_Settings Where BillFor='CHITPAYMENT') And LineHead='BODY'), 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Number', N'2', N'False', N'', N'Paid: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Cash_Body', N'Debit', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
GO
-- The customer order (frmOrderform prints it by the order's ID): the order number, date and customer, and each
-- line's product, weight and amount.
DECLARE @Bill bigint, @HEADER bigint, @BODY bigint
INSERT INTO GUI_Page_Settings (BillFor, BillName, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, Zoom, BorderColor, BorderStyle, BorderWidth, MAll, MLeft, MRight, MBottom, MTop, SetDefault, PaperType, PaperRows, Height, Width, PrinterName, Tables, BaseTable, BaseField, Condition) VALUES (N'CUSTOMER_ORDER', N'CUSTOMER ORDER', N'', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'0.5', N'-16777216', N'0.Solid', N'1', N'-1', 25, 25, 25, 25, 1, N'Standard', N'15', 600, 800, N'', N'', N'Sales_Order_Header', N'ID', N'')
SET @Bill = (SELECT MAX(ID) FROM GUI_Page_Settings WHERE BillFor = N'CUSTOMER_ORDER')
INSERT INTO GUI_Line_Settings (Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (@Bill, N'HEADER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
SET @HEADER = (SELECT MAX(ID) FROM GUI_Line_Settings WHERE Bill_ID = @Bill AND LineHead = N'HEADER')
INSERT INTO GUI_Line_Settings (Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) VALUES (@Bill, N'BODY', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'')
SET @BODY = (SELECT MAX(ID) FROM GUI_Line_Settings WHERE Bill_ID = @Bill AND LineHead = N'BODY')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field1', @Bill, @HEADER, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 250, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'Order No: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Sales_Order_Header', N'VNo', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field2', @Bill, @HEADER, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Sales_Order_Header', N'Date', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field3', @Bill, @HEADER, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 300, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Sales_Order_Header', N'Account', N'Master_Account', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field1', @Bill, @BODY, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 350, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Sales_Order_Body', N'Product', N'Master_Product', N'ID', N'Name', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field2', @Bill, @BODY, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Sales_Order_Body', N'Weight', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) VALUES (N'Field3', @Bill, @BODY, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 200, N'None', N'0.Left', N'1.Middle', N'Table', N'Text', N'0', N'False', N'', N'', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,0', N'False', N'Text', N'', N'', N'', 0, N'All', N'Sales_Order_Body', N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'')
GO
-- Each bill layout whose base table has a NetAmount ends with a FOOTER line printing that total.
INSERT INTO GUI_Line_Settings (Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) SELECT P.ID, N'FOOTER', N'Line1', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'' FROM GUI_Page_Settings P WHERE EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_NAME = P.BaseTable AND C.COLUMN_NAME = N'NetAmount')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) SELECT N'Field1', L.Bill_ID, L.ID, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 750, N'None', N'2.Right', N'1.Middle', N'Table', N'Number', N'2', N'False', N'', N'Total: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,1', N'False', N'Text', N'', N'', N'', 0, N'All', P.BaseTable, N'NetAmount', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'' FROM GUI_Line_Settings L INNER JOIN GUI_Page_Settings P ON P.ID = L.Bill_ID WHERE L.LineHead = N'FOOTER'
-- One whose base table has an Invoicevalue prints below it, on a second FOOTER line, the amount the bill charges.
INSERT INTO GUI_Line_Settings (Bill_ID, LineHead, LineName, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Width, Height, OnPage, Condition) SELECT P.ID, N'FOOTER', N'Line2', 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-16777216', N'0.Solid', N'1', 750, 20, N'All', N'' FROM GUI_Page_Settings P WHERE EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_NAME = P.BaseTable AND C.COLUMN_NAME = N'Invoicevalue')
INSERT INTO GUI_Field_Settings (FieldName, Bill_ID, Line_ID, Visible, Shape, ShapeX, ShapeY, ShapeX1, ShapeY1, BackType, BackColor, Border, BorderColor, BorderStyle, BorderWidth, Height, Width, Direction, Horizantal, Vertical, FieldType, DataType, DecimalPlace, Numbertoword, DateFormat, Prefix, Suffix, Find1, Replace1, Find2, Replace2, RemoveChar, WordWrap, FontColor, FontName, Formula, FormulaType, FormulaExpression, Sort, Functions, PageTotal, OnPage, BaseTable, BaseField, Table1, Field1, Show1, Table2, Field2, Show2, Table3, Field3, Show3, Table4, Field4, Show4, Condition) SELECT N'Field1', L.Bill_ID, L.ID, 1, N'None', N'0', N'0', N'0', N'0', N'None', N'-1', N'False', N'-1', N'0.Solid', N'1', 20, 750, N'None', N'2.Right', N'1.Middle', N'Table', N'Number', N'2', N'False', N'', N'Invoice Value: ', N'', N'', N'', N'', N'', N'', N'False', N'-16777216', N'Microsoft Sans Serif,10,1', N'False', N'Text', N'', N'', N'', 0, N'All', P.BaseTable, N'Invoicevalue', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'' FROM GUI_Line_Settings L INNER JOIN GUI_Page_Settings P ON P.ID = L.Bill_ID WHERE L.LineHead = N'FOOTER' AND L.LineName = N'Line2'
GO
