-- Database of the point-of-sale program: every table that the typed DataSet, its TableAdapters and the
-- code's SQL use (the tables only tallebex.dbConnection uses are in POS.Helpers.sql), then the rows that
-- start-up and the first sign-in need. Run it as a GO-separated script on an empty database.

CREATE TABLE [Appointments] (
    [AppointmentId] uniqueidentifier NOT NULL PRIMARY KEY,
    [Description] nvarchar(max) NULL,
    [End] datetime NULL,
    [Location] nvarchar(255) NULL,
    [Start] datetime NULL,
    [Subject] nvarchar(255) NULL,
    [Properties] nvarchar(max) NULL,
    [Owner] int NULL,
    [upsize_ts] varbinary(8) NULL
)
GO

CREATE TABLE [Audit] (
    [Id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserID] int NULL,
    [DateTime] datetime NULL,
    [AuthBy] int NULL,
    [Description] nvarchar(255) NULL,
    [FormId] int NULL
)
GO

CREATE TABLE [Bank] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] datetime NULL,
    [CashFromBank] money NULL,
    [CashFromCashier] money NULL,
    [CashLoanFromOther] money NULL,
    [CashLoanFromOtherDescription] nvarchar(255) NULL,
    [CashToCasheir] money NULL,
    [CashierID] nvarchar(max) NULL,
    [PaidOutAmount] money NULL,
    [PaidOutTO] nvarchar(255) NULL
)
GO

CREATE TABLE [Bank_Recon] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ReconDate] datetime NULL,
    [StartingCash] money NULL,
    [EndingCash] money NULL,
    [ReconStartDateTime] datetime NULL,
    [ReconEndDateTime] datetime NULL
)
GO

CREATE TABLE [BillingInvoices] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [Amount] money NULL,
    [CreatedDate] datetime NULL,
    [DueDate] datetime NULL,
    [DaysLate] int NULL,
    [PaidInFull] bit NULL DEFAULT (0),
    [status] nvarchar(50) NULL,
    [CustID] int NULL,
    [Notes] nvarchar(255) NULL,
    [Reminder] nvarchar(255) NULL
)
GO

