-- jalvitia: the tables of the program's typed DataSet (jalvitiaDataSet) and its TableAdapters.
-- Plain T-SQL for SQL Server; run it once on an empty database named jalvitia (with sqlcmd or SSMS, which run the
-- batches between GO lines).
-- Written from the DataSet's tables and columns and the SQL of the adapters.

CREATE TABLE [Cart] (
    [CartID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Cartname] nvarchar(max) NULL,
    [Cartvalue] nvarchar(max) NULL
);

CREATE TABLE [Categories] (
    [CategoryID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CategoryName] nvarchar(50) NULL,
    [Description] nvarchar(max) NULL,
    [Picture] image NULL,
    [SupplierID] int NULL DEFAULT (0),
    [CategoryName2] nvarchar(200) NULL,
    [Reserve_function] nvarchar(200) NULL,
    [TimeStampPicture] nvarchar(200) NULL,
    [fjson] nvarchar(max) NULL,
    [type1] nvarchar(max) NULL
);

CREATE TABLE [Color] (
    [Color] nvarchar(max) NULL,
    [Code] nvarchar(max) NULL,
    [ColorVB] nvarchar(max) NULL,
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);

CREATE TABLE [Config] (
    [EmployeeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserID] nvarchar(50) NULL,
    [UserPW] nvarchar(50) NULL,
    [Language] nvarchar(50) NULL,
    [OrderList] bit NULL DEFAULT (0),
    [Config] bit NULL DEFAULT (0),
    [ReportDay] bit NULL DEFAULT (0),
    [ReportMonth] bit NULL DEFAULT (0),
    [ReportHide] bit NULL DEFAULT (0),
    [DelDB] bit NULL DEFAULT (0),
    [EditProduct] bit NULL DEFAULT (1),
    [EditCustomer] bit NULL DEFAULT (0),
    [CustomerPay] bit NULL DEFAULT (0),
    [User_hide] bit NULL DEFAULT (0),
    [Authority_Vouchers] bit NULL DEFAULT (0),
    [fjson] nvarchar(max) NULL,
    [ProductionRecord] int NULL,
    [FeePaymentRecord] int NULL,
    [SalesRecord] int NULL,
    [fjson2] nvarchar(3000) NULL,
    [Picture] image NULL,
    [webaut] bit NULL DEFAULT (0),
    [SellerID] int NULL,
    [Authority1] bit NULL DEFAULT (0),
    [Authority2] bit NULL DEFAULT (0),
    [Authority3] bit NULL DEFAULT (0),
    [Authority4] bit NULL DEFAULT (0),
    [Code1] nvarchar(200) NULL,
    [Code2] nvarchar(200) NULL,
    [Code3] nvarchar(200) NULL,
    [Permissions] nvarchar(max) NULL,
    [Color] nvarchar(128) NULL
);

