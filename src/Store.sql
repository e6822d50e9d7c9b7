-- Store.mdb: master data, number counters, locks and the documents being written, as the typed
-- DataSets, the TableAdapters and the program's SQL use them (SQLite, read through the OleDb
-- stand-in in stubs/). Yes/No columns hold 1/0, dates the text 'yyyy-MM-dd HH:mm:ss'.
-- Column order follows the DataSets. The rows are those the program only reads or updates.

CREATE TABLE Company (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    CompanyID SINGLE, CompName1 VARCHAR(100), CompName2 VARCHAR(100), CompName3 VARCHAR(100),
    Address1 VARCHAR(255), Address2 VARCHAR(255), Address3 VARCHAR(255), City VARCHAR(255),
    Country VARCHAR(255), CompanyNo VARCHAR(50), Court VARCHAR(255), DVR VARCHAR(255),
    TaxNumber VARCHAR(255), TaxID VARCHAR(255), Phone1 VARCHAR(255), Phone2 VARCHAR(255),
    Phone3 VARCHAR(255), Phone4 VARCHAR(255), Fax VARCHAR(255), EMail1 VARCHAR(255),
    EMail2 VARCHAR(255), EMail3 VARCHAR(255), Internet1 VARCHAR(255), Internet2 VARCHAR(255),
    OpenFromTo1 VARCHAR(255), OpenFromTo2 VARCHAR(255), Clerk1 VARCHAR(255), Clerk2 VARCHAR(255),
    Clerk3 VARCHAR(255), Clerk4 VARCHAR(255), Bank1 VARCHAR(255), Bank2 VARCHAR(255),
    Bank3 VARCHAR(255), Bank4 VARCHAR(255), Bank5 VARCHAR(255), Bank6 VARCHAR(255),
    Bank7 VARCHAR(255), Bank8 VARCHAR(255), Logo1 VARCHAR(255), Logo2 VARCHAR(255),
    GUI1 VARCHAR(255), GUI2 VARCHAR(255), GUI3 VARCHAR(255), GUI4 VARCHAR(255), GUI5 VARCHAR(255),
    INInvoice VARCHAR(30), INPrefix VARCHAR(10), INYearYN BIT DEFAULT 0, INYear DATETIME,
    IND1 VARCHAR(5), INMonthYN BIT DEFAULT 0, INMonth DATETIME, IND2 VARCHAR(5),
    INDayYN BIT DEFAULT 0, INDay DATETIME, IND3 VARCHAR(5), INumber VARCHAR(10), INDigits SMALLINT,
    Sender VARCHAR(255), Footer1 VARCHAR(255), Footer2 VARCHAR(255), Footer3 VARCHAR(255),
    Text1 VARCHAR(255), Text2 VARCHAR(255), Text3 VARCHAR(255), Text4 VARCHAR(255),
    Text5 VARCHAR(255), Number1 DOUBLE, Number2 DOUBLE, YesNo1 BIT DEFAULT 0, YesNo2 BIT DEFAULT 0);

CREATE TABLE DelNoteCompany (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    CompanyID SINGLE, CompanyName1 VARCHAR(100), CompanyNo VARCHAR(50), DNLieferschein VARCHAR(30),
    DNPrefix VARCHAR(10), DNYearYN BIT DEFAULT 0, DNYear DATETIME, DND1 VARCHAR(5),
    DNMonthYN BIT DEFAULT 0, DNMonth DATETIME, DND2 VARCHAR(5), DNDayYN BIT DEFAULT 0,
    DNDay DATETIME, DND3 VARCHAR(5), DNNumber VARCHAR(10), DNDigits SMALLINT);

CREATE TABLE OffertCompany (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    CompanyID SINGLE, OFPrefix VARCHAR(10), OFYearYN BIT DEFAULT 0, OFYear DATETIME, OFD1 VARCHAR(5),
    OFMonthYN BIT DEFAULT 0, OFMonth DATETIME, OFD2 VARCHAR(5), OFDayYN BIT DEFAULT 0,
    OFDay DATETIME, OFD3 VARCHAR(5), OFNumber VARCHAR(10), OFDigits SMALLINT);