CREATE TABLE [Customers] (
    [CustomerID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyName] nvarchar(255) NULL,
    [CustomerNumber] nvarchar(255) NULL,
    [FirstName] nvarchar(255) NULL,
    [MiddleName] nvarchar(255) NULL,
    [LastName] nvarchar(255) NULL,
    [Contact] nvarchar(255) NULL,
    [Phone] nvarchar(255) NULL,
    [Workphone] nvarchar(255) NULL,
    [Fax] nvarchar(255) NULL,
    [CVVTwo] nvarchar(255) NULL,
    [StreetBill] nvarchar(255) NULL,
    [ZipCodeBill] nvarchar(255) NULL,
    [CityBill] nvarchar(255) NULL,
    [StateBill] nvarchar(255) NULL,
    [CountyBill] nvarchar(255) NULL,
    [CountryBill] nvarchar(255) NULL,
    [NameShip] nvarchar(255) NULL,
    [StreetShip] nvarchar(255) NULL,
    [ZipCodeShip] nvarchar(255) NULL,
    [CityShip] nvarchar(255) NULL,
    [StateShip] nvarchar(255) NULL,
    [Note] nvarchar(255) NULL,
    [TALLEBEX] bit NULL DEFAULT (0),
    [Email] nvarchar(255) NULL,
    [CreditLimit] money NULL,
    [CreditCardNumber] nvarchar(255) NULL,
    [ExpirationDate] datetime NULL,
    [CardType] nvarchar(255) NULL,
    [CardNo] nvarchar(255) NULL,
    [ExpirationDateTwo] datetime NULL,
    [FirstNameOnCard] nvarchar(255) NULL,
    [LastNameOnCard] nvarchar(255) NULL,
    [StreetNumber] nvarchar(255) NULL,
    [ZipCodeOnCard] nvarchar(255) NULL,
    [PriceLevel] nvarchar(255) NULL,
    [LastStatementDate] datetime NULL,
    [LastStatementBalance] money NULL,
    [CustomerBalance] money NULL,
    [Taxable] bit NULL DEFAULT (0),
    [CountyShip] nvarchar(255) NULL,
    [CountryShip] nvarchar(255) NULL,
    [AttentionShip] nvarchar(255) NULL,
    [StateLicense] nvarchar(255) NULL,
    [TobaccoLicense] nvarchar(255) NULL,
    [LicenseExpiration] datetime NULL,
    [Balance] money NULL,
    [LastPaymentAmount] money NULL,
    [LastPaymentDate] datetime NULL,
    [Ship] nvarchar(255) NULL,
    [Payment] nvarchar(255) NULL,
    [shiptonumber] int NULL,
    [MSA] bit NULL DEFAULT (0),
    [AcceptPromo] nvarchar(255) NULL,
    [ClassofTrade] nvarchar(255) NULL,
    [PointsEarned] money NULL,
    [Totes] int NULL,
    [UserName] nvarchar(255) NULL,
    [Password] nvarchar(255) NULL,
    [BuyDown] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [CanceledInvoices] (
    [InvoiceID] nvarchar(255) NULL,
    [CashierID] nvarchar(255) NULL,
    [OrderDate] datetime NULL,
    [OrderSubTotal] money NULL,
    [OrderTax] money NULL,
    [OrderTotal] money NULL,
    [OrderTime] datetime NULL,
    [CustomerID] int NULL,
    [ItemQty] int NULL,
    [OrderDateTime] datetime NULL
)
GO

CREATE TABLE [Invoices] (
    [InvoiceID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TaxRate2] money NULL,
    [UserID] int NULL,
    [CustomerID] int NULL,
    [OrderDate] datetime NULL,
    [OrderTotal] money NULL,
    [Report] nvarchar(255) NULL,
    [ReportName] nvarchar(255) NULL,
    [OrderSubTotal] money NULL,
    [OrderTax] money NULL,
    [Cash] money NULL,
    [HouseAccount] money NULL,
    [DebitCard] money NULL,
    [CreditCard] money NULL,
    [GiftCard] money NULL,
    [FoodStamp] money NULL,
    [Check] money NULL,
    [Discount] money NULL DEFAULT (0),
    [ItemQty] int NULL,
    [DailyNumber] int NULL,
    [OnHold] bit NULL DEFAULT (0),
    [WicSerial] nvarchar(255) NULL,
    [TenderAmount] money NULL,
    [TenderC] money NULL,
    [Change] money NULL DEFAULT (0),
    [FSChange] money NULL DEFAULT (0),
    [OrderTime] datetime NULL,
    [TaxExempt] money NULL,
    [CRVQty] int NULL,
    [MethodPayment] nvarchar(255) NULL,
    [RoaTendered] bit NULL DEFAULT (0),
    [Type] nvarchar(255) NULL,
    [ADJPaymentFor] nvarchar(255) NULL,
    [ADJAmount] money NULL,
    [PreviousBalance] money NULL,
    [StatementRun] bit NULL DEFAULT (0),
    [WIC] bit NULL DEFAULT (0),
    [PaidOut] money NULL,
    [SafeDrop] money NULL,
    [SafeLoan] money NULL,
    [PaidIn] money NULL,
    [Comments] nvarchar(255) NULL,
    [cart_order_id] nvarchar(255) NULL,
    [PCCHARGE_Result] nvarchar(255) NULL,
    [PCCHARGE_Response] nvarchar(255) NULL,
    [PCCHARGE_Reference] nvarchar(255) NULL,
    [PCCHARGE_TroutID] nvarchar(255) NULL,
    [OrderStatus] nvarchar(255) NULL,
    [TaxRate1] money NULL,
    [TaxRate3] money NULL,
    [TaxRate4] money NULL,
    [TerminalID] nvarchar(255) NULL,
    [SalesRep] nvarchar(255) NULL,
    [Return] bit NULL DEFAULT (0),
    [ReturnAmount] money NULL DEFAULT (0),
    [BalanceDue] money NULL,
    [PONumber] nvarchar(255) NULL,
    [ReturnCash] money NULL,
    [ReturnCredit] money NULL,
    [ReturnDebit] money NULL,
    [ReturnCheck] money NULL,
    [ReturnFoodStamp] money NULL,
    [ReturnHouseAccount] money NULL,
    [ReturnAmountTax] money NULL,
    [ReturnGiftCard] money NULL,
    [WICAmount] money NULL,
    [CashBack] money NULL,
    [EBTCash] money NULL,
    [ControlCounter] int NULL,
    [EndTransactionHeader] nvarchar(255) NULL,
    [FoodStampTax] money NULL,
    [Signature] varbinary(max) NULL
)
GO

CREATE TABLE [Users] (
    [IDNumber] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(255) NULL,
    [Password] nvarchar(255) NULL,
    [Level] nvarchar(255) NULL,
    [Adress] nvarchar(255) NULL,
    [Telephone Number] nvarchar(255) NULL,
    [Date of Birth] datetime NULL,
    [Date Hired] datetime NULL,
    [Remarks] nvarchar(255) NULL,
    [CloseShiftDate] datetime NULL,
    [PaswordDate] datetime NULL,
    [AttemptLogin] decimal(18,4) NULL,
    [Locked] bit NULL DEFAULT (0),
    [lockedDateTime] datetime NULL,
    [LoggedIn] bit NULL DEFAULT (0),
    [Terminal] nchar(255) NULL,
    [ManagerCard] nvarchar(255) NULL,
    [Terminated] bit NULL DEFAULT (0),
    [LastName] nvarchar(255) NULL,
    [PayRate] decimal(18,4) NULL,
    [PIN] nvarchar(255) NULL,
    [Image] varbinary(max) NULL
)
GO

CREATE TABLE [InvoiceDetails] (
    [InvoiceDetailID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [ProductID] nvarchar(255) NULL,
    [Qty] float NULL,
    [UnitPrice] money NULL,
    [Tax] float NULL,
    [DeptID] nvarchar(255) NULL,
    [PriceLevel] nvarchar(255) NULL,
    [ReturnItem] bit NULL DEFAULT (0),
    [PriceAdjusted] money NULL,
    [TaxRate1] money NULL,
    [TaxRate2] money NULL,
    [TaxRate3] money NULL,
    [TaxRate4] money NULL,
    [Cost] money NULL,
    [ItemDescription] nvarchar(255) NULL,
    [ReasonCode] nvarchar(50) NULL
)
GO

CREATE TABLE [Inventory] (
    [UPCCode] nvarchar(255) NOT NULL PRIMARY KEY,
    [ItemDescription] nvarchar(255) NULL,
    [DepartmentID] nvarchar(255) NULL,
    [Price] money NULL,
    [PriceTwo] money NULL,
    [PriceThree] money NULL,
    [PriceFour] money NULL,
    [PriceFive] money NULL,
    [PriceSix] money NULL,
    [PriceSeven] money NULL,
    [PriceEight] money NULL,
    [PriceNine] money NULL,
    [PriceTen] money NULL,
    [Taxed] bit NULL DEFAULT (0),
    [ReturnCode] nvarchar(255) NULL,
    [PmtByWIC] bit NULL DEFAULT (0),
    [ManualPrice] bit NULL DEFAULT (0),
    [Cost] money NULL,
    [Cost2] money NULL,
    [PackSize] nchar(255) NULL,
    [Points] money NULL,
    [OnHand] float NULL,
    [FoodStamp] bit NULL DEFAULT (0),
    [PromDescrip] nvarchar(255) NULL,
    [Units] nvarchar(255) NULL,
    [Promotion] nvarchar(255) NULL,
    [DistributerShip] nvarchar(255) NULL,
    [MPC] nvarchar(255) NULL,
    [MeasureCode] nvarchar(255) NULL,
    [SKU] nvarchar(255) NULL,
    [Notes] nvarchar(255) NULL,
    [MSACatCode] nvarchar(255) NULL,
    [PriceGroup] nvarchar(255) NULL,
    [MessageID] nvarchar(255) NULL,
    [TX] bit NULL DEFAULT (0),
    [Scale] bit NULL DEFAULT (0),
    [PriceEmbedded] bit NULL DEFAULT (0),
    [MSA] bit NULL DEFAULT (0),
    [MSA2] bit NULL DEFAULT (0),
    [ImagePath] nvarchar(255) NULL,
    [MinimumQty] float NULL,
    [SubMenu1] bit NULL DEFAULT (0),
    [SubMenu2] bit NULL DEFAULT (0),
    [PrintKitchen] bit NULL DEFAULT (0),
    [UsePromo] bit NULL DEFAULT (0),
    [PromoPrice] money NULL,
    [PromoStartDate] datetime NULL,
    [PromoStartTime] nvarchar(255) NULL,
    [PromoEndDate] datetime NULL,
    [PromoEndTime] nvarchar(255) NULL,
    [UseMixandMatch] bit NULL DEFAULT (0),
    [MixandMatchID] nchar(255) NULL,
    [ItemType] nvarchar(255) NULL,
    [PresetCommission] bit NULL DEFAULT (0),
    [NoCommission] bit NULL DEFAULT (0),
    [DifferentCommision] bit NULL DEFAULT (0),
    [FixedAmountCommission] money NULL,
    [MaximumCommisionAmount] money NULL,
    [ProfitPercentCommission] money NULL,
    [SalePercentCommission] money NULL,
    [Vendor1] nvarchar(255) NULL,
    [Vendor2] nvarchar(255) NULL,
    [Vendor3] nvarchar(255) NULL,
    [Vendor4] nvarchar(255) NULL,
    [DateAdded] datetime NULL,
    [Category] nvarchar(255) NULL,
    [Discontinued] bit NULL DEFAULT (0),
    [OrderItemNumber] nvarchar(255) NULL,
    [LongDescription] nvarchar(255) NULL,
    [MfrItemNumber] nvarchar(255) NULL,
    [Image] varbinary(max) NULL,
    [ShowOnSite] bit NULL DEFAULT (0),
    [SubMenuPage1] int NULL,
    [SubMenuPage2] int NULL,
    [SubMenuPage3] int NULL,
    [SubMenuPage4] int NULL,
    [PriceQty] int NULL,
    [KDSShow] bit NULL DEFAULT (0),
    [KDSCategory] nvarchar(255) NULL,
    [KDSMonitor] nvarchar(255) NULL,
    [KDSDescription] nvarchar(255) NULL,
    [UseHappyHour] bit NULL DEFAULT (0),
    [HappyHourStartTime] nvarchar(255) NULL,
    [HappyHourEndTime] nvarchar(255) NULL,
    [Monday] bit NULL DEFAULT (0),
    [Tuesday] bit NULL DEFAULT (0),
    [Wednesday] bit NULL DEFAULT (0),
    [Thursday] bit NULL DEFAULT (0),
    [Friday] bit NULL DEFAULT (0),
    [Saturday] bit NULL DEFAULT (0),
    [Sunday] bit NULL DEFAULT (0),
    [AVGCost] money NULL,
    [Discount] nchar(255) NULL,
    [SubMenuPage5] int NULL,
    [SubMenuPage6] int NULL
)
GO

CREATE TABLE [ServiceDept] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [InvoiceID] int NULL,
    [Closed] bit NULL DEFAULT (0),
    [CreatedDate] datetime NULL,
    [CustID] int NULL,
    [UserID] int NULL,
    [DeleteFiles] nvarchar(255) NULL,
    [PowerSupply] nvarchar(255) NULL,
    [Warranty] nvarchar(255) NULL,
    [AntiVirus] nvarchar(255) NULL,
    [Operational] nvarchar(255) NULL,
    [SoftwareError] nvarchar(255) NULL,
    [Conflicts] nvarchar(255) NULL,
    [BackupFiles] nvarchar(255) NULL,
    [CustomerRepaired] nvarchar(255) NULL,
    [Password1] nvarchar(255) NULL,
    [Password2] nvarchar(255) NULL,
    [SystemMake] nvarchar(255) NULL,
    [SystemModel] nvarchar(255) NULL,
    [SystemSerialTag] nvarchar(255) NULL,
    [TicketNotes] nvarchar(255) NULL,
    [PickUpDate] datetime NULL,
    [Completed] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [TimeClock] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IDNumber] int NULL,
    [date_timein] datetime NULL,
    [time_timein] datetime NULL,
    [time_timeout] datetime NULL,
    [time_LunchOut] datetime NULL,
    [time_LunchIn] datetime NULL,
    [RegularHours] time NULL,
    [OT1] time NULL,
    [Total] time NULL,
    [Company] nvarchar(255) NULL
)
GO

