-- The shop manager's database: one table for each table of BravaZaDataSet, columns in the
-- order that the program's Insert Into ... Values statements use. The script runs as it is on
-- SQL Server and on SQLite (the SQL Server stand-in makes BravaZa.mdf from it).
-- Dates are kept as text, as the DataSet and the forms use them.

CREATE TABLE AccountMaster (
    AccountNo NVARCHAR(50) NOT NULL PRIMARY KEY,
    AccountName NVARCHAR(50),
    Description NVARCHAR(50)
);

CREATE TABLE AccountRegister (
    VoucherNo NVARCHAR(50) NOT NULL PRIMARY KEY,
    VDate NVARCHAR(50),
    Period NVARCHAR(50),
    AccountNo NVARCHAR(50),
    AccountName NVARCHAR(50),
    PaymentMode NVARCHAR(50),
    PaidTo NVARCHAR(50),
    ChequeNo NVARCHAR(50),
    Income DECIMAL(18,2),
    Expenses DECIMAL(18,2),
    Description NVARCHAR(250)
);

CREATE TABLE Author (
    AuthorNo NVARCHAR(255),
    AuthorName NVARCHAR(255),
    City NVARCHAR(255)
);

CREATE TABLE Category (
    CategoryId NVARCHAR(255),
    Category NVARCHAR(255),
    Description NVARCHAR(255)
);

-- CustomerNo is the name that the sales screen uses for the customer number.
CREATE TABLE Customer (
    StudentNo NVARCHAR(255) NOT NULL PRIMARY KEY,
    StudentName NVARCHAR(255),
    Std NVARCHAR(255),
    PhoneNo NVARCHAR(255),
    CustomerNo AS (StudentNo)
);

CREATE TABLE DamageStock (
    AdjustmentNo NVARCHAR(255),
    AdjustmentDate NVARCHAR(255),
    Description NVARCHAR(255),
    Amount DECIMAL(18,2)
);

CREATE TABLE DamageStockItem (
    ItemAdjustmentNo NVARCHAR(255),
    ItemNo NVARCHAR(255),
    ItemName NVARCHAR(255),
    Quantity NVARCHAR(255),
    Price DECIMAL(18,2),
    ItemAmount DECIMAL(18,2),
    Reason NVARCHAR(255)
);

-- ISBN, BookTitle and BookCategory are the names that some screens use for the item number,
-- name and category.
CREATE TABLE Items (
    ItemNo NVARCHAR(255),
    ItemCategory NVARCHAR(255),
    ItemName NVARCHAR(255),
    Standard NVARCHAR(255),
    Size NVARCHAR(255),
    Publisher NVARCHAR(255),
    Author NVARCHAR(255),
    CostPrice DECIMAL(18,2),
    SellingPrice DECIMAL(18,2),
    Quantity NVARCHAR(255),
    StockValue DECIMAL(18,2),
    AdditionalNotes NVARCHAR(255),
    ISBN AS (ItemNo),
    BookTitle AS (ItemName),
    BookCategory AS (ItemCategory)
);

CREATE TABLE Items_Item (
    SetNo NVARCHAR(255),
    ItemNo NVARCHAR(255),
    ItemName NVARCHAR(255),
    Qty NVARCHAR(255),
    Price DECIMAL(18,2),
    ItemAmount DECIMAL(18,2)
);

CREATE TABLE ItemSet (
    ItemSetNo NVARCHAR(255),
    Standard NVARCHAR(255),
    Qty NVARCHAR(255),
    SellingPrice DECIMAL(18,2)
);

CREATE TABLE Publisher (
    PublisherNo NVARCHAR(255),
    Publisher NVARCHAR(255),
    Address NVARCHAR(255),
    City NVARCHAR(255),
    PhoneNo NVARCHAR(255),
    Country NVARCHAR(255)
);

CREATE TABLE Purchase (
    PurchaseNo NVARCHAR(255) NOT NULL PRIMARY KEY,
    PurchaseDate NVARCHAR(255),
    VendorNo NVARCHAR(255),
    VendorName NVARCHAR(255),
    Address NVARCHAR(255),
    Amount DECIMAL(18,2),
    Misc DECIMAL(18,2),
    Discount DECIMAL(18,2),
    TotalAmount DECIMAL(18,2)
);

CREATE TABLE PurchaseItem (
    ItemPurchaseNo NVARCHAR(255),
    ItemNo NVARCHAR(255),
    ItemName NVARCHAR(255),
    Qty NVARCHAR(255),
    Price DECIMAL(18,2),
    ItemAmount DECIMAL(18,2)
);