CREATE TABLE [Customers] (
    [CompanyName] nvarchar(max) NOT NULL,
    [ContactName] nvarchar(max) NULL,
    [Address] nvarchar(max) NULL,
    [AddressNumber] nvarchar(max) NULL,
    [City] nvarchar(max) NULL,
    [Region] nvarchar(max) NULL,
    [PostalCode] nvarchar(max) NULL,
    [Phone] nvarchar(max) NULL,
    [Fax] nvarchar(max) NULL,
    [ConsumerOnOrder] money NULL,
    [ConsumerOnPurchase] money NULL,
    [Remark] nvarchar(max) NULL,
    [LastPurchaseDate] datetime NULL,
    [PayDays] int NULL,
    [Prepaid] money NULL,
    [Account_Status] AS ([Prepaid]-[ConsumerOnOrder]),
    [HomePage] nvarchar(max) NULL,
    [TaxNumber] nvarchar(max) NULL,
    [Order] bit NULL,
    [CustomerID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AttachTax] bit NULL,
    [TaxType] int NULL,
    [Picture] image NULL,
    [Discount] int NULL,
    [PriceType] int NULL,
    [VIPID] nvarchar(max) NULL,
    [EmployeeID] int NULL,
    [Birthday] datetime NULL,
    [UseBirthdayGift] datetime NULL,
    [email] nvarchar(max) NULL,
    [Address2] nvarchar(max) NULL,
    [Address3] nvarchar(max) NULL,
    [Address4] nvarchar(max) NULL,
    [fjson] nvarchar(max) NULL,
    [emailAtt] nvarchar(max) NULL,
    [email2] nvarchar(max) NULL,
    [Country] nvarchar(max) NULL,
    [UUID] nvarchar(50) NULL,
    [CompanyNameII] nvarchar(max) NULL,
    [PhoneII] nvarchar(max) NULL,
    [AddressII] nvarchar(max) NULL,
    [AddressNumberII] nvarchar(max) NULL,
    [AddressFloorRoomII] nvarchar(max) NULL,
    [CityII] nvarchar(max) NULL,
    [RegionII] nvarchar(max) NULL,
    [PostalCodeII] nvarchar(max) NULL,
    [CountryII] nvarchar(max) NULL,
    [TaxNumberII] nvarchar(max) NULL,
    [TaxNumber2] nvarchar(max) NULL,
    [TaxNumberAtt] nvarchar(max) NULL,
    [VipExpDate] datetime NULL,
    [field1] nvarchar(max) NULL,
    [field2] nvarchar(max) NULL,
    [field3] nvarchar(max) NULL,
    [hide] bit NULL,
    [app] bit NULL,
    [username] nvarchar(100) NULL,
    [pw] nvarchar(100) NULL
);

CREATE TABLE [Orders] (
    [OrderID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EmployeeID] int NULL,
    [OrderDate] datetime NULL,
    [OrderTime] datetime NULL,
    [Final] nvarchar(max) NULL,
    [Status] nvarchar(max) NULL,
    [Del] nvarchar(max) NULL,
    [FacturaID] int NULL,
    [AlbaranID] int NULL,
    [RequiredDate] datetime NULL,
    [ShippedDate] datetime NULL,
    [ShipVia] int NULL,
    [Freight] money NULL,
    [ShipName] nvarchar(max) NULL,
    [ShipAddress] nvarchar(max) NULL,
    [ShipCity] nvarchar(max) NULL,
    [ShipRegion] nvarchar(max) NULL,
    [ShipPostalCode] nvarchar(max) NULL,
    [ShipCountry] nvarchar(max) NULL,
    [Remark] nvarchar(max) NULL,
    [Discount] real NULL,
    [Employe] nvarchar(max) NULL,
    [CloseDate] datetime NULL,
    [CloseTime] datetime NULL,
    [SubTotal] money NULL,
    [ValueAddTax] money NULL,
    [Amount] money NULL,
    [AccountReceivable] money NULL,
    [Receivd] money NULL,
    [PayMode] nvarchar(max) NULL,
    [Cash] money NULL,
    [VISA] money NULL,
    [PayOthers] money NULL,
    [Vouchers] money NULL,
    [VouchersID] int NULL,
    [LimitDate] datetime NULL,
    [TaxInclude] bit NULL,
    [MakeVoucher] bit NULL,
    [CustomerID] int NULL,
    [Profits] money NULL,
    [TaxC] money NULL,
    [PriceBase] money NULL,
    [PriceIncTax] money NULL,
    [AttachTax] money NULL,
    [FacturaID2] int NULL,
    [FacturaID3] int NULL,
    [TaxType] int NULL,
    [Bank] money NULL,
    [OrderType] int NULL,
    [SalesMan] nvarchar(max) NULL,
    [fjson] nvarchar(max) NULL,
    [ED] money NULL,
    [EDInc] money NULL,
    [EDGProfits] money NULL,
    [DGProfits] money NULL,
    [DG] money NULL,
    [ETotal] money NULL,
    [ECTotal] money NULL,
    [DiscountII] float NULL,
    [MiniOrderId] int NULL,
    [PostalCode] nvarchar(max) NULL,
    [FreePosRemark] nvarchar(max) NULL,
    [FreePosUserName] nvarchar(max) NULL,
    [UUID] nvarchar(max) NULL,
    [sn] nvarchar(max) NULL DEFAULT (newid()),
    [ReserveID] int NULL,
    [PickupManID] int NULL,
    [Employee2ID] int NULL,
    [SalesManID] int NULL,
    [size] float NULL,
    [ShipType] nvarchar(max) NULL,
    [PaymentType] nvarchar(max) NULL,
    [ticketInfo] nvarchar(max) NULL,
    [Type19] int NULL,
    [EInvoiceUUID] nvarchar(max) NULL,
    [EInvoiceNumber] nvarchar(max) NULL,
    [DocType] int NULL,
    [DocID] int NULL
);