CREATE TABLE [DailyDeal] (
    [VoucherID] nvarchar(255) NOT NULL PRIMARY KEY,
    [Name] nvarchar(255) NULL,
    [Sold] bit NULL DEFAULT (0),
    [InvoiceID] nvarchar(255) NULL,
    [After2Only] bit NULL DEFAULT (0),
    [DateSold] datetime NULL,
    [Expired] bit NULL DEFAULT (0),
    [Mon] bit NULL DEFAULT (0),
    [Tues] bit NULL DEFAULT (0),
    [Wed] bit NULL DEFAULT (0),
    [Thru] bit NULL DEFAULT (0),
    [Fri] bit NULL DEFAULT (0),
    [Sat] bit NULL DEFAULT (0),
    [Sun] bit NULL DEFAULT (0),
    [VoucherAmount] money NULL
)
GO

CREATE TABLE [Department] (
    [IDNumber] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(255) NULL,
    [AgeVerify] bit NULL DEFAULT (0),
    [Age] nvarchar(255) NULL,
    [Tax Rate1] nchar(255) NULL,
    [Tax Rate2] nchar(255) NULL,
    [Tax Rate3] nchar(255) NULL,
    [Tax Rate4] nchar(255) NULL,
    [TenderLimit_Low] money NULL,
    [TenderLimit_High] money NULL,
    [UseTimeRestrict] bit NULL DEFAULT (0),
    [TimeRestrict_Start] nvarchar(255) NULL,
    [TimeRestrict_Stop] nvarchar(255) NULL,
    [Deposit] bit NULL DEFAULT (0),
    [ShowONSite] bit NULL DEFAULT (0),
    [MerchandisingDept] bit NULL DEFAULT (0),
    [Taxed] bit NULL DEFAULT (0),
    [ManualPrice] bit NULL DEFAULT (0),
    [FoodStamp] bit NULL DEFAULT (0),
    [Scale] bit NULL DEFAULT (0),
    [PriceEmbedded] bit NULL DEFAULT (0),
    [MSA] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [HandHeld_NewItems] (
    [UPCCode] nvarchar(255) NOT NULL PRIMARY KEY,
    [ItemDescription] nvarchar(255) NULL,
    [Price] money NULL,
    [Onhand] nvarchar(255) NULL,
    [PackSize] nvarchar(255) NULL,
    [ReturnCode] nvarchar(255) NULL,
    [DepartmentID] nvarchar(255) NULL,
    [Taxed] bit NULL DEFAULT (0),
    [PmtByWIC] bit NULL DEFAULT (0),
    [Scale] bit NULL DEFAULT (0),
    [FoodStamp] bit NULL DEFAULT (0),
    [PromoPrice] money NULL,
    [NewPrice] bit NULL DEFAULT (0),
    [NewItem] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [HandHeld_NewPrices] (
    [UPCCode] nvarchar(255) NOT NULL PRIMARY KEY,
    [ItemDescription] nvarchar(255) NULL,
    [Price] money NULL,
    [Onhand] nvarchar(255) NULL,
    [PackSize] nvarchar(255) NULL,
    [ReturnCode] nvarchar(255) NULL,
    [DepartmentID] nvarchar(255) NULL,
    [Taxed] bit NULL DEFAULT (0),
    [PmtByWIC] bit NULL DEFAULT (0),
    [Scale] bit NULL DEFAULT (0),
    [FoodStamp] bit NULL DEFAULT (0),
    [PromoPrice] money NULL
)
GO

CREATE TABLE [LayawayDetails] (
    [InvoiceDetailID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [ProductID] nvarchar(255) NULL,
    [Qty] float NULL,
    [UnitPrice] money NULL,
    [Tax] float NULL,
    [DeptID] nvarchar(255) NULL,
    [PriceLevel] nvarchar(255) NULL,
    [TaxRate1] money NULL,
    [TaxRate2] money NULL,
    [TaxRate3] money NULL,
    [TaxRate4] money NULL
)
GO

CREATE TABLE [Layaway] (
    [InvoiceID] int NOT NULL PRIMARY KEY,
    [UserID] nvarchar(255) NULL,
    [OrderDate] datetime NULL,
    [OnHold] bit NULL DEFAULT (0),
    [OrderSubTotal] money NULL,
    [OrderTax] money NULL,
    [TaxRate1] money NULL,
    [TaxRate2] money NULL,
    [TaxRate3] money NULL,
    [TaxRate4] money NULL,
    [OrderTotal] money NULL,
    [TenderAmount] money NULL,
    [Change] money NULL,
    [FSChange] money NULL,
    [Cash] money NULL,
    [HouseAccount] money NULL,
    [DebitCard] money NULL,
    [CreditCard] money NULL,
    [GiftCard] money NULL,
    [FoodStamp] money NULL,
    [Check] money NULL,
    [Discount] money NULL,
    [TaxExempt] money NULL,
    [CustomerID] int NULL,
    [ItemQty] int NULL,
    [CRVQty] int NULL,
    [MethodPayment] nvarchar(255) NULL,
    [RoaTendered] bit NULL DEFAULT (0),
    [Type] nvarchar(255) NULL,
    [ADJPaymentFor] nvarchar(255) NULL,
    [ADJAmount] money NULL,
    [PreviousBalance] money NULL,
    [StatementRun] bit NULL DEFAULT (0),
    [PaidOut] money NULL,
    [SafeDrop] money NULL,
    [SafeLoan] money NULL,
    [PaidIn] money NULL,
    [Comments] nvarchar(255) NULL,
    [OrderStatus] nvarchar(255) NULL,
    [DailyNumber] int NULL,
    [Report] nvarchar(255) NULL,
    [ReportName] nvarchar(255) NULL,
    [TerminalID] nchar(255) NULL,
    [SalesRep] nvarchar(255) NULL,
    [Paid] bit NULL DEFAULT (0),
    [Expired] bit NULL DEFAULT (0),
    [Expr1] bit NULL DEFAULT (0),
    [RemainingAmount] money NULL,
    [Adjustments] money NULL
)
GO

CREATE TABLE [LayawayPayments] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [InvoiceID] int NULL,
    [UserID] nvarchar(255) NULL,
    [Cash] money NULL,
    [Credit] money NULL,
    [Check] money NULL,
    [Debit] money NULL,
    [DateTime] datetime NULL
)
GO

CREATE TABLE [LocationInfo] (
    [Number] nvarchar(255) NOT NULL PRIMARY KEY,
    [LocationName] nvarchar(255) NULL,
    [AddressOne] nvarchar(255) NULL,
    [AddressTwo] nvarchar(255) NULL,
    [City] nvarchar(255) NULL,
    [State] nvarchar(255) NULL,
    [ZipCode] nvarchar(255) NULL,
    [Country] nvarchar(255) NULL,
    [PhoneMSA] nvarchar(255) NULL,
    [Phone] nvarchar(255) NULL,
    [FaxMSA] nvarchar(255) NULL,
    [Fax] nvarchar(255) NULL,
    [VendorID] nvarchar(255) NULL,
    [ProjID] nvarchar(255) NULL,
    [ContactFirst] nvarchar(255) NULL,
    [ContactLast] nvarchar(255) NULL,
    [ContactNumber] nvarchar(255) NULL,
    [MeasuresPur] nvarchar(255) NULL,
    [MeasuresBid] nvarchar(255) NULL,
    [MeasuresSid] nvarchar(255) NULL,
    [InventoryResubmission] nvarchar(255) NULL,
    [MeasureCodeOne] nvarchar(255) NULL,
    [MeasureCodeTwo] nvarchar(255) NULL,
    [CommentsOne] nvarchar(255) NULL,
    [CommentsTwo] nvarchar(255) NULL,
    [CommentsThree] nvarchar(255) NULL,
    [CommentsFour] nvarchar(255) NULL,
    [Bank1] nvarchar(255) NULL,
    [Bank2] nvarchar(255) NULL,
    [Bank3] nvarchar(255) NULL,
    [Bank4] nvarchar(255) NULL,
    [Bank5] nvarchar(255) NULL,
    [Bank6] nvarchar(255) NULL,
    [Bank7] nvarchar(255) NULL,
    [Logo] varbinary(max) NULL,
    [WicUserID] nvarchar(255) NULL,
    [WicPassword] nvarchar(255) NULL
)
GO

CREATE TABLE [LotMatrix] (
    [LotMatrixID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(255) NULL,
    [Description] nvarchar(255) NULL,
    [Price] money NULL,
    [PriceTwo] money NULL,
    [PriceThree] money NULL,
    [PriceFour] money NULL,
    [PriceFive] money NULL,
    [PriceSix] money NULL,
    [PriceSeven] money NULL,
    [PriceEight] money NULL,
    [PriceNine] money NULL,
    [PriceTen] money NULL,
    [Quantity] nvarchar(255) NULL
)
GO

CREATE TABLE [MercuryBatch] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DateTime] datetime NULL,
    [MerchantID] nvarchar(255) NULL,
    [BatchNO] nvarchar(255) NULL,
    [BatchItemCount] nvarchar(255) NULL,
    [NetBatchTotal] money NULL,
    [CreditCardPurchaseCount] nvarchar(255) NULL,
    [CreditPurchaseAmount] money NULL,
    [CreditReturnCount] nvarchar(255) NULL,
    [CreditReturnAmount] money NULL,
    [DebitPurchaseCount] nvarchar(255) NULL,
    [DebitPurchaseAmount] money NULL,
    [DebitReturnAmount] money NULL,
    [DebitReturnCount] nvarchar(255) NULL,
    [Summary] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [ServiceDeptDiagnostic] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ServiceID] int NULL,
    [Other] nvarchar(255) NULL,
    [DateTime] datetime NULL,
    [DiagCode] int NULL,
    [UserID] int NULL
)
GO

