-- The database itself (stand-in for PharmacyPro12.mdb, see README): the schema that the Jet
-- provider's stand-in (stubs/OleDb) runs when it creates a missing database file. Tables and
-- columns follow the typed DataSet PharmacyPro12DataSet, in its order; dates and months are the
-- text the program writes (yyyy/MM/dd, yyyy/MMMM). Text compares without case, as in Jet.
CREATE TABLE CustomerTypes (
    CustomerTypes TEXT COLLATE NOCASE,
    AdditionalNotes TEXT COLLATE NOCASE
);
CREATE TABLE ItemTypes (
    ItemTypesId TEXT COLLATE NOCASE PRIMARY KEY,
    Name TEXT COLLATE NOCASE,
    Notes TEXT COLLATE NOCASE
);
CREATE TABLE Manufacturer (
    ManufacturerId TEXT COLLATE NOCASE PRIMARY KEY,
    ManufacturerName TEXT COLLATE NOCASE,
    ManufacturerCity TEXT COLLATE NOCASE
);
CREATE TABLE PurchaseItem (
    ItemPurchaseNo TEXT COLLATE NOCASE,
    ItemNo TEXT COLLATE NOCASE,
    MedicineName TEXT COLLATE NOCASE,
    Qty TEXT COLLATE NOCASE,
    Price TEXT COLLATE NOCASE,
    ItemAmount CURRENCY
);
CREATE TABLE PurchaseOrderItem (
    ItemOrderNo TEXT COLLATE NOCASE,
    ItemNo TEXT COLLATE NOCASE,
    ItemName TEXT COLLATE NOCASE,
    Qty TEXT COLLATE NOCASE
);
CREATE TABLE PurchaseReturnItem (
    PurchaseReturnItemNo TEXT COLLATE NOCASE,
    ItemNo TEXT COLLATE NOCASE,
    MedicineName TEXT COLLATE NOCASE,
    Qty TEXT COLLATE NOCASE,
    Price TEXT COLLATE NOCASE,
    ItemAmount CURRENCY
);
CREATE TABLE SalesItem (
    ItemSalesNo TEXT COLLATE NOCASE,
    ItemNo TEXT COLLATE NOCASE,
    ManufacturerName TEXT COLLATE NOCASE,
    MedicineName TEXT COLLATE NOCASE,
    Qty TEXT COLLATE NOCASE,
    Price TEXT COLLATE NOCASE,
    ItemAmount CURRENCY
);
CREATE TABLE SalesReturnItem (
    ItemReturnNo TEXT COLLATE NOCASE,
    ItemNo TEXT COLLATE NOCASE,
    ManufacturerName TEXT COLLATE NOCASE,
    MedicineName TEXT COLLATE NOCASE,
    Qty TEXT COLLATE NOCASE,
    Price TEXT COLLATE NOCASE,
    Amount TEXT COLLATE NOCASE
);
CREATE TABLE StoreInfo (
    StoreName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    City TEXT COLLATE NOCASE,
    State TEXT COLLATE NOCASE,
    Zip TEXT COLLATE NOCASE,
    Country TEXT COLLATE NOCASE,
    PhoneNo TEXT COLLATE NOCASE,
    TinNo TEXT COLLATE NOCASE,
    DrugLicense TEXT COLLATE NOCASE,
    Tax TEXT COLLATE NOCASE,
    TaxRate TEXT COLLATE NOCASE,
    AdditionalTax TEXT COLLATE NOCASE,
    AdditionalTaxRate TEXT COLLATE NOCASE,
    Email TEXT COLLATE NOCASE
);
CREATE TABLE TaxGroup (
    TaxId TEXT COLLATE NOCASE PRIMARY KEY,
    TaxName TEXT COLLATE NOCASE,
    TaxRate TEXT COLLATE NOCASE,
    Description TEXT COLLATE NOCASE
);
CREATE TABLE VendorTypes (
    VendorTypes TEXT COLLATE NOCASE,
    Description TEXT COLLATE NOCASE
);
CREATE TABLE UserAccount (
    UserName TEXT COLLATE NOCASE PRIMARY KEY,
    FullName TEXT COLLATE NOCASE,
    Designation TEXT COLLATE NOCASE,
    Password TEXT COLLATE NOCASE
);
CREATE TABLE Items (
    ItemNo TEXT COLLATE NOCASE PRIMARY KEY,
    ItemTypes TEXT COLLATE NOCASE,
    ManufacturerName TEXT COLLATE NOCASE,
    MedicineName TEXT COLLATE NOCASE,
    BatchNo TEXT COLLATE NOCASE,
    MedicineLocation TEXT COLLATE NOCASE,
    CostPrice TEXT COLLATE NOCASE,
    SellPrice TEXT COLLATE NOCASE,
    QtyAvailable TEXT COLLATE NOCASE,
    ExpiryDate TEXT COLLATE NOCASE,
    StockValue CURRENCY,
    Barcoding BLOB,
    AdditionalNotes TEXT COLLATE NOCASE
);
CREATE TABLE DamageStock (
    AdjustmentId TEXT COLLATE NOCASE PRIMARY KEY,
    AdjustmentDate TEXT COLLATE NOCASE,
    Description TEXT COLLATE NOCASE,
    EnteredBy TEXT COLLATE NOCASE,
    TotalAmount CURRENCY
);
CREATE TABLE DamageStockItem (
    ItemAdjustmentId TEXT COLLATE NOCASE,
    ItemNo TEXT COLLATE NOCASE,
    MedicineName TEXT COLLATE NOCASE,
    CostPrice CURRENCY,
    DamageQty TEXT COLLATE NOCASE,
    Amount CURRENCY,
    Reason TEXT COLLATE NOCASE
);
CREATE TABLE Vendor (
    VendorNo TEXT COLLATE NOCASE PRIMARY KEY,
    VendorName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    City TEXT COLLATE NOCASE,
    PhoneNo TEXT COLLATE NOCASE,
    Amount CURRENCY
);
CREATE TABLE AccountMaster (
    AccountNo TEXT COLLATE NOCASE PRIMARY KEY,
    AccountName TEXT COLLATE NOCASE,
    Description TEXT COLLATE NOCASE
);
CREATE TABLE AccountRegister (
    VoucherNo TEXT COLLATE NOCASE PRIMARY KEY,
    VDate TEXT COLLATE NOCASE,
    Period TEXT COLLATE NOCASE,
    FiscalYear TEXT COLLATE NOCASE,
    AccountNo TEXT COLLATE NOCASE,
    AccountName TEXT COLLATE NOCASE,
    Particular TEXT COLLATE NOCASE,
    OpeningBal CURRENCY,
    Income CURRENCY,
    Expenses CURRENCY,
    ClosingBal CURRENCY,
    Remark TEXT COLLATE NOCASE
);
CREATE TABLE DamageStockId (
    DamageStockNo TEXT COLLATE NOCASE PRIMARY KEY
);
CREATE TABLE PurchaseOrder (
    OrderNo TEXT COLLATE NOCASE PRIMARY KEY,
    Date TEXT COLLATE NOCASE,
    Period TEXT COLLATE NOCASE,
    VendorNo TEXT COLLATE NOCASE,
    VendorName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    Description TEXT COLLATE NOCASE
);
CREATE TABLE PurchaseOrderId (
    PurchaseOrderNo TEXT COLLATE NOCASE PRIMARY KEY
);
CREATE TABLE Purchase (
    PurchaseNo TEXT COLLATE NOCASE PRIMARY KEY,
    PurchaseDate TEXT COLLATE NOCASE,
    Period TEXT COLLATE NOCASE,
    Vendor TEXT COLLATE NOCASE,
    VendorName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    Amount CURRENCY,
    Tax CURRENCY,
    AdditionalTax CURRENCY,
    Discount CURRENCY,
    TotalAmount CURRENCY
);
CREATE TABLE PurchaseId (
    PurchaseNo TEXT COLLATE NOCASE PRIMARY KEY
);
CREATE TABLE PurchaseReturn (
    PurchaseReturnNo TEXT COLLATE NOCASE PRIMARY KEY,
    ReturnDate TEXT COLLATE NOCASE,
    Period TEXT COLLATE NOCASE,
    PurchaseNo TEXT COLLATE NOCASE,
    PurchaseDate TEXT COLLATE NOCASE,
    VendorNo TEXT COLLATE NOCASE,
    VendorName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    AmountReturn TEXT COLLATE NOCASE,
    Tax TEXT COLLATE NOCASE,
    AdditionalTax TEXT COLLATE NOCASE,
    TotalAmountReturn INTEGER,
    Notes TEXT COLLATE NOCASE
);
CREATE TABLE VendorPayment (
    PaymentId TEXT COLLATE NOCASE PRIMARY KEY,
    Dates TEXT COLLATE NOCASE,
    Period TEXT COLLATE NOCASE,
    VendorNo TEXT COLLATE NOCASE,
    VendorName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    AmountToPay CURRENCY,
    AmountPaid CURRENCY,
    BalanceAmount CURRENCY,
    PaymentMode TEXT COLLATE NOCASE,
    ChequeNo TEXT COLLATE NOCASE,
    Description TEXT COLLATE NOCASE
);
CREATE TABLE Customer (
    CustomerNo TEXT COLLATE NOCASE PRIMARY KEY,
    CustomerName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    City TEXT COLLATE NOCASE,
    PhoneNo TEXT COLLATE NOCASE
);
CREATE TABLE Sales (
    SalesNo TEXT COLLATE NOCASE PRIMARY KEY,
    SalesDate TEXT COLLATE NOCASE,
    Period TEXT COLLATE NOCASE,
    Customer TEXT COLLATE NOCASE,
    CustomerName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    SoldBy TEXT COLLATE NOCASE,
    Amount TEXT COLLATE NOCASE,
    Tax TEXT COLLATE NOCASE,
    AdditionalTax TEXT COLLATE NOCASE,
    Discount TEXT COLLATE NOCASE,
    TotalAmount CURRENCY
);
CREATE TABLE SalesId (
    SalesNo TEXT COLLATE NOCASE PRIMARY KEY
);
CREATE TABLE SalesReturn (
    SalesReturnNo TEXT COLLATE NOCASE PRIMARY KEY,
    ReturnDate TEXT COLLATE NOCASE,
    SalesNo TEXT COLLATE NOCASE,
    SalesDate TEXT COLLATE NOCASE,
    Period TEXT COLLATE NOCASE,
    CustomerNo TEXT COLLATE NOCASE,
    CustomerName TEXT COLLATE NOCASE,
    Address TEXT COLLATE NOCASE,
    SoldBy TEXT COLLATE NOCASE,
    AmountReturn CURRENCY,
    Tax CURRENCY,
    AdditionalTax CURRENCY,
    TotalAmountReturn CURRENCY,
    Notes TEXT COLLATE NOCASE
);
CREATE TABLE PurchaseReturnId (
    PurchaseReturnNo TEXT COLLATE NOCASE PRIMARY KEY
);
CREATE TABLE SalesReturnId (
    SalesReturnNo TEXT COLLATE NOCASE PRIMARY KEY
);

-- The rows the program can't start or run without: the first administrator, the store, and the
-- accounts that the program names by number.
INSERT INTO UserAccount VALUES ('admin', 'Store Administrator', 'Administrator', 'admin');
INSERT INTO StoreInfo VALUES ('Green Cross Pharmacy', '12 Market Street', 'Springfield', 'Illinois', '62701', 'USA', '217-555-0100', 'TIN-0001', 'DL-0001', 'VAT', '5', 'Surcharge', '0', 'store@greencross.example');
INSERT INTO AccountMaster VALUES ('10001', 'Purchase', 'Payments to vendors');
INSERT INTO AccountMaster VALUES ('10004', 'Sales Return', 'Refunds to customers');
