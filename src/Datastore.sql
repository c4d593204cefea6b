-- Datastore: the program's tables, saved queries and first-run rows (SQLite, made to answer as
-- the Access database would; see stubs/OleDb.vb). Dates are day numbers. Text compares as in Jet.
CREATE TABLE [Transaction] (ID INTEGER PRIMARY KEY AUTOINCREMENT, ItemID TEXT COLLATE JET, CategoryID TEXT COLLATE JET,
  Description TEXT COLLATE JET, TaxRateID INTEGER, Barcode TEXT COLLATE JET, Location TEXT COLLATE JET, Qty INTEGER,
  DiscountAmount CURRENCY REAL DEFAULT 0, Discount INTEGER DEFAULT 0, Price CURRENCY REAL, Amount CURRENCY REAL, Status TEXT COLLATE JET,
  TableNo INTEGER DEFAULT 0, ServerName TEXT COLLATE JET, PaymentID INTEGER DEFAULT 0, PaymentTypeID TEXT COLLATE JET,
  UserID TEXT COLLATE JET, DateAdded DATETIME DEFAULT (julianday('now', 'localtime')),
  AuditDate DATETIME DEFAULT (julianday('now', 'localtime', 'start of day')), Print TEXT COLLATE JET, ReceiptNo INTEGER,
  AccCode INTEGER, VoidReason TEXT COLLATE JET);
CREATE TABLE TransHistory (ID INTEGER PRIMARY KEY AUTOINCREMENT, ItemID TEXT COLLATE JET, CategoryID TEXT COLLATE JET,
  Description TEXT COLLATE JET, TaxRateID INTEGER, Barcode TEXT COLLATE JET, Location TEXT COLLATE JET, Qty INTEGER,
  DiscountAmount CURRENCY REAL DEFAULT 0, Discount INTEGER DEFAULT 0, Price CURRENCY REAL, Amount CURRENCY REAL, Status TEXT COLLATE JET,
  TableNo INTEGER DEFAULT 0, ServerName TEXT COLLATE JET, PaymentID INTEGER DEFAULT 0, PaymentTypeID TEXT COLLATE JET,
  UserID TEXT COLLATE JET, DateAdded DATETIME, AuditDate DATETIME, Print TEXT COLLATE JET, ReceiptNo INTEGER,
  AccCode INTEGER, VoidReason TEXT COLLATE JET);
CREATE TABLE Item (ID TEXT COLLATE JET PRIMARY KEY NOT NULL, ItemName TEXT COLLATE JET, Barcode TEXT COLLATE JET,
  LocationID INTEGER, SubCategoryID TEXT COLLATE JET, Classification TEXT COLLATE JET, TransStatus TEXT COLLATE JET,
  VendorID INTEGER, TaxRateID INTEGER, ReorderLevel INTEGER, MinStockLevel INTEGER, WarrantyReturns INTEGER,
  Number TEXT COLLATE JET, PurchasePrice CURRENCY REAL, IssueUnitCost CURRENCY REAL DEFAULT 0, Price CURRENCY REAL NOT NULL DEFAULT 0,
  PictureFilename TEXT COLLATE JET, ExpirationDate DATETIME, ItemUnitID INTEGER, ItemTypeID INTEGER,
  PurchasePriceTypeID INTEGER, AUCInitialPurchasePrice CURRENCY REAL, StandardCost CURRENCY REAL, Description TEXT COLLATE JET,
  Volume DOUBLE, Weight DOUBLE, cuft DOUBLE, Inactive BIT DEFAULT 0, LastReceivedDate DATETIME, AccCode INTEGER);
CREATE TABLE subcategory (id TEXT COLLATE JET PRIMARY KEY NOT NULL, categname TEXT COLLATE JET, Location TEXT COLLATE JET,
  categoryid INTEGER, [index] TEXT COLLATE JET, roll TEXT COLLATE JET, restaurant TEXT COLLATE JET, bar TEXT COLLATE JET,
  giftshop TEXT COLLATE JET, enterdate DATETIME DEFAULT (julianday('now', 'localtime')));
CREATE TABLE Category (ID INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT COLLATE JET);
CREATE TABLE ItemPriceList (ID INTEGER PRIMARY KEY AUTOINCREMENT, PriceListID INTEGER, ItemID INTEGER, Price DOUBLE);
CREATE TABLE Location (ID INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT COLLATE JET);
CREATE TABLE ItemLocation (ID INTEGER PRIMARY KEY AUTOINCREMENT, ItemID TEXT COLLATE JET, Description TEXT COLLATE JET,
  CategoryID TEXT COLLATE JET, IssueUnitCost CURRENCY REAL DEFAULT 0, LocationID TEXT COLLATE JET,
  QtySold INTEGER NOT NULL DEFAULT 0, OnHandLoc INTEGER NOT NULL DEFAULT 0, OnHandAdjus INTEGER NOT NULL DEFAULT 0,
  OnStoreLoc INTEGER NOT NULL DEFAULT 0, OnStoreAdj INTEGER NOT NULL DEFAULT 0, TotalAvailStock DOUBLE,
  LastSales DATETIME, Status TEXT COLLATE JET, ReceiptNo INTEGER);
CREATE TABLE Settings (BusinessName TEXT COLLATE JET, Address2 TEXT COLLATE JET, City TEXT COLLATE JET,
  Phone TEXT COLLATE JET, Email TEXT COLLATE JET, Message TEXT COLLATE JET, KeyCode TEXT COLLATE JET,
  RegStatus TEXT COLLATE JET);