CREATE TABLE Customers (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    CustomerNo INTEGER, FirstRegistered DATETIME, CustomerGroup VARCHAR(50),
    IsCompany BIT DEFAULT 0, CompanyName VARCHAR(50), ContactPerson VARCHAR(50),
    TaxNumber VARCHAR(50), UIDMnemo VARCHAR(50), TaxID VARCHAR(50), Anrede VARCHAR(50),
    Title VARCHAR(50), GivenName VARCHAR(50), FamilyName VARCHAR(50), Street VARCHAR(50),
    PostCode VARCHAR(50), City VARCHAR(50), Country VARCHAR(50), EUCountry BIT DEFAULT 0,
    Language VARCHAR(50), PhoneBusiness VARCHAR(50), PhonePrivate VARCHAR(50),
    PhoneMobile VARCHAR(50), Fax VARCHAR(50), Email1 VARCHAR(50), Email2 VARCHAR(50),
    Homepage VARCHAR(50), DiscountPercent INTEGER, NoReminder BIT DEFAULT 0, NoTax BIT DEFAULT 0,
    Comments VARCHAR(50), PayBehaviour VARCHAR(50), PayConditions VARCHAR(50), PayDays INTEGER,
    DeliveryStreet VARCHAR(50), DeliveryCity VARCHAR(50), DeliveryPhone VARCHAR(50),
    Image VARCHAR(50), UserText1 VARCHAR(255), UserText2 VARCHAR(255), UserText3 VARCHAR(255),
    Text1 VARCHAR(255), Text2 VARCHAR(255), Text3 VARCHAR(255), Text4 VARCHAR(50),
    Text5 VARCHAR(50), UserDate1 DATETIME, Date1 DATETIME, Date2 DATETIME, Date3 DATETIME,
    Date4 DATETIME, Number1 DOUBLE, Number2 DOUBLE, Number3 DOUBLE, Number4 DOUBLE, Number5 DOUBLE,
    YesNo1 BIT DEFAULT 0, YesNo2 BIT DEFAULT 0, YesNo3 BIT DEFAULT 0, Link1 VARCHAR(50),
    Link2 VARCHAR(50), State VARCHAR(50));

CREATE TABLE Products (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    [No] INTEGER, [Group] VARCHAR(255), Name VARCHAR(255), Description LONGTEXT, RegDate DATETIME,
    RegBy VARCHAR(255), SerialNo VARCHAR(255), BarCode VARCHAR(255), Comments LONGTEXT,
    Units VARCHAR(255), PurchasePrice DOUBLE, SalesPriceNet DOUBLE, TaxRate SINGLE, TaxAmount DOUBLE,
    SalesPriceGross DOUBLE, SalesPriceMin DOUBLE, SalesPriceMax DOUBLE, DiscountYesNo BIT DEFAULT 0,
    DiscountPercent SINGLE, DisplayWarehouse BIT DEFAULT 0, Stock DOUBLE, StockMin INTEGER,
    StockMax INTEGER, Warehouse VARCHAR(255), SupplierNo INTEGER, SupplierName VARCHAR(255),
    SuppliersArticleNo VARCHAR(255), Available BIT DEFAULT 0, UnavailableSince DATETIME,
    QtyOrdered INTEGER, OrderedOn DATETIME, ArtOrServ VARCHAR(255), Image1 VARCHAR(255),
    Image2 VARCHAR(255), Image3 VARCHAR(255), Image4 VARCHAR(255), Link1 VARCHAR(255),
    Link2 VARCHAR(255), LastEntryDate DATETIME, LastEntryBy VARCHAR(255), Text1 VARCHAR(255),
    Text2 VARCHAR(255), Text3 VARCHAR(255), Number1 DOUBLE, Number2 DOUBLE, Number3 DOUBLE,
    Date1 DATETIME, Date2 DATETIME, Date3 DATETIME, YesNo1 BIT DEFAULT 0, YesNo2 BIT DEFAULT 0,
    YesNo3 BIT DEFAULT 0, StockNetValue DOUBLE, StockWeight DOUBLE, UnitWeight SINGLE);

CREATE TABLE Supplier (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    SupplierNo INTEGER, SupplierName VARCHAR(255), ContactPerson VARCHAR(255),
    PersonPosition VARCHAR(255), Address VARCHAR(255), Postcode VARCHAR(255), City VARCHAR(255),
    Country VARCHAR(255), Phone VARCHAR(255), Mobile VARCHAR(255), Fax VARCHAR(255),
    EMail VARCHAR(255), Homepage VARCHAR(255), Comments VARCHAR(255));

CREATE TABLE VAT (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, VATPercent SINGLE, VATText VARCHAR(50));

CREATE TABLE PayMethods (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    MethodL1 VARCHAR(255), MethodL2 VARCHAR(255));