CREATE TABLE [CustomerPay] (
    [PayID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] int NULL,
    [PayDate] datetime NULL,
    [Receivd] money NULL,
    [Remark] nvarchar(max) NULL,
    [Status] int NULL,
    [Discount] real NULL,
    [Amount] money NULL,
    [Cash] money NULL,
    [VISA] money NULL,
    [PayOthers] money NULL,
    [Bank] money NULL,
    [EmployeeID] int NULL,
    [UserID] nvarchar(50) NULL,
    [fjson] nvarchar(max) NULL
);

CREATE TABLE [Customers_Adress] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] int NULL,
    [Address] nvarchar(255) NULL
);

CREATE TABLE [DSP_CONFIG] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [String1] nvarchar(max) NULL,
    [String2] nvarchar(max) NULL,
    [String3] nvarchar(max) NULL,
    [String4] nvarchar(max) NULL,
    [String5] nvarchar(max) NULL,
    [String6] nvarchar(max) NULL,
    [String7] nvarchar(max) NULL,
    [String8] nvarchar(max) NULL,
    [String9] nvarchar(max) NULL,
    [String10] nvarchar(max) NULL,
    [String11] nvarchar(max) NULL,
    [String12] nvarchar(max) NULL
);

CREATE TABLE [Order Details] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [ProductID] int NULL,
    [BarCode] nvarchar(1000) NULL DEFAULT N'',
    [UserCode] nvarchar(max) NULL DEFAULT N'',
    [Tax] real NULL DEFAULT (0),
    [ProductName] nvarchar(255) NULL,
    [UnitPricePuchase] money NULL,
    [UnitPrice] money NULL,
    [Bultos2nd] int NULL DEFAULT (0),
    [Bultos] int NULL DEFAULT (1),
    [QuantityPerUnit2nd] int NULL DEFAULT (1),
    [QuantityPerUnit] int NULL DEFAULT (1),
    [TaxC] money NULL,
    [PriceBase] money NULL,
    [PriceIncTax] money NULL,
    [Quantity] money NULL DEFAULT (1),
    [Profits] nvarchar(max) NULL DEFAULT N'0',
    [fjson] nvarchar(max) NULL,
    [EDiscount] float NULL,
    [EC] money NULL,
    [Discount] float NULL,
    [length] float NULL,
    [width] float NULL,
    [height] float NULL,
    [weight] float NULL,
    [Remark] nvarchar(300) NULL,
    [Action] nvarchar(300) NULL,
    [PrnQty] money NULL,
    [PickupLevel] int NULL,
    [Option1] int NULL,
    [Remark1] nvarchar(1000) NULL,
    [field1] float NULL,
    [field2] float NULL,
    [field3] float NULL,
    [ProductName2] nvarchar(255) NULL,
    [PriceBasePrint] money NULL,
    [EDvip] int NULL,
    [DiscountII] float NULL DEFAULT (0),
    [DiscountI] float NULL DEFAULT (0),
    [DiscountO] float NULL DEFAULT (0),
    [DGvip] int NULL
);

-- The sale's two discounts on top (折上折 I/II, FormOrderDiscountPlus), saved with the sale (FormOrders).
CREATE TABLE [OrderDiscount] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [Total] money NOT NULL DEFAULT (0),
    [SubTotal] money NOT NULL DEFAULT (0),
    [DiscountI] float NOT NULL DEFAULT (0),
    [DiscountII] float NOT NULL DEFAULT (0)
);

