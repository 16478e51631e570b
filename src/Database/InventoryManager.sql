-- The database of the InventoryManager program (src/InventoryManager), InventoryManager.accdb: an Access
-- database in the code, a SQLite file here, opened through the OleDb stand-in (stubs/OleDb). The build makes it
-- next to the program from this file (InventoryManager.targets), with the first rows the program needs.
-- Column order follows the code's positional inserts ("insert into X values(...)"); names follow its SQL,
-- DataRow("...") reads and the typed DataSets. Text columns are COLLATE NOCASE because Access compares text
-- without case. Dates are DATETIME and hold the stand-in's sortable date text ("yyyy-MM-dd[ HH:mm:ss]").
-- Fractions are DOUBLE, as in Access, so that a value read back matches the stored one when a row is updated.

PRAGMA foreign_keys = OFF;

-- ---------------------------------------------------------------- master data
-- Stock: insert into Inventory values(?,?,?,?,?) (PurchaseBillAndWindow.vb); the grids read columns 2-4. The command builder
-- on "select * from Inventory" needs a key; every update finds the row by ItemName.
CREATE TABLE Inventory (
    Slno        TEXT COLLATE NOCASE,
    ItemName    TEXT COLLATE NOCASE NOT NULL PRIMARY KEY,
    Quantity    INTEGER,
    Amount      DOUBLE,
    TotalAmount DOUBLE
);
CREATE INDEX Inventory_Slno ON Inventory(Slno);

-- Clients (Manage, Inventory tab 1, AddressEntry, Module1.discountcheck). ClintID is numbered by the database.
CREATE TABLE Clint (
    ClintID  INTEGER PRIMARY KEY AUTOINCREMENT,
    Name     TEXT COLLATE NOCASE,
    Address  TEXT COLLATE NOCASE,
    Place    TEXT COLLATE NOCASE,
    PhNo     TEXT COLLATE NOCASE,
    Discount INTEGER,
    Tin      TEXT COLLATE NOCASE,
    Pin      TEXT COLLATE NOCASE
);

-- Tax settings: totals above Amount are taxed at Percentage; cessenable = 1 adds a cess of 1% of the tax.
CREATE TABLE Tax (
    Amount     DOUBLE,
    Percentage DOUBLE,
    cessenable INTEGER
);

-- Voucher types: insert into Type values(?) (Addtype); a second one of the same name is refused.
CREATE TABLE Type (
    Type TEXT COLLATE NOCASE PRIMARY KEY
);

-- Report headers (InventoryManagerDataSet4.Company) and the bills' logo (InventoryManagerDataSet7.Logo).
CREATE TABLE Company (
    CompanyName TEXT COLLATE NOCASE,
    Address     TEXT COLLATE NOCASE,
    Place       TEXT COLLATE NOCASE,
    PhNo        TEXT COLLATE NOCASE,
    Tin         TEXT COLLATE NOCASE,
    Email       TEXT COLLATE NOCASE
);
CREATE TABLE Logo (
    Logo BLOB
);

-- ---------------------------------------------------------------- counters and settings
-- Module1.invoiceread / invoicesave: one row, the invoice number.
CREATE TABLE Invoice (
    No INTEGER
);
-- "select * from Billno": the next bill is the last row's Billno + 1; insert into Billno values(n).
CREATE TABLE Billno (
    Billno INTEGER PRIMARY KEY
);
-- Module1.billcheck: Noninvoice = 1 prints the plain bill, else the invoice with its number.
CREATE TABLE Billtheme (
    Noninvoice INTEGER
);
-- Module1.manualsave / autosave copy File to Dir & "d-m-yyyy.accdb" (Dir ends with a separator); Autosave 0 = off.
CREATE TABLE Backup (
    Dir      TEXT,
    Autosave INTEGER,
    File     TEXT
);