CREATE TABLE [ServiceDeptDiagCodes] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Diagnostic] nvarchar(255) NULL
)
GO

CREATE TABLE [FreeMeals] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PhoneNumber] nvarchar(255) NULL,
    [FirstName] nvarchar(255) NULL,
    [LastName] nvarchar(255) NULL
)
GO

CREATE TABLE [PurchaseOrderDetails] (
    [InvoiceDetailID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [ProductID] nvarchar(255) NULL,
    [Qty] float NULL,
    [UnitPrice] money NULL,
    [Cost] money NULL,
    [Tax] float NULL,
    [ItemDescription] nvarchar(255) NULL,
    [AvgCost] money NULL
)
GO

CREATE TABLE [ReceiptSetup] (
    [ReportID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ReportName] nvarchar(255) NULL,
    [Printer] nvarchar(255) NULL,
    [Copies] decimal(18,4) NULL,
    [UseReport] bit NULL DEFAULT (0),
    [DepartmentSortFrom] nvarchar(255) NULL,
    [DepartmentSortTo] nvarchar(255) NULL
)
GO

CREATE TABLE [Receiving_Items] (
    [ItemIDReceived] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IDReceived] int NULL,
    [PLU] nvarchar(255) NULL,
    [QTY] float NULL,
    [Price] money NULL,
    [Cost] money NULL,
    [Cost2] money NULL,
    [AvgCost] money NULL,
    [OldQty] decimal(18,4) NULL
)
GO