CREATE TABLE [Purchase Details] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [ProductID] int NULL,
    [UserCode] nvarchar(128) NULL,
    [ProductName] nvarchar(255) NULL,
    [UnitPrice] money NULL,
    [Quantity] float NULL,
    [Tax] real NULL,
    [QuantityPerUnit] int NULL DEFAULT (1),
    [Bultos] int NULL DEFAULT (1),
    [Discount] int NULL DEFAULT (0),
    [Bultos2nd] int NULL DEFAULT (0),
    [QuantityPerUnit2nd] int NULL DEFAULT (1),
    [PriceSale] money NULL,
    [BarCode] nvarchar(128) NULL,
    [PriceFactory] money NULL,
    [fjson] nvarchar(max) NULL,
    [Option1] int NULL
);

CREATE TABLE [Purchase] (
    [OrderID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SupplierID] int NULL DEFAULT (1),
    [EmployeeID] int NULL DEFAULT (0),
    [OrderDate] datetime NULL,
    [OrderTime] datetime NULL,
    [Final] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL DEFAULT N'0',
    [Del] nvarchar(50) NULL,
    [FacturaID] int NULL,
    [AlbaranID] int NULL,
    [RequiredDate] datetime NULL,
    [ShippedDate] datetime NULL,
    [ShipVia] int NULL,
    [Freight] money NULL,
    [ShipName] nvarchar(40) NULL,
    [ShipAddress] nvarchar(60) NULL,
    [ShipCity] nvarchar(15) NULL,
    [ShipRegion] nvarchar(15) NULL,
    [ShipPostalCode] nvarchar(10) NULL,
    [ShipCountry] nvarchar(15) NULL,
    [Remark] nvarchar(max) NULL,
    [Discount] real NULL,
    [Employe] nvarchar(50) NULL,
    [CloseDate] datetime NULL,
    [CloseTime] datetime NULL,
    [SubTotal] money NULL,
    [ValueAddTax] money NULL,
    [Amount] money NULL,
    [AccountPayable] money NULL,
    [Paid] money NULL DEFAULT (0),
    [PayMode] nvarchar(max) NULL,
    [Cash] money NULL,
    [Vouchers] money NULL,
    [VouchersID] nvarchar(50) NULL,
    [LimitDate] datetime NULL,
    [TaxInclude] bit NULL DEFAULT (0),
    [exchange_rate] money NULL DEFAULT (0),
    [OrderType] int NULL,
    [fjson] nvarchar(max) NULL
);

CREATE TABLE [Suppliers] (
    [SupplierID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyName] nvarchar(255) NULL,
    [ContactName] nvarchar(255) NULL,
    [Address] nvarchar(255) NULL,
    [AddressNumber] nvarchar(50) NULL,
    [City] nvarchar(50) NULL,
    [Region] nvarchar(50) NULL,
    [PostalCode] nvarchar(10) NULL,
    [Phone] nvarchar(24) NULL,
    [Fax] nvarchar(24) NULL,
    [ConsumerOnOrder] money NULL,
    [ConsumerOnPurchase] money NULL,
    [Discount] real NULL,
    [Remark] nvarchar(max) NULL,
    [Picture] nvarchar(max) NULL,
    [LastPurchaseDate] datetime NULL,
    [PayDays] int NULL,
    [Prepaid] money NULL DEFAULT (0),
    [HomePage] nvarchar(max) NULL,
    [NeedPay] money NULL,
    [InitCode] int NULL,
    [fjson] nvarchar(max) NULL,
    [size] float NULL,
    [hide] bit NULL DEFAULT (0)
);

CREATE TABLE [EmployeeTitle] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Title] nvarchar(50) NULL,
    [Description] nvarchar(200) NULL
);

