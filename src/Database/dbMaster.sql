-- dbMaster.sdf (My.Settings dbMasterConnectionString1): articles, customers, vendors, preferences,
-- users, registration. SQLite schema for the SQL Server Compact stand-in (stubs/SqlServerCe).
-- Built into $(OutDir)\dbMaster.sdf by Databases.targets when the file is not there.
-- Types: text columns NVARCHAR (money and quantities are text in the program too), identities
-- INTEGER PRIMARY KEY AUTOINCREMENT, dates DATETIME (the stand-in writes them as 'yyyy-MM-dd HH:mm:ss'),
-- images BLOB. Column names keep the program's spelling (CpmpanyName, Currecny, FinalBlanaceST).

-- tblArticles; Tax1, Tax2, TaxRate1, TaxRate2 are named only by dsGetArticleInfoInv.
CREATE TABLE [tblArticles] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ProductCode] NVARCHAR(100),
    [CostPrice] NVARCHAR(100),
    [SalesPrice] NVARCHAR(100),
    [CategoryMark] NVARCHAR(100),
    [StorageLocation] NVARCHAR(100),
    [InvDesc] NVARCHAR(300),
    [PODesc] NVARCHAR(300),
    [MOQ] NVARCHAR(100),
    [MxOQ] NVARCHAR(100),
    [Tax] NVARCHAR(100),
    [Discount] NVARCHAR(100),
    [TaxRate] NVARCHAR(100),
    [DiscountRate] NVARCHAR(100),
    [Vendor] NVARCHAR(100),
    [Notes] NVARCHAR(300),
    [CreatedBy] NVARCHAR(100),
    [CreatedDT] DATETIME,
    [EditedBy] NVARCHAR(100),
    [EditedDT] DATETIME,
    [SuspendSales] NVARCHAR(100),
    [RemindMe] NVARCHAR(100),
    [RemindIn] NVARCHAR(100),
    [SuspendBuying] NVARCHAR(100),
    [CurrentStock] NVARCHAR(100),
    [ProPic] BLOB,
    [ProdBrand] NVARCHAR(100),
    [Tax1] NVARCHAR(50),
    [Tax2] NVARCHAR(50),
    [TaxRate1] NVARCHAR(50),
    [TaxRate2] NVARCHAR(50)
);

-- tblCustomer
CREATE TABLE [tblCustomer] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [CustomerID] NVARCHAR(100),
    [CompanyName] NVARCHAR(100),
    [PaymentTerm] NVARCHAR(100),
    [TermOfDelivery] NVARCHAR(100),
    [BAddress1] NVARCHAR(100),
    [BAddress2] NVARCHAR(100),
    [BAddress3] NVARCHAR(100),
    [DAddress1] NVARCHAR(100),
    [DAddress2] NVARCHAR(100),
    [DAddress3] NVARCHAR(100),
    [PhoneNo] NVARCHAR(100),
    [MobileNo] NVARCHAR(100),
    [EmailAddress] NVARCHAR(100),
    [CreditLimit] NVARCHAR(100),
    [CreditWarning] NVARCHAR(100),
    [HoldSales] NVARCHAR(100),
    [Notes] NVARCHAR(300),
    [RemindMe] NVARCHAR(300),
    [BalanceLimit] NVARCHAR(300)
);

-- tblPreferences
CREATE TABLE [tblPreferences] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [CompanyName] NVARCHAR,
    [Address1] NVARCHAR,
    [Address2] NVARCHAR,
    [Address3] NVARCHAR,
    [DelAddress1] NVARCHAR,
    [DelAddress2] NVARCHAR,
    [DelAddress3] NVARCHAR,
    [PhoneNo] NVARCHAR,
    [EmailInfo] NVARCHAR,
    [Fax] NVARCHAR,
    [smtp] NVARCHAR,
    [EMailAddress] NVARCHAR,
    [FromName] NVARCHAR,
    [UserName] NVARCHAR,
    [Password] NVARCHAR,
    [EnvWidth] NVARCHAR,
    [EnvHeight] NVARCHAR,
    [TopMargin] NVARCHAR,
    [BottomMargin] NVARCHAR,
    [LeftMargin] NVARCHAR,
    [RightMargin] NVARCHAR,
    [PrintFromAddress] NVARCHAR,
    [UpdBuyingPrice] NVARCHAR,
    [UpdSellingPrice] NVARCHAR,
    [ShowPurchasePrice] NVARCHAR,
    [ShowVendorName] NVARCHAR,
    [AllowDiscount] NVARCHAR,
    [ChangePriceTo] NVARCHAR,
    [Currency] NVARCHAR,
    [InvNotes] NVARCHAR,
    [PONotes] NVARCHAR,
    [MemoSymbol] NVARCHAR,
    [Logo] BLOB
);

