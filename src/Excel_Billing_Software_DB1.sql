-- SQLite schema of the invoice dialog's tables; the file stands in for the workbook's own database.
CREATE TABLE InvoiceMain (InvoiceNo INTEGER PRIMARY KEY, InvoiceDate DATETIME, DueDate DATETIME, PONo TEXT, RefNo TEXT,
    CustomerID TEXT, CustomerCompany TEXT, CustomerStreeAddress TEXT, City TEXT, Country TEXT, Zip TEXT, Phone TEXT, Email TEXT,
    ContactPerson TEXT, CompanyName TEXT, SalesRep TEXT, SubTotal DECIMAL, TaxAmount DECIMAL, DiscountAmount DECIMAL,
    ShipmentAmount DECIMAL, GrandTotal DECIMAL, TotalPaidAmount DECIMAL, TotalBalanceDue DECIMAL, PaymentStatus TEXT,
    Notes TEXT, PrimaryLanguage TEXT, SecondaryLanguage TEXT);
CREATE TABLE InvoiceBody (ID INTEGER PRIMARY KEY AUTOINCREMENT, InvoiceNo INTEGER, Items TEXT, Quantities DECIMAL,
    UnitPrice DECIMAL, Amount DECIMAL);
CREATE TABLE InvoiceFields (ID INTEGER PRIMARY KEY AUTOINCREMENT, InvoiceNo INTEGER, Name TEXT, Fix BOOLEAN, Rate DECIMAL,
    Value DECIMAL, Plus BOOLEAN);
CREATE TABLE InvoiceShipment (ID INTEGER PRIMARY KEY AUTOINCREMENT, InvoiceNo INTEGER, ShipmentType TEXT,
    ShipmentDate DATETIME, ShippingCharge DECIMAL, ShipmentStatus TEXT);
CREATE TABLE InvoicePayment (ID INTEGER PRIMARY KEY AUTOINCREMENT, InvoiceNo INTEGER, PaymentMode TEXT, PaymentDate DATETIME,
    TotalPayment DECIMAL, PaidAmount DECIMAL, BalanceDue DECIMAL);
CREATE TABLE Clients (ID INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT);
CREATE TABLE Company (ID INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT);
CREATE TABLE SalesPersonals (ID INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT);
CREATE TABLE PaymentMode (ID INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT);
CREATE TABLE ShipmentMode (ID INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT);