CREATE TABLE [SecurityLevels] (
    [IDForm] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FormName] nvarchar(255) NULL,
    [SecurityLevelOne] bit NULL DEFAULT (0),
    [SecurityLevelTwo] bit NULL DEFAULT (0),
    [SecurityLevelThree] bit NULL DEFAULT (0),
    [SecurityLevelFour] bit NULL DEFAULT (0),
    [LimitAmount] money NULL
)
GO

CREATE TABLE [ServiceDeptCheckList] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ServiceID] nvarchar(255) NULL,
    [DriversINstalled] bit NULL DEFAULT (0),
    [WindowsActivated] bit NULL DEFAULT (0),
    [INstalledUpdates] bit NULL DEFAULT (0),
    [AccessInternet] bit NULL DEFAULT (0),
    [DisksRemoved] bit NULL DEFAULT (0),
    [PartsWithComp] bit NULL DEFAULT (0),
    [CustomerSigned] bit NULL DEFAULT (0),
    [StapleAllTogether] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [Settings] (
    [POSNumber] nvarchar(255) NULL,
    [ConfigFileXML] nvarchar(max) NULL
)
GO

CREATE TABLE [ShiftReport] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserID] nvarchar(255) NULL,
    [DateTime] datetime NULL,
    [Tender_Cash] money NULL,
    [Tender_CreditCard] money NULL,
    [Tender_DebitCard] money NULL,
    [Tender_FoodStamp] money NULL,
    [Tender_HouseAccount] money NULL,
    [Tender_[Check]]] money NULL,
    [Tender_GiftCard] money NULL,
    [Sales_TaxableSales] money NULL,
    [Sales_NonTaxableSales] money NULL,
    [Sales_TaxesCollected] money NULL,
    [Sales_Layaway] money NULL,
    [Sales_Returns] money NULL,
    [Sales_Cancels] money NULL,
    [Sales_CancelsQTY] money NULL,
    [Sales_Discount] money NULL,
    [Financial_SafeDrop] money NULL,
    [Financial_SafeLoan] money NULL,
    [Financial_ARCollect] money NULL,
    [Financial_PaidOut] money NULL,
    [Financial_PaidIn] money NULL,
    [Financial_Layaway] money NULL,
    [Balance_Qty1] money NULL,
    [Balance_Qty5] money NULL,
    [Balance_Qty10] money NULL,
    [Balance_Qty20] money NULL,
    [Balance_Qty50] money NULL,
    [Balance_Qty100] money NULL,
    [Balance_QtyChecks] money NULL,
    [Balance_Amount1] money NULL,
    [Balance_Amount5] money NULL,
    [Balance_Amount10] money NULL,
    [Balance_Amount20] money NULL,
    [Balance_Amount50] money NULL,
    [Balance_Amount100] money NULL,
    [Balance_AmountChecks] money NULL,
    [Balance_QtyPennies] money NULL,
    [Balance_QtyNickles] money NULL,
    [Balance_QtyDimes] money NULL,
    [Balance_QtyQuarters] money NULL,
    [Balance_AmountPennies] money NULL,
    [Balance_AmountNicles] money NULL,
    [Balance_AmountDimes] money NULL,
    [Balance_AmountQuarters] money NULL,
    [Balance_TotalAmount] money NULL
)
GO

