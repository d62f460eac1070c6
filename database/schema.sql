-- The bill print's database in its plainest working form, on PostgreSQL in place of SQL Server.
-- The stored procedures are functions that return what the bill print reads; their arguments
-- carry the names that the callers give their parameters.
CREATE SCHEMA dbo;

-- SQL Server's ISNULL, which the bill print's own SQL calls.
CREATE FUNCTION dbo.isnull(anyelement, anyelement) RETURNS anyelement
LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce($1, $2) $$;

CREATE TABLE dbo.Setup (ClientName varchar(50) NOT NULL);

CREATE TABLE dbo.Stores (
    StoreCode int PRIMARY KEY,
    StoreName varchar(100) NOT NULL,
    StoreBrandName varchar(100) NOT NULL DEFAULT '',
    StoreBrandName1 varchar(100) NOT NULL DEFAULT '',
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    CityName varchar(50) NOT NULL DEFAULT '',
    Pincode varchar(10) NOT NULL DEFAULT '',
    Mobile varchar(20) NOT NULL DEFAULT '',
    LandLine varchar(20) NOT NULL DEFAULT '',
    Fax varchar(20) NOT NULL DEFAULT '',
    Email varchar(100) NOT NULL DEFAULT '',
    DLNumber varchar(50) NOT NULL DEFAULT ''
);

CREATE TABLE dbo.StoreOptions (
    StoreCode int NOT NULL REFERENCES dbo.Stores,
    ParamKey varchar(50) NOT NULL,
    OptionValue varchar(200),
    PRIMARY KEY (StoreCode, ParamKey)
);

-- CAMobile holds the mobile encrypted where the store's option EncryptMobile&Email is 1.
CREATE TABLE dbo.Customers (
    CustomerCode int PRIMARY KEY,
    CustomerName varchar(100) NOT NULL,
    CAAddress1 varchar(100) NOT NULL DEFAULT '',
    CAAddress2 varchar(100) NOT NULL DEFAULT '',
    CAAddress3 varchar(100) NOT NULL DEFAULT '',
    CACityName varchar(50) NOT NULL DEFAULT '',
    CAPinCode varchar(10) NOT NULL DEFAULT '',
    CALandLine varchar(20) NOT NULL DEFAULT '',
    CAMobile varchar(100) NOT NULL DEFAULT ''
);

-- CustomerCode 0 is a walk-in sale, whose name, address and phone the header holds.
-- TransId 1 and 55 are retail invoices, 2 and 56 sales returns; TransactionValidity 1 is cancelled.
-- TaxType 0 is no tax, 1 SGST and CGST, 2 IGST, 3 UTGST and CGST.
CREATE TABLE dbo.BillHeader (
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber int NOT NULL,
    StoreCode int NOT NULL REFERENCES dbo.Stores,
    TerminalNumber int NOT NULL DEFAULT 1,
    TransId int NOT NULL,
    TransactionValidity int NOT NULL DEFAULT 0,
    CustomerCode int NOT NULL DEFAULT 0,
    CustomerName varchar(100) NOT NULL DEFAULT '',
    CAddress1 varchar(100) NOT NULL DEFAULT '',
    CAddress2 varchar(100) NOT NULL DEFAULT '',
    CAddress3 varchar(100) NOT NULL DEFAULT '',
    CPhone varchar(20) NOT NULL DEFAULT '',
    DoctorName varchar(100) NOT NULL DEFAULT '',
    PatientName varchar(100) NOT NULL DEFAULT '',
    GSTNumber varchar(20) NOT NULL DEFAULT '',
    StoreGSTIN varchar(20) NOT NULL DEFAULT '',
    PODStateName varchar(50) NOT NULL DEFAULT '',
    PODState varchar(5) NOT NULL DEFAULT '',
    BillAmount numeric(12,2) NOT NULL,
    ROD numeric(12,2) NOT NULL DEFAULT 0,
    TaxType int NOT NULL DEFAULT 0,
    SGST numeric(12,2) NOT NULL DEFAULT 0,
    CGST numeric(12,2) NOT NULL DEFAULT 0,
    IGST numeric(12,2) NOT NULL DEFAULT 0,
    UTGST numeric(12,2) NOT NULL DEFAULT 0,
    DiscountAmount numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (BillDate, BillSeries, BillNumber, StoreCode)
);

CREATE TABLE dbo.BillDetail (
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber int NOT NULL,
    StoreCode int NOT NULL,
    SNo int NOT NULL,
    ProductName varchar(100) NOT NULL,
    HSNCode varchar(20) NOT NULL DEFAULT '',
    BatchDescription varchar(50) NOT NULL DEFAULT '',
    ExpiryDate date,
    Quantity int NOT NULL,
    FreeQuantity int NOT NULL DEFAULT 0,
    MRP numeric(12,2) NOT NULL,
    MRPNew numeric(12,2) NOT NULL,
    TaxDescription varchar(20) NOT NULL DEFAULT '',
    TaxAmount numeric(12,2) NOT NULL DEFAULT 0,
    PDiscountAmt numeric(12,2) NOT NULL DEFAULT 0,
    TransactionAmount numeric(12,2) NOT NULL,
    PRIMARY KEY (BillDate, BillSeries, BillNumber, StoreCode, SNo),
    FOREIGN KEY (BillDate, BillSeries, BillNumber, StoreCode) REFERENCES dbo.BillHeader
);

-- IsDiscount 1 marks a coupon or gift voucher taken as a discount rather than as payment.
CREATE TABLE dbo.BillPayments (
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber int NOT NULL,
    StoreCode int NOT NULL,
    PaymentMode varchar(20) NOT NULL,
    ModeType varchar(50) NOT NULL DEFAULT '',
    ModeReference varchar(50) NOT NULL DEFAULT '',
    Amount numeric(12,2) NOT NULL,
    IsDiscount int NOT NULL DEFAULT 0,
    FOREIGN KEY (BillDate, BillSeries, BillNumber, StoreCode) REFERENCES dbo.BillHeader
);

