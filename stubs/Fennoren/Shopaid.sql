-- Stand-in for the back-office's database, which can't be had: just the tables and columns that the
-- Fennoren stand-ins read, for SQLite through Mono.Data.Sqlite. Dates are 'yyyy-MM-dd' text.
CREATE TABLE Setup (ClientName TEXT);
CREATE TABLE Store (StoreCode INTEGER PRIMARY KEY, StoreBrandName TEXT, Address1 TEXT, Address2 TEXT, Address3 TEXT,
    Pincode TEXT, LandLine TEXT, Mobile TEXT, TINNumber TEXT, DecimalPlaces INTEGER);
CREATE TABLE City (CityCode INTEGER PRIMARY KEY, CityName TEXT);
CREATE TABLE Supplier (SupplierCode TEXT PRIMARY KEY, SupplierName TEXT, SPAddress1 TEXT, SPAddress2 TEXT, SPAddress3 TEXT,
    SPCity INTEGER, SPPinCode TEXT, SPLandLine TEXT, SPMobile TEXT, TDTINNumber TEXT);
CREATE TABLE POHeader (POId INTEGER PRIMARY KEY, StoreCode INTEGER, POSeries TEXT, PONumber INTEGER, PODate TEXT,
    IsPending INTEGER, TransactionValidity INTEGER, SupplierCode TEXT, TotalQty REAL, TotalAmount REAL, TotalVAT REAL);
CREATE TABLE PODetail (POId INTEGER, SNo INTEGER, ProductCode TEXT, ProductName TEXT, EANCode TEXT, StockOrdered REAL,
    MRP REAL, PurchasePrice REAL, VATDescription TEXT, Vat REAL, DiscountPer REAL, DiscountAmt REAL, FreeQty REAL, NetAmount REAL);