-- ---------------------------------------------------------------- sales bill (Inventory form, Quote's Approve)
-- Lines of the bill being made (DataGridView3 through the command builder: key needed). Column 5 is ItemName,
-- 7 Quantity, 14 Slno (the line number); the same 17 columns as TempContentVH.
CREATE TABLE TempContents (
    DATE       DATETIME,
    ClintName  TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE NOT NULL PRIMARY KEY,
    UnitPrice  DOUBLE,
    Quantity   INTEGER,
    Amount     DOUBLE,
    tax        DOUBLE,
    taxamount  DOUBLE,
    cess       DOUBLE,
    cessamount DOUBLE,
    billno     INTEGER,
    Slno       TEXT COLLATE NOCASE,
    Tin        TEXT COLLATE NOCASE,
    Pin        TEXT COLLATE NOCASE
);
-- insert into TempContentVH values(?x17) (SalesbyVehicle).
CREATE TABLE TempContentVH (
    DATE       DATETIME,
    ClintName  TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE,
    UnitPrice  DOUBLE,
    Quantity   INTEGER,
    Amount     DOUBLE,
    tax        DOUBLE,
    taxamount  DOUBLE,
    cess       DOUBLE,
    cessamount DOUBLE,
    billno     INTEGER,
    Slno       TEXT COLLATE NOCASE,
    Tin        TEXT COLLATE NOCASE,
    Pin        TEXT COLLATE NOCASE
);
-- Bill totals: insert into Common values(date, discount, tax, total, cess).
CREATE TABLE Common (
    "Date"   DATETIME,
    Discount DOUBLE,
    Tax      DOUBLE,
    Total    DOUBLE,
    Cess     DOUBLE
);
-- Bill header of the bill reports: insert into TempCommon values(date, Inventory.TextBox8 | ' asd ', discount, tax,
-- total, cess).
CREATE TABLE TempCommon (
    "Date"   DATETIME,
    Remarks  TEXT COLLATE NOCASE,
    Discount DOUBLE,
    Tax      DOUBLE,
    Total    DOUBLE,
    Cess     DOUBLE
);
-- Bill lines of the bill reports (insert into SalesReport select ... from Tempcontents, 20 columns).
CREATE TABLE SalesReport (
    ItemName   TEXT COLLATE NOCASE,
    ClintName  TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Quantity   INTEGER,
    UnitPrice  DOUBLE,
    Amount     DOUBLE,
    tax        DOUBLE,
    taxamount  DOUBLE,
    cess       DOUBLE,
    cessamount DOUBLE,
    billno     INTEGER,
    Slno       TEXT COLLATE NOCASE,
    amtinword  TEXT COLLATE NOCASE,
    total      DOUBLE,
    invoiceno  INTEGER,
    Tin        TEXT COLLATE NOCASE,
    Pin        TEXT COLLATE NOCASE,
    formno     TEXT COLLATE NOCASE
);
-- Sales history (insert into Daybook select DATE as Date1, ... from Tempcontents; replaced per bill number).
CREATE TABLE Daybook (
    Date1      DATETIME,
    ItemName   TEXT COLLATE NOCASE,
    ClintName  TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Quantity   INTEGER,
    UnitPrice  DOUBLE,
    Amount     DOUBLE,
    tax        DOUBLE,
    taxamount  DOUBLE,
    cess       DOUBLE,
    cessamount DOUBLE,
    billno     INTEGER,
    Slno       TEXT COLLATE NOCASE,
    amtinword  TEXT COLLATE NOCASE,
    total      DOUBLE,
    invoiceno  INTEGER,
    Tin        TEXT COLLATE NOCASE,
    Pin        TEXT COLLATE NOCASE
);
CREATE INDEX Daybook_billno ON Daybook(billno);

-- The ledger: insert into Ledjure values(date,Slno,ItemName,Quantity,UnitPrice,Type,Debit,Credit,Balance,Account).
-- Type: Sales, Purchase, Purchase Return, Tax, Cess, Discount or a voucher type; Account: '' for trading
-- items, else 'Trading', 'P&L' or 'Balance Sheet' (Trading, pandl and Balancesheet read it).
CREATE TABLE Ledjure (
    DATE      DATETIME,
    Slno      TEXT COLLATE NOCASE,
    ItemName  TEXT COLLATE NOCASE,
    Quantity  DOUBLE,
    UnitPrice DOUBLE,
    Type      TEXT COLLATE NOCASE,
    Debit     DOUBLE,
    Credit    DOUBLE,
    Balance   DOUBLE,
    Account   TEXT COLLATE NOCASE DEFAULT ''
);
CREATE INDEX Ledjure_DATE ON Ledjure(DATE);

-- ---------------------------------------------------------------- purchase and purchase return
-- Purchase being made: insert into PurchaseTMP values(?x17,0,0). The same item twice is refused ("Same Item
-- Cannot be added"); the grid's command builder finds rows by that key.
CREATE TABLE PurchaseTMP (
    Billno     TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE NOT NULL PRIMARY KEY,
    Prise      DOUBLE,
    Qty        INTEGER,
    Amount     DOUBLE,
    Dis        DOUBLE,
    DisAmt     DOUBLE,
    Tax        DOUBLE,
    TaxAmt     DOUBLE,
    Cess       DOUBLE,
    CessAmt    DOUBLE,
    Total      DOUBLE,
    GTotal     DOUBLE
);
-- Posted purchases (insert into purchase select ... ,? as Dealer from PurchaseTMP); Dealer 1 = registered dealer.
CREATE TABLE Purchase (
    Billno     TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE,
    Prise      DOUBLE,
    Qty        INTEGER,
    Amount     DOUBLE,
    Dis        DOUBLE,
    DisAmt     DOUBLE,
    Tax        DOUBLE,
    TaxAmt     DOUBLE,
    Cess       DOUBLE,
    CessAmt    DOUBLE,
    Total      DOUBLE,
    GTotal     DOUBLE,
    Dealer     INTEGER
);
-- Return being made: a return number and the purchase line it takes back.
CREATE TABLE PurchaseRtTMP (
    Returnno   TEXT COLLATE NOCASE,
    Billno     TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE,
    Prise      DOUBLE,
    Qty        INTEGER,
    Amount     DOUBLE,
    Dis        DOUBLE,
    DisAmt     DOUBLE,
    Tax        DOUBLE,
    TaxAmt     DOUBLE,
    Cess       DOUBLE,
    CessAmt    DOUBLE,
    Total      DOUBLE,
    GTotal     DOUBLE
);
-- Posted returns (insert into purchaseRt select ... from PurchaseRtTMP).
CREATE TABLE PurchaseRt (
    Returnno   TEXT COLLATE NOCASE,
    Billno     TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE,
    Prise      DOUBLE,
    Qty        INTEGER,
    Amount     DOUBLE,
    Dis        DOUBLE,
    DisAmt     DOUBLE,
    Tax        DOUBLE,
    TaxAmt     DOUBLE,
    Cess       DOUBLE,
    CessAmt    DOUBLE,
    Total      DOUBLE,
    GTotal     DOUBLE,
    Dealer     INTEGER
);

-- ---------------------------------------------------------------- quotation and estimate
-- The 21 columns of InventoryManagerDataSet6; insert into QuoteTMP values(?,date,?x15,0,0,dealer,'a'). The quote
-- being made holds an item once ("Same Item Cannot be added"), the key its grid's command builder deletes by;
-- Quoteno is text, so max(Quoteno) is a text max.
CREATE TABLE QuoteTMP (
    Quoteno    TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE NOT NULL PRIMARY KEY,
    Prise      NUMERIC,
    Qty        INTEGER,
    Amount     NUMERIC,
    Dis        INTEGER,
    DisAmt     NUMERIC,
    Tax        INTEGER,
    TaxAmt     NUMERIC,
    Cess       INTEGER,
    CessAmt    NUMERIC,
    Total      NUMERIC,
    GTotal     NUMERIC,
    Dealer     SMALLINT,
    Amtinwrd   TEXT COLLATE NOCASE
);
CREATE TABLE Quote (
    Quoteno    TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE,
    Prise      NUMERIC,
    Qty        INTEGER,
    Amount     NUMERIC,
    Dis        INTEGER,
    DisAmt     NUMERIC,
    Tax        INTEGER,
    TaxAmt     NUMERIC,
    Cess       INTEGER,
    CessAmt    NUMERIC,
    Total      NUMERIC,
    GTotal     NUMERIC,
    Dealer     SMALLINT,
    Amtinwrd   TEXT COLLATE NOCASE
);
CREATE TABLE EstimateTMP (
    Estimateno TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE NOT NULL PRIMARY KEY,
    Prise      NUMERIC,
    Qty        INTEGER,
    Amount     NUMERIC,
    Dis        INTEGER,
    DisAmt     NUMERIC,
    Tax        INTEGER,
    TaxAmt     NUMERIC,
    Cess       INTEGER,
    CessAmt    NUMERIC,
    Total      NUMERIC,
    GTotal     NUMERIC,
    Dealer     SMALLINT,
    Amtinwrd   TEXT COLLATE NOCASE
);
CREATE TABLE Estimate (
    Estimateno TEXT COLLATE NOCASE,
    "Date"     DATETIME,
    DealerName TEXT COLLATE NOCASE,
    Address    TEXT COLLATE NOCASE,
    Place      TEXT COLLATE NOCASE,
    Phno       TEXT COLLATE NOCASE,
    Slno       TEXT COLLATE NOCASE,
    ItemName   TEXT COLLATE NOCASE,
    Prise      NUMERIC,
    Qty        INTEGER,
    Amount     NUMERIC,
    Dis        INTEGER,
    DisAmt     NUMERIC,
    Tax        INTEGER,
    TaxAmt     NUMERIC,
    Cess       INTEGER,
    CessAmt    NUMERIC,
    Total      NUMERIC,
    GTotal     NUMERIC,
    Dealer     SMALLINT,
    Amtinwrd   TEXT COLLATE NOCASE
);

-- ---------------------------------------------------------------- report tables
-- Stock report: insert into InventoryReport values(?,?,?,?) / select slno,itemname,quantity,amount from inventory.
CREATE TABLE InventoryReport (
    Slno     TEXT COLLATE NOCASE,
    ItemName TEXT COLLATE NOCASE,
    Quantity INTEGER,
    Amount   DOUBLE
);
-- Filled by pandl, Trading and Balancesheet for their printouts (sdate and edate: the period, as date text).
CREATE TABLE rptpandl (
    sdate    TEXT COLLATE NOCASE,
    edate    TEXT COLLATE NOCASE,
    SLNO     TEXT COLLATE NOCASE,
    ITEMNAME TEXT COLLATE NOCASE,
    QUANTITY DOUBLE,
    UNITPRICE DOUBLE,
    TYPE     TEXT COLLATE NOCASE,
    CREDIT   DOUBLE,
    DEBIT    DOUBLE
);
CREATE TABLE rpttrading (
    sdate    TEXT COLLATE NOCASE,
    edate    TEXT COLLATE NOCASE,
    SLNO     TEXT COLLATE NOCASE,
    ITEMNAME TEXT COLLATE NOCASE,
    QUANTITY DOUBLE,
    UNITPRICE DOUBLE,
    TYPE     TEXT COLLATE NOCASE,
    CREDIT   DOUBLE,
    DEBIT    DOUBLE
);
CREATE TABLE rptbalancesheet (
    sdate       TEXT COLLATE NOCASE,
    edate       TEXT COLLATE NOCASE,
    SLNO        TEXT COLLATE NOCASE,
    TYPE        TEXT COLLATE NOCASE,
    ASSETS      DOUBLE,
    LIABILITIES DOUBLE
);
-- Nothing in the code fills the client, daybook and ledger reports' sources: they are queries over the tables.
CREATE VIEW ClintReport AS SELECT * FROM Clint;
CREATE VIEW rptdaybook AS SELECT * FROM Daybook;
CREATE VIEW rptledger AS SELECT * FROM Ledjure;

-- ---------------------------------------------------------------- first rows
INSERT INTO Tax (Amount, Percentage, cessenable) VALUES (0, 0, 0);
INSERT INTO Billtheme (Noninvoice) VALUES (1);
INSERT INTO Invoice (No) VALUES (1);
-- File is the database itself; InventoryManager.targets writes its full path when it makes the database.
INSERT INTO Backup (Dir, Autosave, File) VALUES ('/tmp/', 0, 'InventoryManager.accdb');
INSERT INTO Company (CompanyName, Address, Place, PhNo, Tin, Email) VALUES ('Company Name', 'Address', 'Place', 'Phone', 'Tin', 'Email');
-- A blank 1x1 picture until a logo is set.
INSERT INTO Logo (Logo) VALUES (X'89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C49444154789C63F8FFFF3F0005FE02FE0DEF46B80000000049454E44AE426082');