-- tblRegData
CREATE TABLE [tblRegData] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ProductKey] NVARCHAR(50),
    [Bought] NVARCHAR(50),
    [Activated] NVARCHAR(50),
    [CPUID] NVARCHAR(50),
    [Name] NVARCHAR(50),
    [City] NVARCHAR(50),
    [Country] NVARCHAR(50),
    [Email] NVARCHAR(50),
    [Phone] NVARCHAR(50),
    [KeyP] NVARCHAR(255),
    [DateActivated] DATETIME,
    [DefProdPic] BLOB
);

-- tblSyncAccount
CREATE TABLE [tblSyncAccount] (
    [PK] INTEGER PRIMARY KEY AUTOINCREMENT,
    [InvNo] NVARCHAR(100),
    [Dated] DATETIME,
    [InvValue] NVARCHAR(100),
    [BalanceRA] NVARCHAR(100),
    [PONo] NVARCHAR(100),
    [PODated] DATETIME,
    [POValue] NVARCHAR(100),
    [BalancePA] NVARCHAR(100),
    [FinalBlanaceST] NVARCHAR(100),
    [AccountHead] NVARCHAR(100)
);

-- tblVendors
CREATE TABLE [tblVendors] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [VendorID] NVARCHAR(100),
    [CpmpanyName] NVARCHAR,
    [PaymentTerm] NVARCHAR,
    [TermOfDelivery] NVARCHAR,
    [Address1] NVARCHAR,
    [Address2] NVARCHAR,
    [Address3] NVARCHAR,
    [Address4] NVARCHAR,
    [PhoneNo] NVARCHAR,
    [MobileNo] NVARCHAR,
    [EmailAddress] NVARCHAR,
    [Notes] NVARCHAR,
    [Holdbuying] NVARCHAR,
    [RemindMe] NVARCHAR
);

-- tblLoginData: no TableAdapter names its database; the DataSets that hold it are named after this one
CREATE TABLE [tblLoginData] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Name] NVARCHAR(50),
    [PWD] NVARCHAR(50),
    [Status] NVARCHAR(50)
);

-- tblMasterData: no TableAdapter names its database; the DataSets that hold it are named after this one
CREATE TABLE [tblMasterData] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [LoginAttempts] NVARCHAR(300)
);

-- tblBanks: no TableAdapter names its database; the DataSets that hold it are named after this one
CREATE TABLE [tblBanks] (
    [PK] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Name] NVARCHAR(1000),
    [ACNo] NVARCHAR(1000)
);

-- tblMachineParts: no TableAdapter names its database; placed here as in the draft
CREATE TABLE [tblMachineParts] (
    [PK] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Name] NVARCHAR(100),
    [Folder] NVARCHAR(100),
    [PartName] NVARCHAR(100),
    [PartNo] NVARCHAR(100)
);

-- tblLandingCost: no TableAdapter names its database; placed here as in the draft
CREATE TABLE [tblLandingCost] (
    [PK] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ProductCode] NVARCHAR(1000),
    [Brand] NVARCHAR(1000),
    [Price] NVARCHAR(100),
    [Currecny] NVARCHAR(100),
    [ConvRate] NVARCHAR(100),
    [CostRs] NVARCHAR(100),
    [Duty] NVARCHAR(100),
    [CostAfterDuty] NVARCHAR(100),
    [OtherCost] NVARCHAR(100),
    [TotalPrice] NVARCHAR(100)
);

-- First rows.
-- The first user: Admin, password admin.
INSERT INTO [tblLoginData] ([Name], [PWD], [Status]) VALUES ('Admin', 'admin', 'Admin');
-- The preferences row the forms read as Rows(0): MemoSymbol empty (no trial login counted yet),
-- plain defaults for the options, a blank 1x1 PNG as Logo (frmInvoices reads it into a Byte()).
INSERT INTO [tblPreferences] ([CompanyName], [Logo], [Address1], [Address2], [Address3], [DelAddress1], [DelAddress2],
    [DelAddress3], [PhoneNo], [EmailInfo], [Fax], [smtp], [EMailAddress], [FromName], [UserName], [Password],
    [EnvWidth], [EnvHeight], [TopMargin], [BottomMargin], [LeftMargin], [RightMargin], [PrintFromAddress],
    [UpdBuyingPrice], [UpdSellingPrice], [ShowPurchasePrice], [ShowVendorName], [AllowDiscount], [ChangePriceTo],
    [Currency], [InvNotes], [PONotes], [MemoSymbol])
VALUES ('', X'89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C49444154789C63F8FFFF3F0005FE02FE0DEF46B80000000049454E44AE426082',
    '', '', '', '', '', '', '', '', '', '', '', '', '', '',
    '', '', '', '', '', '', 'Yes',
    'Yes', 'Yes', 'No', 'No', 'Yes', 'Both',
    '$', '', '', '');
-- The registration, not bought (KeyP and CPUID empty); its ProductKey is drawn at random when the file is made.
INSERT INTO [tblRegData] ([ProductKey], [Bought], [Activated], [CPUID], [Name], [City], [Country], [Email], [Phone], [KeyP], [DateActivated])
VALUES (upper(hex(randomblob(12))), 'No', 'No', '', '', '', '', '', '', '', strftime('%Y-%m-%d %H:%M:%S', 'now', 'localtime'));