CREATE TABLE [ShipPay] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ShipPaymentOne] nvarchar(255) NULL,
    [ShipPaymentTwo] nvarchar(255) NULL,
    [ShipPaymentThree] nvarchar(255) NULL,
    [ShipPaymentFour] nvarchar(255) NULL,
    [ShipPaymentFive] nvarchar(255) NULL,
    [PaymentOne] nvarchar(255) NULL,
    [PaymentTwo] nvarchar(255) NULL,
    [PaymentThree] nvarchar(255) NULL,
    [PaymentFour] nvarchar(255) NULL,
    [PaymentFive] nvarchar(255) NULL
)
GO

CREATE TABLE [TaxInfo] (
    [IDNumber] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TaxName] nvarchar(255) NULL,
    [Value] money NULL,
    [TypePercent] bit NULL DEFAULT (0),
    [TypeFixed] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [Tenders] (
    [TenderID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(255) NULL,
    [Type] nvarchar(255) NULL,
    [OpenDrawer] bit NULL DEFAULT (0),
    [OverTender] bit NULL DEFAULT (0),
    [OverTenderAmount] money NULL,
    [PrintReceipt] bit NULL DEFAULT (0),
    [UseThisTender] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [TicketSystem] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustID] int NULL,
    [Company] nvarchar(255) NULL,
    [Phone] nvarchar(255) NULL,
    [Mobile] nvarchar(255) NULL,
    [Fax] nvarchar(255) NULL,
    [UserID] int NULL,
    [CallType] nvarchar(255) NULL,
    [Location] nvarchar(255) NULL,
    [TechnicianName] nvarchar(255) NULL,
    [OpenDateTime] datetime NULL,
    [AssignDateTime] datetime NULL,
    [BillingType] nvarchar(255) NULL,
    [ClosedDateTime] datetime NULL,
    [Description] nvarchar(255) NULL,
    [Status] nvarchar(255) NULL,
    [Closed] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [WICPriceGroup] (
    [FoodItemNbr] int NOT NULL PRIMARY KEY,
    [PeerGroup] nvarchar(255) NULL,
    [CurMARDate] datetime NULL,
    [CurMAR] money NULL,
    [FutMARDate] datetime NULL,
    [FutMAR] money NULL,
    [AllowSplitTender] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [WorkOrder] (
    [InvoiceID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserID] nvarchar(255) NULL,
    [OrderDate] datetime NULL,
    [OrderSubTotal] money NULL,
    [OrderTax] money NULL,
    [OrderTotal] money NULL,
    [Discount] money NULL,
    [CustomerID] int NULL,
    [ItemQty] int NULL,
    [CRVQty] int NULL,
    [Comments] nvarchar(255) NULL,
    [Report] nvarchar(255) NULL,
    [ReportName] nvarchar(255) NULL,
    [TerminalID] nchar(255) NULL,
    [PO] nvarchar(50) NULL
)
GO

CREATE TABLE [BillingPayments] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] datetime NULL,
    [OrderID] int NULL,
    [Notes] nvarchar(255) NULL,
    [Cash] money NULL,
    [Check] money NULL,
    [Credit] money NULL,
    [Debit] money NULL,
    [Total] money NULL,
    [Change] money NULL,
    [CombinedOrdereID] int NULL,
    [UserID] int NULL
)
GO

CREATE TABLE [CreditCard] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [InvoiceID] nvarchar(255) NULL,
    [Result] nvarchar(255) NULL,
    [Response] nvarchar(255) NULL,
    [Reference] nvarchar(255) NULL,
    [TroutD] nvarchar(255) NULL,
    [CardNumber] nvarchar(255) NULL,
    [MemberName] nvarchar(255) NULL,
    [CardType] nvarchar(255) NULL,
    [EBTBalance] money NULL,
    [EBTCashBalance] money NULL,
    [PurchaseAmount] money NULL,
    [BillingInvoice] nvarchar(255) NULL,
    [OrderDate] datetime NULL
)
GO

CREATE TABLE [WorkOrderDetails] (
    [InvoiceDetailID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [ProductID] nvarchar(50) NULL,
    [ItemDescription] nvarchar(255) NULL,
    [Qty] float NULL,
    [UnitPrice] money NULL,
    [Cost] money NULL,
    [Tax] money NULL,
    [DepartmentID] nvarchar(100) NULL
)
GO

CREATE TABLE [AddedPLUS] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [ItemDescription] nvarchar(255) NULL,
    [DateAdded] datetime NULL
)
GO