CREATE TABLE [Employees] (
    [EmployeeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LastName] nvarchar(20) NULL,
    [FirstName] nvarchar(10) NULL,
    [Title] nvarchar(30) NULL,
    [TitleOfCourtesy] nvarchar(25) NULL,
    [BirthDate] datetime NULL,
    [HireDate] datetime NULL,
    [Address] nvarchar(60) NULL,
    [City] nvarchar(15) NULL,
    [Region] nvarchar(15) NULL,
    [PostalCode] nvarchar(10) NULL,
    [Country] nvarchar(15) NULL,
    [HomePhone] nvarchar(24) NULL,
    [Extension] nvarchar(4) NULL,
    [Photo] image NULL,
    [Notes] nvarchar(max) NULL,
    [ReportsTo] int NULL,
    [IsDefault] bit NOT NULL DEFAULT (0)
);

CREATE TABLE [ExpenseIncome] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EmployeeID] int NULL,
    [ExpenseIncomeID] int NULL,
    [Date] datetime NULL,
    [Value] money NULL,
    [Remark] nvarchar(max) NULL,
    [Model] nvarchar(50) NULL
);

CREATE TABLE [ExpenseIncomeText] (
    [ExpenseIncomeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Project] nvarchar(50) NULL,
    [Model] nvarchar(50) NULL,
    [Remark] nvarchar(max) NULL
);

CREATE TABLE [OrderAnalytics] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL,
    [EmployeeID] int NULL,
    [Name] nvarchar(50) NULL,
    [Description] nvarchar(200) NULL,
    [Title] nvarchar(50) NULL
);

CREATE TABLE [OrderDetailsRemote] (
    [RemoteShopNumber] nvarchar(128) NULL,
    [OrderDate] datetime NULL,
    [UserCode] nvarchar(128) NULL,
    [ProductName] nvarchar(255) NULL,
    [Quantity] money NULL,
    [PeofitsTotal] money NULL,
    [Subtotal] money NULL,
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);

CREATE TABLE [Products] (
    [ProductID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BarCode] nvarchar(128) NULL,
    [UserCode] nvarchar(128) NULL,
    [ProductName] nvarchar(255) NULL,
    [ProductName2] nvarchar(255) NULL,
    [ProductName3] nvarchar(255) NULL,
    [ProductName5] nvarchar(255) NULL,
    [QuantityTotal] float NULL DEFAULT (0),
    [Tax] real NULL DEFAULT (0.21),
    [SupplierID] int NULL DEFAULT (1),
    [CategoryID] int NULL DEFAULT (1),
    [UnitPrice] money NULL DEFAULT (0),
    [UnitsInStock] float NULL DEFAULT (0),
    [UnitsOnOrder] float NULL DEFAULT (0),
    [ReorderLevel] float NULL,
    [Discontinued] bit NULL DEFAULT (0),
    [MarketingNO] int NULL DEFAULT (0),
    [Picture] nvarchar(max) NULL,
    [UnitPrice2] money NULL DEFAULT (0),
    [UnitPrice3] money NULL,
    [UnitPrice4] money NULL,
    [PricePurchase] money NULL DEFAULT (0),
    [Remark] nvarchar(max) NULL,
    [BigProductID] nvarchar(128) NULL,
    [UnitsOnPurchase] float NULL DEFAULT (0),
    [Image] image NULL,
    [QuantityPerUnit] int NULL DEFAULT (1),
    [QuantityPerUnit2nd] int NULL DEFAULT (1),
    [Discount] int NULL DEFAULT (0),
    [ProductName4] nvarchar(255) NULL,
    [PriceTransport] money NULL,
    [PriceFactory] money NULL,
    [DtoExipDate] datetime NULL,
    [timestamp] nvarchar(128) NULL,
    [colorsize] nvarchar(300) NULL,
    [StorageLocation] nvarchar(100) NULL,
    [Leng2ProductName] nvarchar(255) NULL,
    [Leng3ProductName] nvarchar(255) NULL,
    [Leng4ProductName] nvarchar(255) NULL,
    [Leng5ProductName] nvarchar(255) NULL,
    [Leng2Remark] nvarchar(500) NULL,
    [Leng3Remark] nvarchar(500) NULL,
    [Leng4Remark] nvarchar(500) NULL,
    [Leng5Remark] nvarchar(500) NULL,
    [UnitPrice5] money NULL,
    [UnitPrice6] money NULL,
    [UnitPrice7] money NULL,
    [UnitPrice8] money NULL,
    [DtoStartDate] datetime NULL,
    [fjson] nvarchar(max) NULL,
    [fjson2] nvarchar(max) NULL,
    [length] float NULL,
    [width] float NULL,
    [height] float NULL,
    [weight] float NULL,
    [hide] bit NULL,
    [Units2InStock] float NULL,
    [Units3InStock] float NULL,
    [UnitPriceAVG] decimal(19,3) NULL DEFAULT (0),
    [UUID] uniqueidentifier NULL
);