CREATE TABLE PurchaseOrder (
    PurchaseOrderNo NVARCHAR(255),
    PurchaseDate NVARCHAR(255),
    VendorNo NVARCHAR(255),
    VendorName NVARCHAR(255),
    Address NVARCHAR(255),
    Description NVARCHAR(255)
);

CREATE TABLE PurchaseOrderItem (
    POItemNo NVARCHAR(255),
    ItemNo NVARCHAR(255),
    ItemName NVARCHAR(255),
    Size NVARCHAR(50),
    Author NVARCHAR(255),
    Publisher NVARCHAR(255),
    Qty NVARCHAR(255)
);

CREATE TABLE PurchaseReturn (
    PurchaseReturnNo NVARCHAR(50) NOT NULL PRIMARY KEY,
    ReturnDate NVARCHAR(50),
    VendorNo NVARCHAR(50),
    VendorName NVARCHAR(50),
    VendorAddress NVARCHAR(50),
    Amount DECIMAL(18,2)
);

CREATE TABLE PurchaseReturnItem (
    ReturnNo NVARCHAR(50),
    ItemNo NVARCHAR(50),
    ItemName NVARCHAR(50),
    Qty NVARCHAR(50),
    Price DECIMAL(18,2),
    ItemAmount DECIMAL(18,2)
);

CREATE TABLE Sales (
    SalesNo NVARCHAR(255),
    SalesDate NVARCHAR(255),
    CustomerNo NVARCHAR(255),
    CustomerName NVARCHAR(255),
    City NVARCHAR(255),
    SoldBy NVARCHAR(255),
    Amount DECIMAL(18,2),
    Discount DECIMAL(18,2),
    TotalAmount DECIMAL(18,2)
);

CREATE TABLE SalesItem (
    SalesItemNo NVARCHAR(255),
    ItemNo NVARCHAR(255),
    ItemName NVARCHAR(255),
    Std NVARCHAR(255),
    Qty NVARCHAR(255),
    Price DECIMAL(18,2),
    ItemAmount DECIMAL(18,2)
);

-- The start-up dashboard reads StoreInfo by position: 0, 1, 3, 6, 7 and 14.
CREATE TABLE StoreInfo (
    StoreName NVARCHAR(255),
    Address NVARCHAR(255),
    Address2 NVARCHAR(255),
    City NVARCHAR(255),
    State NVARCHAR(255),
    PostalCode NVARCHAR(255),
    Country NVARCHAR(255),
    PhoneNo NVARCHAR(255),
    MobileNo NVARCHAR(255),
    FaxNo NVARCHAR(255),
    Website NVARCHAR(255),
    ContactPerson NVARCHAR(255),
    TaxNo NVARCHAR(255),
    RegistrationNo NVARCHAR(255),
    Email NVARCHAR(255)
);

CREATE TABLE UserAccount (
    UserName NVARCHAR(255),
    FirstName NVARCHAR(255),
    LastName NVARCHAR(255),
    Designation NVARCHAR(255),
    Password NVARCHAR(255)
);

CREATE TABLE Vendor (
    VendorNo NVARCHAR(255) NOT NULL PRIMARY KEY,
    VendorName NVARCHAR(255),
    Address NVARCHAR(255),
    City NVARCHAR(255),
    PhoneNo NVARCHAR(255),
    Amount DECIMAL(18,2)
);

CREATE TABLE VendorPayment (
    PaymentId NVARCHAR(50) NOT NULL PRIMARY KEY,
    PayDate NVARCHAR(50),
    Period NVARCHAR(50),
    VendorNo NVARCHAR(50),
    VendorName NVARCHAR(50),
    Address NVARCHAR(50),
    AmountToPay DECIMAL(18,2),
    AmountPaid DECIMAL(18,2),
    Balance DECIMAL(18,2),
    PaymentMode NVARCHAR(50),
    ChequeNo NVARCHAR(50),
    Description NVARCHAR(250)
);

-- What the program needs to start: the store's details, a first user (admin, password admin),
-- and the account heads that sales and vendor payments post to.
INSERT INTO StoreInfo VALUES ('Book Store', '1 Main Street', '--', 'Springfield', '--', '--',
    'United States', '555-0100', '--', '--', '--', '--', '--', '--', 'store@example.com');

INSERT INTO UserAccount VALUES ('admin', 'Store', 'Admin', 'Administrator', 'admin');

INSERT INTO AccountMaster VALUES ('10001', 'Sales', 'Sales');
INSERT INTO AccountMaster VALUES ('10002', 'Purchase', 'Vendor payments');
