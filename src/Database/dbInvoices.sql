-- dbInvoices.sdf (My.Settings dbInvoicesConnectionString1): invoices, invoice summaries, payments
-- received, sales report, the second half of the registration and the last invoice numbers.
-- SQLite schema for the SQL Server Compact stand-in (stubs/SqlServerCe); built into
-- $(OutDir)\dbInvoices.sdf by Databases.targets when the file is not there. Types as in dbMaster.sql.

-- tblInvoices
CREATE TABLE [tblInvoices] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [InvoiceNo] NVARCHAR(300),
    [CustomerID] NVARCHAR(300),
    [CustomerName] NVARCHAR(300),
    [PaymentTerm] NVARCHAR(300),
    [TermOfDelivery] NVARCHAR(300),
    [BAddress1] NVARCHAR(300),
    [BAddress2] NVARCHAR(300),
    [BAddress3] NVARCHAR(300),
    [DAddress1] NVARCHAR(300),
    [DAddress2] NVARCHAR(300),
    [DAddress3] NVARCHAR(300),
    [PhoneNo] NVARCHAR(300),
    [NotesInv] NVARCHAR(300),
    [ProductId] NVARCHAR(300),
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
    [Currency] NVARCHAR(300),
    [InvDate] DATETIME,
    [Brand] NVARCHAR(100),
    [Logo] BLOB,
    [NoOfItems] NVARCHAR(100),
    [AmntRec] NVARCHAR(100),
    [PaidBack] NVARCHAR(100),
    [Logo1] BLOB
);

-- tblInvSummary
CREATE TABLE [tblInvSummary] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [InvNo] NVARCHAR(300),
    [InvDate] DATETIME,
    [CustomerID] NVARCHAR(300),
    [Currency] NVARCHAR(300),
    [TotalValue] NVARCHAR(300),
    [AmntRec] NVARCHAR(300),
    [Balance] NVARCHAR(300),
    [AvailableLimit] NVARCHAR(300),
    [Status] NVARCHAR(300),
    [RecBy] NVARCHAR(300),
    [RecDate] DATETIME
);

-- tblInvPayments
CREATE TABLE [tblInvPayments] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [InvNo] NVARCHAR(300),
    [InvValue] NVARCHAR(300),
    [InvCurrency] NVARCHAR(300),
    [Rec] NVARCHAR(300),
    [Balance] NVARCHAR(300),
    [RecBy] NVARCHAR(300),
    [InvDate] DATETIME,
    [CustomerID] NVARCHAR(300),
    [RecDate] DATETIME,
    [Mode] NVARCHAR(100),
    [Bank] NVARCHAR(2000)
);

-- tblPrintSalesReport
CREATE TABLE [tblPrintSalesReport] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [InvNo] NVARCHAR(300),
    [InvDate] DATETIME,
    [Currency] NVARCHAR(300),
    [CustomerID] NVARCHAR(300),
    [TotalValue] NVARCHAR(300),
    [AmntRec] NVARCHAR(300),
    [Balance] NVARCHAR(300),
    [InvDT] DATETIME
);

-- tblRegister: no TableAdapter names its database; the DataSets that hold it are named after this one
CREATE TABLE [tblRegister] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ProductKey] NVARCHAR(50),
    [Bought] NVARCHAR(50),
    [Activated] NVARCHAR(50),
    [CPUID] NVARCHAR(50)
);

-- tblLastInvNo, tblLastInvNoRet: the last invoice number given (frmInvoices) and the last retail one
-- (frmInvoiceRetail); the code reads and overwrites Rows(0)("LastInvNo"), so each holds one row.
CREATE TABLE [tblLastInvNo] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [LastInvNo] NVARCHAR(300)
);

CREATE TABLE [tblLastInvNoRet] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [LastInvNo] NVARCHAR(300)
);

-- First rows.
-- The registration's second half, not bought; its ProductKey is drawn at random when the file is made.
INSERT INTO [tblRegister] ([ProductKey], [Bought], [Activated], [CPUID]) VALUES (upper(hex(randomblob(12))), 'No', 'No', '');
INSERT INTO [tblLastInvNo] ([LastInvNo]) VALUES ('0');
INSERT INTO [tblLastInvNoRet] ([LastInvNo]) VALUES ('0');