CREATE TABLE [OrdersRemoteVIP] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] nvarchar(128) NULL,
    [EmployeeID] nvarchar(128) NULL,
    [OrderDate] datetime NULL,
    [RequiredDate] datetime NULL,
    [ShipAddress] nvarchar(128) NULL,
    [Remark] nvarchar(max) NULL,
    [Subtotal] nvarchar(50) NULL
);

CREATE TABLE [PuechasePreBarcode] (
    [ProductID] int NULL,
    [PricePurchase] money NULL,
    [Barcode] nvarchar(128) NULL,
    [PurchaseID] int NULL,
    [Date] datetime NULL,
    [ShelfLifeDate] datetime NULL,
    [Sale] bit NULL,
    [Remark] nvarchar(max) NULL,
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] int NULL
);

CREATE TABLE [ProductUpdateLog] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductID] int NULL,
    [UpdateTimeStamp] nvarchar(18) NULL,
    [BarCode] nvarchar(128) NULL,
    [ProductName] nvarchar(255) NULL,
    [UnitPrice] money NULL
);

CREATE TABLE [RemoteStrs] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(max) NULL,
    [DDNS] float NULL,
    [SQL] nvarchar(max) NULL
);

CREATE TABLE [Size] (
    [End_Size] int NULL,
    [Start_Size] int NULL,
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);

CREATE TABLE [Stock] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SaveId] int NULL,
    [StockId] int NULL,
    [ProductID] int NULL,
    [Units] int NULL,
    [Remark] nvarchar(max) NULL,
    [Date] datetime NULL,
    [Employee] nvarchar(50) NULL
);

CREATE TABLE [StockName] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [stock_ID] nvarchar(255) NULL,
    [StockZoneID] int NULL
);

CREATE TABLE [String] (
    [LanguageName] nvarchar(50) NULL,
    [LanguageString] nvarchar(50) NULL,
    [TaxTypeName] nvarchar(20) NULL,
    [TaxType] int NULL
);

CREATE TABLE [Sys_log_All] (
    [Employye] nvarchar(max) NULL,
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderDate] datetime NULL,
    [OrderID] int NULL,
    [SubTotal] money NULL
);

CREATE TABLE [Sys_log_All_B] (
    [Employye] nvarchar(max) NULL,
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderDate] datetime NULL,
    [OrderID] int NULL,
    [SubTotal] money NULL
);

CREATE TABLE [Sys_log] (
    [Employye] nvarchar(max) NULL,
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderDate] datetime NULL,
    [OrderID] int NULL,
    [SubTotal] money NULL
);

CREATE TABLE [TagColor] (
    [ColorID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Colorname] nvarchar(128) NULL,
    [Colorvalue] nvarchar(128) NULL DEFAULT N'#ffffff'
);

CREATE TABLE [TransString] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [String1] nvarchar(max) NULL,
    [String2] nvarchar(max) NULL,
    [String3] nvarchar(max) NULL,
    [String4] nvarchar(max) NULL,
    [String5] nvarchar(max) NULL,
    [String6] nvarchar(max) NULL,
    [String7] nvarchar(max) NULL
);

CREATE TABLE [View_bakchk] (
    [数据库] nvarchar(128) NULL,
    [备份日期] datetime NULL,
    [备份路径] nvarchar(260) NULL
);