CREATE TABLE SysApp (ID INTEGER PRIMARY KEY, InstalledDate DATETIME);
CREATE TABLE AuditedDate (ID INTEGER PRIMARY KEY, AuditDate DATETIME);
CREATE TABLE tbluseraccounts (ID INTEGER PRIMARY KEY AUTOINCREMENT, Username TEXT COLLATE JET, Password TEXT,
  FullName TEXT COLLATE JET, AccessLevel TEXT COLLATE JET);
CREATE TABLE Vendor (ID INTEGER PRIMARY KEY AUTOINCREMENT, BusinessName TEXT COLLATE JET, ContactName TEXT COLLATE JET,
  Address1 TEXT COLLATE JET, Address2 TEXT COLLATE JET, City TEXT COLLATE JET, State TEXT COLLATE JET,
  PostCode TEXT COLLATE JET, Country TEXT COLLATE JET, Phone TEXT COLLATE JET, Fax TEXT COLLATE JET,
  Mobile TEXT COLLATE JET, Email TEXT COLLATE JET, Notes TEXT COLLATE JET, Reference TEXT COLLATE JET,
  SubmittedDate DATETIME);
-- The order and delivery dates are written as the date pickers' text, so they are kept as text.
CREATE TABLE PurchaseOrders (PurchaseOrderID INTEGER PRIMARY KEY, VendorID TEXT COLLATE JET, StatusID TEXT COLLATE JET,
  PaymentAmount CURRENCY REAL, CreatedBy TEXT COLLATE JET, CreationDate TEXT, SubmittedBy TEXT COLLATE JET, SubmittedDate TEXT);
CREATE TABLE PurchaseOrderDetails (ID INTEGER PRIMARY KEY AUTOINCREMENT, PurchaseOrderID INTEGER, OrderNo TEXT COLLATE JET,
  ItemID TEXT COLLATE JET, OrderQuantity INTEGER NOT NULL DEFAULT 0, UnitCost CURRENCY REAL, DateReceived DATETIME,
  DeliveryDate TEXT, ActualQty INTEGER, AdjustedQty INTEGER, ReceivedBy TEXT COLLATE JET, OrderBy TEXT COLLATE JET,
  Comment TEXT COLLATE JET, ReceivedQty INTEGER, ItID TEXT COLLATE JET, PostedToInventory BIT DEFAULT 0);
CREATE TABLE tblWdReason (ID INTEGER PRIMARY KEY AUTOINCREMENT, Reason TEXT COLLATE JET);
CREATE TABLE tblBank (ID INTEGER PRIMARY KEY AUTOINCREMENT, AccDescription TEXT COLLATE JET, Voucher TEXT COLLATE JET,
  AccNo TEXT COLLATE JET, TransAmount CURRENCY REAL NOT NULL, Bank TEXT COLLATE JET, Status TEXT COLLATE JET,
  DepositDate DATETIME DEFAULT (julianday('now', 'localtime')), User TEXT COLLATE JET);
CREATE TABLE Payment (ID INTEGER PRIMARY KEY AUTOINCREMENT, PaymentMethod TEXT COLLATE JET, Amount CURRENCY REAL NOT NULL DEFAULT 0,
  Status TEXT COLLATE JET DEFAULT 'New', ReceiptNo INTEGER);
INSERT INTO Settings VALUES ('IxvoTra - POS', '', '', '', '', 'Thank you', '0', 'False');
INSERT INTO SysApp VALUES (1, NULL);
INSERT INTO AuditedDate VALUES (4, NULL);
INSERT INTO Location (Name) VALUES ('Restaurant');
INSERT INTO Location (Name) VALUES ('Bar');
INSERT INTO Location (Name) VALUES ('Gift Shop');
CREATE VIEW CheckListingDetailsReport AS SELECT ID, ItemID, CategoryID, Description, TaxRateID, Barcode, Location, Qty,
  DiscountAmount, Discount, Price, Amount, Status, TableNo, ServerName, PaymentID, PaymentTypeID, UserID, DateAdded,
  AuditDate, Print, ReceiptNo, VoidReason FROM [Transaction] ORDER BY ReceiptNo, ID;
CREATE VIEW PrintJournalbydate AS SELECT ID, ItemID, CategoryID, Description, TaxRateID, Barcode, Location, Qty,
  DiscountAmount, Discount, Price, Amount, Status, TableNo, ServerName, PaymentID, PaymentTypeID, UserID, DateAdded,
  AuditDate, Print, ReceiptNo, VoidReason FROM [Transaction] ORDER BY DateAdded, ID;
CREATE VIEW InventoryValueReport AS SELECT ItemLocation.ItemID, Item.ItemName AS Description,
  Sum(QtySold) AS SumOfQtySold, Sum(OnHandLoc) AS SumOfOnHandLoc, Sum(OnHandLoc - QtySold - OnHandAdjus) AS RemainOnLoc,
  Sum(OnHandAdjus) AS SumOfOnHandAdjus, Sum(OnStoreLoc) AS SumOfOnStoreLoc, Sum(OnStoreAdj) AS SumOfOnStoreAdj,
  Sum(OnHandLoc - QtySold - OnHandAdjus + OnStoreLoc - OnStoreAdj) AS TotalAvailStock,
  Sum(OnStoreLoc - OnStoreAdj) * Item.IssueUnitCost AS MainStoreVal,
  Sum(OnHandLoc - QtySold - OnHandAdjus + OnStoreLoc - OnStoreAdj) * Item.IssueUnitCost AS TotalVal,
  Sum(OnHandLoc - QtySold - OnHandAdjus) * Item.IssueUnitCost AS MainLocVal
  FROM ItemLocation INNER JOIN Item ON Item.ID = ItemLocation.ItemID GROUP BY ItemLocation.ItemID, Item.ItemName, Item.IssueUnitCost;