CREATE TABLE [Adjustments] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [Qty] float NULL,
    [Reason] nvarchar(255) NULL,
    [UserID] int NULL,
    [DateTime] datetime NULL
)
GO

CREATE TABLE [AssignedRegisters] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserID] int NULL,
    [TerminalID] nvarchar(50) NULL,
    [DrawerID] nvarchar(50) NULL,
    [DateTime] datetime NULL
)
GO

CREATE TABLE [AuthPurchaser] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] int NULL,
    [AuthorizedPurcahser] nvarchar(100) NULL,
    [Notes] nvarchar(255) NULL,
    [Inactive] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [AutoNum_Invoice] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [InvoiceNumber] int NULL
)
GO

CREATE TABLE [Backup] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BackupDate] datetime NULL,
    [Path] nvarchar(255) NULL
)
GO

CREATE TABLE [Configuration] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NULL,
    [Value] nvarchar(max) NULL
)
GO

CREATE TABLE [ImagesPort] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NULL,
    [Image] varbinary(max) NULL
)
GO

CREATE TABLE [LayawaySetup] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DepositPercent] money NULL,
    [Days] int NULL,
    [Fee] money NULL
)
GO

CREATE TABLE [Login] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserID] int NULL,
    [LoginDateTime] datetime NULL,
    [Terminal] nvarchar(50) NULL
)
GO

CREATE TABLE [Logo] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Logo] varbinary(max) NULL
)
GO

CREATE TABLE [Messages] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Message] nvarchar(max) NULL,
    [DateTime] datetime NULL,
    [UserID] int NULL
)
GO

CREATE TABLE [OfflineTables] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TableName] nvarchar(100) NULL
)
GO

CREATE TABLE [US_Zip_Codes] (
    [ZipCode] nvarchar(10) NOT NULL PRIMARY KEY,
    [City] nvarchar(100) NULL,
    [State] nvarchar(50) NULL,
    [County] nvarchar(100) NULL,
    [AreaCode] nvarchar(255) NULL
)
GO

CREATE TABLE [SalesReps] (
    [AutoID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NULL,
    [Address] nvarchar(255) NULL,
    [City] nvarchar(100) NULL,
    [State] nvarchar(50) NULL,
    [Zip] nvarchar(20) NULL,
    [Phone] nvarchar(50) NULL,
    [SalePercent] float NULL,
    [ProfitPercent] float NULL,
    [FixedAmountCommision] money NULL,
    [MaximumCommision] money NULL
)
GO

CREATE TABLE [AlternateSKU] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [AltUPCCode] nvarchar(50) NULL
)
GO

CREATE TABLE [BuyDown] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] int NULL,
    [UPCCode] nvarchar(50) NULL,
    [ItemDescription] nvarchar(255) NULL,
    [Amount] money NULL,
    [Date] datetime NULL
)
GO

CREATE TABLE [CaseSku] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [CaseUPCCode] nvarchar(50) NULL,
    [Qty] int NULL
)
GO

CREATE TABLE [Category] (
    [IDnumber] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NULL
)
GO

CREATE TABLE [Checks] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CheckDate] datetime NULL,
    [CheckNumber] nvarchar(50) NULL,
    [Name] nvarchar(100) NULL,
    [Amount] money NULL,
    [Routing] nvarchar(50) NULL,
    [Account] nvarchar(50) NULL,
    [Cleared] bit NULL DEFAULT (0),
    [InvoiceID] nvarchar(255) NULL
)
GO

CREATE TABLE [DandHOrder] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] nvarchar(50) NULL,
    [OrderItemID] nvarchar(50) NULL,
    [UPCCode] nvarchar(50) NULL,
    [ItemDescription] nvarchar(255) NULL,
    [Qty] int NULL,
    [Cost] money NULL,
    [OldCost] money NULL,
    [CurrentPrice] money NULL,
    [NewPrice] money NULL
)
GO

CREATE TABLE [DiscountDescription] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DiscountDescription] nvarchar(255) NULL
)
GO

CREATE TABLE [ItemMessages] (
    [IDNumber] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(255) NULL
)
GO

CREATE TABLE [ItemType] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Type] nvarchar(50) NULL
)
GO

CREATE TABLE [Kits] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MainUPCCode] nvarchar(50) NULL,
    [UPCCODE] nvarchar(50) NULL,
    [Description] nvarchar(255) NULL,
    [DateAdded] datetime NULL,
    [Serial] nvarchar(100) NULL
)
GO

CREATE TABLE [Labels] (
    [Id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [Description] nvarchar(255) NULL,
    [Note] nvarchar(255) NULL,
    [PrintedPrice] nvarchar(50) NULL,
    [Selected] int NULL
)
GO

CREATE TABLE [MixAndMatch] (
    [Id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Description] nvarchar(255) NULL,
    [Qty] int NULL,
    [Price] money NULL
)
GO

CREATE TABLE [PurchaseOrder] (
    [InvoiceID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VendorID] int NULL,
    [OrderDate] datetime NULL,
    [ItemQty] float NULL,
    [PO] nvarchar(50) NULL,
    [OrderTotal] money NULL,
    [UserID] int NULL,
    [OrderSubTotal] money NULL,
    [OrderTax] money NULL,
    [Received] bit NULL DEFAULT (0),
    [Comments] nvarchar(255) NULL
)
GO

CREATE TABLE [Vendors] (
    [VendorID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NULL,
    [Number] nvarchar(50) NULL,
    [Street] nvarchar(255) NULL,
    [City] nvarchar(100) NULL,
    [State] nvarchar(50) NULL,
    [ZipCode] nvarchar(20) NULL,
    [Country] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL,
    [Fax] nvarchar(50) NULL,
    [Email] nvarchar(100) NULL,
    [SendMethod] nvarchar(50) NULL
)
GO

CREATE TABLE [PONumbers] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] int NULL,
    [PONumber] nvarchar(50) NULL,
    [Amount] money NULL,
    [Notes] nvarchar(255) NULL
)
GO

