-- dbPOs.sdf (My.Settings dbPOsConnectionString1): purchase orders, goods in, payables, payments made,
-- stock value. SQLite schema for the SQL Server Compact stand-in (stubs/SqlServerCe); built into
-- $(OutDir)\dbPOs.sdf by Databases.targets when the file is not there. Types as in dbMaster.sql.

-- tblPOs
CREATE TABLE [tblPOs] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [PONo] NVARCHAR(300),
    [VendorID] NVARCHAR(300),
    [VendorName] NVARCHAR(300),
    [VendAddress1] NVARCHAR(300),
    [VendAddress2] NVARCHAR(300),
    [VendAddress3] NVARCHAR(300),
    [VendAddress4] NVARCHAR(300),
    [PaymentTerm] NVARCHAR(300),
    [DeliveryTerm] NVARCHAR(300),
    [PODate] DATETIME,
    [ProductID] NVARCHAR(300),
    [ProductDesc] NVARCHAR(300),
    [CatMark] NVARCHAR(300),
    [Qnty] NVARCHAR(300),
    [UPrice] NVARCHAR(300),
    [TotalOfRow] NVARCHAR(300),
    [TaxIT] NVARCHAR(300),
    [TaxType] NVARCHAR(300),
    [TaxRate] NVARCHAR(300),
    [TaxableAmnt] NVARCHAR(300),
    [TaxAmnt] NVARCHAR(300),
    [TotalAmnt] NVARCHAR(300),
    [GrandTotal] NVARCHAR(300),
    [Notes] NVARCHAR(300),
    [DelAddress1] NVARCHAR(300),
    [DelAddress2] NVARCHAR(300),
    [DelAddress3] NVARCHAR(300),
    [Currency] NVARCHAR(300),
    [QntyIn] NVARCHAR(300),
    [Logo] BLOB,
    [DateIn] DATETIME
);

-- tblPOSummary
CREATE TABLE [tblPOSummary] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [PONo] NVARCHAR(300),
    [PODate] DATETIME,
    [VendorID] NVARCHAR(300),
    [Status] NVARCHAR(300),
    [VendorPhone] NVARCHAR(300),
    [Currency] NVARCHAR(300),
    [TotalValue] NVARCHAR(300),
    [AmntPaid] NVARCHAR(100),
    [PaidDate] DATETIME
);

-- tblGoodsIn
CREATE TABLE [tblGoodsIn] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ProductID] NVARCHAR(100),
    [Description] NVARCHAR(300),
    [Ordered] NVARCHAR(100),
    [Received] NVARCHAR(100),
    [CurrentStock] NVARCHAR(100),
    [PONo] NVARCHAR(100),
    [PODate] DATETIME,
    [VendorID] NVARCHAR(100),
    [RecBy] NVARCHAR(100),
    [RecDate] DATETIME,
    [UnitPrice] NVARCHAR(100),
    [Total] NVARCHAR(100),
    [GrandTotal] NVARCHAR(100),
    [CatMark] NVARCHAR(100)
);

-- tblPayables
CREATE TABLE [tblPayables] (
    [PK] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Reference] NVARCHAR(100),
    [RefDate] DATETIME,
    [Amount] NVARCHAR(100),
    [Paid] NVARCHAR(100),
    [Balance] NVARCHAR(100),
    [PaymentDate] DATETIME,
    [PaymentRef] NVARCHAR(100),
    [Vendor] NVARCHAR(100),
    [Currency] NVARCHAR(100)
);

-- tblPaymentsMade
CREATE TABLE [tblPaymentsMade] (
    [PK] INTEGER PRIMARY KEY AUTOINCREMENT,
    [RefNo] NVARCHAR(100),
    [RefDate] DATETIME,
    [Paid] NVARCHAR(100),
    [PaidBy] NVARCHAR(100),
    [PaidDate] DATETIME,
    [Currency] NVARCHAR(100),
    [Mode] NVARCHAR(100),
    [Bank] NVARCHAR(100),
    [VendorID] NVARCHAR(100),
    [Balance] NVARCHAR(100),
    [TotalValue] NVARCHAR(100)
);

-- tblStockValue
CREATE TABLE [tblStockValue] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ProductID] NVARCHAR(255),
    [Desc] NVARCHAR(255),
    [StoredAt] NVARCHAR(255),
    [Category] NVARCHAR(255),
    [Qty] NVARCHAR(255),
    [UPrice] NVARCHAR(255),
    [TotalValue] NVARCHAR(255)
);