CREATE TABLE [cus_log] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CID] int NULL,
    [OrderDate] datetime NULL,
    [Employye] nvarchar(max) NULL,
    [SubTotal] money NULL,
    [Suma] money NULL
);

CREATE TABLE [file] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Employee] int NULL,
    [File_1] image NULL
);

CREATE TABLE [home] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(50) NULL,
    [Description] nvarchar(max) NULL,
    [Picture] image NULL,
    [ProductID] nvarchar(max) NULL
);

CREATE TABLE [tb_SpaceInfoTable] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [name] nvarchar(128) NULL,
    [rows] nvarchar(11) NULL,
    [reserved] money NULL,
    [data] money NULL,
    [index_size] money NULL,
    [unused] money NULL
);

-- The shop's settings in the database (DORVOLIO.vb.ConfigLocalOld, 付费接口).
CREATE TABLE [configLocal] (
    [keyname] nvarchar(100) NOT NULL PRIMARY KEY,
    [kevalue] nvarchar(max) NULL,
    [Descr] nvarchar(max) NULL
);

-- The products' expiry dates in groups (FormProductExipDate, DORVOLIO.Models.Entity.ProductsDatesGroup/ProductsDates).
CREATE TABLE [ProductsDatesGroup] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductID] int NULL
);

CREATE TABLE [ProductsDates] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [GroupID] int NOT NULL,
    [ProductID] int NULL,
    [Date] datetime NULL,
    [Type] int NULL,
    [LastOperation] nvarchar(max) NULL
);

-- The first login (FormLogin): user admin, no password, every right.
INSERT INTO [Config] ([UserID], [UserPW], [OrderList], [Config], [ReportDay], [ReportMonth], [ReportHide], [DelDB], [EditProduct], [EditCustomer], [CustomerPay], [User_hide], [Authority_Vouchers])
VALUES (N'admin', N'', 1, 1, 1, 1, 1, 1, 1, 1, 1, 0, 1);

-- The default customer (CustomerID 1): a new sale is made on it (ClassOrders.NewOrder); its figures start at 0.
INSERT INTO [Customers] ([CompanyName], [ConsumerOnOrder], [Prepaid]) VALUES (N'默认客户', 0, 0);

-- The version of this schema (String row 5), read by the start's upgrade (Connector.升级POS数据库).
INSERT INTO [String] ([TaxType], [LanguageName]) VALUES (5, N'146');
GO

-- The value of a key of the JSON object kept in an fjson column, as text; NULL when the key is missing:
-- dbo.fn_parsejson(fjson, N'MU'). (JSON_VALUE with its path in a variable needs SQL Server 2017 or later.)
CREATE FUNCTION [dbo].[fn_parsejson] (@json nvarchar(max), @key nvarchar(200))
RETURNS nvarchar(max)
AS
BEGIN
    RETURN JSON_VALUE(@json, N'$."' + @key + N'"')
END
GO

-- A name without its Chinese characters (016 ClassExpToFile's and ReportServiceExtensions' e-invoice lines, 020's FillByESP/FillByRemoveChnBarcode).
CREATE FUNCTION [dbo].[fun_del_chinese] (@str nvarchar(max))
RETURNS nvarchar(max)
AS
BEGIN
    DECLARE @r nvarchar(max) = N'', @i int = 1;
    WHILE @i <= LEN(@str)
    BEGIN
        IF UNICODE(SUBSTRING(@str, @i, 1)) NOT BETWEEN 19968 AND 40959
            SET @r = @r + SUBSTRING(@str, @i, 1);
        SET @i = @i + 1;
    END
    RETURN LTRIM(RTRIM(@r));
END
GO

-- FormCategoriesEdit (CategoriesDto3): the categories' Spanish names and the quantity their discounts start at.
ALTER TABLE [Categories] ADD [CategoryNameES] nvarchar(200) NULL, [CategoryName2ES] nvarchar(200) NULL, [DiscountsStart] int NULL;
GO