CREATE TABLE Introduction (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE Bodytext1 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE Bodytext2 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE Bodytext3 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE Bodytext4 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE Extratext1 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE Extratext2 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE DelNoteIntroduction (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE DelNoteBodytext1 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE DelNoteBodytext2 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE DelNoteBodytext3 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE DelNoteBodytext4 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE DelNoteBodytext5 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE OffertIntroduction (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE OffertBodytext1 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE OffertBodytext2 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE OffertBodytext3 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE OffertBodytext4 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));
CREATE TABLE OffertBodytext5 (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, Text1 VARCHAR(255));

-- The lines of the invoice, delivery note and offer being written (numbers default to 0 as in
-- Access, since the copies from the period database leave some out).
CREATE TABLE InvoiceDetails (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    PositionNo INTEGER DEFAULT 0, OrderNo INTEGER DEFAULT 0, OrderNoText VARCHAR(50),
    Quantity DOUBLE DEFAULT 0, Units VARCHAR(50), UnitWeight DOUBLE DEFAULT 0,
    TotalWeight DOUBLE DEFAULT 0, ProductNo INTEGER DEFAULT 0, ProductNoText VARCHAR(50),
    Description VARCHAR(255), PriceNet DOUBLE DEFAULT 0, DiscountRate DOUBLE DEFAULT 0,
    DiscountAmount DOUBLE DEFAULT 0, DiscountPriceNet DOUBLE DEFAULT 0,
    TotalPriceNet DOUBLE DEFAULT 0, TaxID VARCHAR(10), TaxRate DOUBLE DEFAULT 0,
    TaxAmount DOUBLE DEFAULT 0, TotalPriceGross DOUBLE DEFAULT 0, StockReduced BIT DEFAULT 0,
    StockReducedDate DATETIME);
CREATE TABLE DelNoteDetails (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    PositionNo INTEGER DEFAULT 0, OrderNo INTEGER DEFAULT 0, OrderNoText VARCHAR(50),
    Quantity DOUBLE DEFAULT 0, Units VARCHAR(50), UnitWeight DOUBLE DEFAULT 0,
    TotalWeight DOUBLE DEFAULT 0, ProductNo INTEGER DEFAULT 0, ProductNoText VARCHAR(50),
    Description VARCHAR(255), PriceNet DOUBLE DEFAULT 0, DiscountRate DOUBLE DEFAULT 0,
    DiscountAmount DOUBLE DEFAULT 0, DiscountPriceNet DOUBLE DEFAULT 0,
    TotalPriceNet DOUBLE DEFAULT 0, TaxID VARCHAR(10), TaxRate DOUBLE DEFAULT 0,
    TaxAmount DOUBLE DEFAULT 0, TotalPriceGross DOUBLE DEFAULT 0, StockReduced BIT DEFAULT 0,
    StockReducedDate DATETIME);
CREATE TABLE OffertDetails (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    PositionNo INTEGER DEFAULT 0, OrderNo INTEGER DEFAULT 0, OrderNoText VARCHAR(50),
    Quantity DOUBLE DEFAULT 0, Units VARCHAR(50), UnitWeight DOUBLE DEFAULT 0,
    TotalWeight DOUBLE DEFAULT 0, ProductNo INTEGER DEFAULT 0, ProductNoText VARCHAR(50),
    Description VARCHAR(255), PriceNet DOUBLE DEFAULT 0, DiscountRate DOUBLE DEFAULT 0,
    DiscountAmount DOUBLE DEFAULT 0, DiscountPriceNet DOUBLE DEFAULT 0,
    TotalPriceNet DOUBLE DEFAULT 0, TaxID VARCHAR(10), TaxRate DOUBLE DEFAULT 0,
    TaxAmount DOUBLE DEFAULT 0, TotalPriceGross DOUBLE DEFAULT 0, StockReduced BIT DEFAULT 0,
    StockReducedDate DATETIME);

-- One row per running session (FORM_MAIN counts them against the licence's user limit).
CREATE TABLE CompUser (AutoID INTEGER PRIMARY KEY AUTOINCREMENT, CompUser VARCHAR(255));

-- The locks: WertBoolean set and WertTextA naming the user while a document is being written.
CREATE TABLE Settings (AutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    SettingName VARCHAR(50), WertTextA VARCHAR(255), WertBoolean BIT DEFAULT 0);

-- Company number 1 (My.Settings.MyCompanyNo) with its number systems: prefix, year, separator
-- and a four-digit counter holding the last number given out.
INSERT INTO Company (CompanyID, CompName1, INPrefix, INYearYN, IND1, IND2, IND3, INumber, INDigits)
    VALUES (1, 'My Company', 'IN', 1, '-', '', '', '0000', 4);
INSERT INTO DelNoteCompany (CompanyID, CompanyName1, DNPrefix, DNYearYN, DND1, DND2, DND3, DNNumber, DNDigits)
    VALUES (1, 'My Company', 'DN', 1, '-', '', '', '0000', 4);
INSERT INTO OffertCompany (CompanyID, OFPrefix, OFYearYN, OFD1, OFD2, OFD3, OFNumber, OFDigits)
    VALUES (1, 'OF', 1, '-', '', '', '0000', 4);

INSERT INTO Settings (SettingName, WertBoolean) VALUES ('InvoiceInProgress', 0);
INSERT INTO Settings (SettingName, WertBoolean) VALUES ('DeliveryNoteInProgress', 0);
INSERT INTO Settings (SettingName, WertBoolean) VALUES ('OffertInProgress', 0);

-- The four rates the documents total by (the reports read the first four rows).
INSERT INTO VAT (VATPercent, VATText) VALUES (20, '20 %');
INSERT INTO VAT (VATPercent, VATText) VALUES (10, '10 %');
INSERT INTO VAT (VATPercent, VATText) VALUES (13, '13 %');
INSERT INTO VAT (VATPercent, VATText) VALUES (0, '0 %');