CREATE TABLE [PriceChangeHistory] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [Price] money NULL,
    [Cost] money NULL,
    [PriceLevel] nvarchar(10) NULL,
    [Date] datetime NULL,
    [UserID] nvarchar(50) NULL
)
GO

CREATE TABLE [PriceGroup] (
    [IDNumber] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NULL
)
GO

CREATE TABLE [ReasonCodes] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Reason] nvarchar(255) NULL
)
GO

CREATE TABLE [Receiving] (
    [IDReceived] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VendorID] int NULL,
    [UserID] int NULL,
    [ReceivedDate] datetime NULL,
    [InvoiceNumber] nvarchar(50) NULL,
    [PO] nvarchar(50) NULL,
    [POInvoiceID] int NULL,
    [ItemQty] float NULL,
    [Total] money NULL,
    [RecordStatus] nvarchar(255) NULL,
    [Cost] money NULL,
    [Cost2] money NULL,
    [VendorName] nvarchar(255) NULL,
    [BOL] nvarchar(255) NULL,
    [Carrier] nvarchar(255) NULL,
    [BOLDate] datetime NULL
)
GO

CREATE TABLE [ReportDates] (
    [Id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [StartDate] datetime NULL,
    [EndDate] datetime NULL
)
GO

CREATE TABLE [ReturnCode] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [Description] nvarchar(255) NULL
)
GO

CREATE TABLE [Serial] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UPCCode] nvarchar(50) NULL,
    [SerialID] nvarchar(100) NULL,
    [DateAdded] datetime NULL,
    [Sold] bit NULL DEFAULT (0),
    [DateSold] datetime NULL
)
GO

CREATE TABLE [SlideShow] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Description] nvarchar(255) NULL,
    [image] varbinary(max) NULL
)
GO

CREATE TABLE [SubMenu] (
    [SubId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Description] nvarchar(255) NULL
)
GO

CREATE TABLE [Terminal] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TerminalName] nvarchar(100) NULL,
    [IPAddress] nvarchar(50) NULL,
    [Online] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [TerminalMessage] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Terminal] nvarchar(50) NULL,
    [Message] nvarchar(max) NULL,
    [Shown] bit NULL DEFAULT (0)
)
GO

CREATE TABLE [WICFTP] (
    [Id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SerialNumber] nvarchar(100) NULL,
    [DateAdded] datetime NULL,
    [Sent] bit NULL DEFAULT (0)
)
GO

-- The store, its receipt and register settings, one tax rate, one terminal and one department.
INSERT INTO [LocationInfo] ([Number], [LocationName], [AddressOne], [City], [State], [ZipCode], [Country], [Phone]) VALUES ('1', 'My Store', '1 Main Street', 'Springfield', 'IL', '62701', 'USA', '555-0100')
INSERT INTO [ReceiptSetup] ([ReportName], [Printer], [Copies], [UseReport], [DepartmentSortFrom], [DepartmentSortTo]) VALUES ('Receipt', '', 1, 1, '', '')
INSERT INTO [TaxInfo] ([TaxName], [Value], [TypePercent], [TypeFixed]) VALUES ('Sales Tax', 8.25, 1, 0)
INSERT INTO [Terminal] ([TerminalName], [IPAddress], [Online]) VALUES ('1', '127.0.0.1', 0)
INSERT INTO [Department] ([Name], [Tax Rate1], [Taxed]) VALUES ('General', '1', 1)
INSERT INTO [OfflineTables] ([TableName]) VALUES ('Inventory'), ('Department'), ('TaxInfo'), ('PreModifier'), ('Users'), ('Invoices'), ('InvoiceDetails'), ('MenuButtons'), ('PageButtons'), ('SubMenuButtons'), ('CanceledInvoices'), ('RemovedItems')
-- Customer 1 is the walk-in customer, which the customer screens keep from being edited.
INSERT INTO [Customers] ([CompanyName], [FirstName], [LastName]) VALUES ('Walk In Customer', 'Walk In', 'Customer')
GO

-- The manager: user ID 1, password 1234 (stored as the MD5 hash, Base64, that Cryptography.VerifyHash checks).
INSERT INTO [Users] ([Name], [Password], [Level], [PaswordDate], [AttemptLogin], [Locked], [LoggedIn], [Terminal], [Terminated], [LastName], [PIN]) VALUES ('Manager', 'gdyb21LQTcIANtvYMT7QVQ==', '1', '2099-12-31', 0, 0, 0, '1', 0, 'Admin', '1234')
GO

-- Security levels: one row a form ID (IDForm 1 to 90), every level allowed.
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 1', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 2', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 3', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 4', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 5', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 6', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 7', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 8', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 9', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 10', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 11', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 12', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 13', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 14', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 15', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 16', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 17', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 18', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 19', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 20', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 21', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 22', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 23', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 24', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 25', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 26', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 27', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 28', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 29', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 30', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 31', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 32', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 33', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 34', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 35', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 36', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 37', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 38', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 39', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 40', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 41', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 42', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 43', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 44', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 45', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 46', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 47', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 48', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 49', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 50', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 51', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 52', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 53', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 54', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 55', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 56', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 57', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 58', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 59', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 60', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 61', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 62', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 63', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 64', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 65', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 66', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 67', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 68', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 69', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 70', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 71', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 72', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 73', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 74', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 75', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 76', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 77', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 78', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 79', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 80', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 81', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 82', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 83', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 84', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 85', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 86', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 87', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 88', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 89', 1, 1, 1, 1, 0)
INSERT INTO [SecurityLevels] ([FormName], [SecurityLevelOne], [SecurityLevelTwo], [SecurityLevelThree], [SecurityLevelFour], [LimitAmount]) VALUES ('Form 90', 1, 1, 1, 1, 0)
GO