-- The credit given on a bill.
CREATE TABLE dbo.CPaymentInformation (
    TransDate date NOT NULL,
    TransSeries varchar(10) NOT NULL,
    TransNumber int NOT NULL,
    StoreCode int NOT NULL,
    CustomerCode int NOT NULL,
    Amount numeric(12,2) NOT NULL,
    Remarks varchar(200)
);

CREATE FUNCTION dbo.ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" int, "SCode" int)
RETURNS text LANGUAGE sql STABLE AS $$
SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
    h.CustomerCode AS "CustomerCode", h.CustomerName AS "CustomerName", h.CAddress1 AS "CAddress1",
    h.CAddress2 AS "CAddress2", h.CAddress3 AS "CAddress3", h.CPhone AS "CPhone",
    h.DoctorName AS "DoctorName", h.PatientName AS "PatientName", h.GSTNumber AS "GSTNumber",
    h.StoreGSTIN AS "StoreGSTIN", h.PODStateName AS "PODStateName", h.PODState AS "PODState",
    h.TransactionValidity AS "TransactionValidity", h.TransId AS "TransId", h.BillDate AS "BillDate1",
    h.BillAmount AS "BillAmount", h.ROD AS "ROD", h.TaxType AS "TaxType", h.SGST AS "SGST",
    h.CGST AS "CGST", h.IGST AS "IGST", h.UTGST AS "UTGST",
    (SELECT count(*) FROM dbo.BillDetail d WHERE (d.BillDate, d.BillSeries, d.BillNumber, d.StoreCode)
        = (h.BillDate, h.BillSeries, h.BillNumber, h.StoreCode)) AS "TotalItemsWithFree",
    (SELECT sum(d.Quantity + d.FreeQuantity) FROM dbo.BillDetail d WHERE (d.BillDate, d.BillSeries, d.BillNumber, d.StoreCode)
        = (h.BillDate, h.BillSeries, h.BillNumber, h.StoreCode)) AS "TotalQuantityWithFree",
    h.DiscountAmount AS "DiscountAmount")))::text
FROM dbo.BillHeader h
WHERE h.BillDate = "BDate"::date AND h.BillSeries = "BSeries" AND h.BillNumber = "BNumber" AND h.StoreCode = "SCode"
$$;

CREATE FUNCTION dbo.ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" int, "SCode" int)
RETURNS text LANGUAGE sql STABLE AS $$
SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
    d.SNo AS "SNo", d.ProductName AS "ProductName", d.HSNCode AS "HSNCode",
    d.BatchDescription AS "BatchDescription", coalesce(to_char(d.ExpiryDate, 'MM/YY'), '') AS "ExpDate1",
    d.Quantity AS "Quantity", d.MRP AS "MRP", d.MRPNew AS "MRPNew", d.TaxDescription AS "TaxDescription",
    d.TaxAmount AS "TaxAmount", d.PDiscountAmt AS "PDiscountAmt", d.TransactionAmount AS "TransactionAmount"))
    ORDER BY d.SNo))::text
FROM dbo.BillDetail d
WHERE d.BillDate = "BDate"::date AND d.BillSeries = "BSeries" AND d.BillNumber = "BNumber" AND d.StoreCode = "SCode"
HAVING count(*) > 0
$$;

CREATE FUNCTION dbo.ssp_GetStoreDetails4PrintOut("StoreCode" int)
RETURNS text LANGUAGE sql STABLE AS $$
SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
    s.StoreName AS "StoreName", s.StoreBrandName AS "StoreBrandName", s.StoreBrandName1 AS "StoreBrandName1",
    s.Address1 AS "Address1", s.Address2 AS "Address2", s.Address3 AS "Address3", s.CityName AS "CityName",
    s.Pincode AS "Pincode", s.Mobile AS "Mobile", s.LandLine AS "LandLine", s.Fax AS "Fax",
    s.Email AS "Email", s.DLNumber AS "DLNumber")))::text
FROM dbo.Stores s
WHERE s.StoreCode = "StoreCode"
$$;

CREATE FUNCTION dbo.ssp_GetCustomerDetails4Print("CustomerCode" int, "StoreCode" int)
RETURNS text LANGUAGE sql STABLE AS $$
SELECT xmlelement(name "CustomerInfo", xmlelement(name "CustomerDetails", xmlattributes(
    c.CustomerCode AS "CustomerCode", c.CustomerName AS "CustomerName", c.CAAddress1 AS "CAAddress1",
    c.CAAddress2 AS "CAAddress2", c.CAAddress3 AS "CAAddress3", c.CACityName AS "CACityName",
    c.CAPinCode AS "CAPinCode", c.CALandLine AS "CALandLine", c.CAMobile AS "CAMobile")))::text
FROM dbo.Customers c
WHERE c.CustomerCode = "CustomerCode"
$$;

CREATE FUNCTION dbo.ssp_BillCopyPaymentDetails("BDate" timestamp, "BSeries" text, "BNumber" int, "SCode" int)
RETURNS TABLE ("PaymentMode" varchar, "ModeType" varchar, "ModeReference" varchar, "Amount" numeric, "IsDiscount" int)
LANGUAGE sql STABLE AS $$
SELECT p.PaymentMode, p.ModeType, p.ModeReference, p.Amount, p.IsDiscount
FROM dbo.BillPayments p
WHERE p.BillDate = "BDate"::date AND p.BillSeries = "BSeries" AND p.BillNumber = "BNumber" AND p.StoreCode = "SCode"
$$;
