-- Schema of the host's database, as far as the bill printer reads it: the tables that the
-- Fennoren.Shopaid.Data4Sql classes read (each named as its class) and the ssp_ functions that
-- the printer and its helpers call. Load it into an empty database with psql.
-- Unquoted names fold to lower case, so the printer's WHERE texts (StoreCode = 1 ...) and the
-- provider's calls (SELECT * FROM ssp_BillCopyHeader4Print("BDate" := $1, ...)) find them.

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text,
    Address1 text, Address2 text, Address3 text, CityName text, Pincode text,
    LandLine text, Fax text, Email text, TINNumber text, CSTNumber text,
    Precision integer NOT NULL DEFAULT 2
);

CREATE TABLE Customer (
    CustomerCode integer PRIMARY KEY,
    CustomerName text NOT NULL,
    CAAddress1 text, CAAddress2 text, CAAddress3 text, CACityName text, CAPinCode text,
    TINNumber text, CSTNumber text
);

-- TransId 2 is a sales return; CustomerCode 0 is a bill without a customer.
CREATE TABLE BillHeader (
    StoreCode integer NOT NULL REFERENCES Store,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    BillDate date NOT NULL,
    TransId integer NOT NULL DEFAULT 1,
    CustomerCode integer NOT NULL DEFAULT 0,
    OrderReference text, LRNumber text, LRDate date,
    DiscountAmount numeric(18,2) NOT NULL DEFAULT 0,
    TotalVAT numeric(18,2) NOT NULL DEFAULT 0,
    ROD numeric(18,2) NOT NULL DEFAULT 0,
    BillAmount numeric(18,2) NOT NULL,
    AdditionalInformation text,
    DueDate date,
    PRIMARY KEY (StoreCode, BillSeries, BillNumber, BillDate)
);

-- One row a line, printed in LineNumber order. A line that is not billed (IsBilledItem false)
-- follows the billed line it belongs to.
CREATE TABLE BillDetail (
    StoreCode integer NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    BillDate date NOT NULL,
    LineNumber integer NOT NULL,
    SNo integer NOT NULL,
    IsBilledItem boolean NOT NULL DEFAULT true,
    ProductCode text NOT NULL,
    ProductFullName text NOT NULL,
    UnitDescription text NOT NULL DEFAULT '',
    Quantity numeric(18,2) NOT NULL,
    MRP numeric(18,2) NOT NULL DEFAULT 0,
    Rate numeric(18,2) NOT NULL DEFAULT 0,
    PDiscountPer numeric(18,2) NOT NULL DEFAULT 0,
    PDiscountAmt numeric(18,2) NOT NULL DEFAULT 0,
    Discount numeric(18,2) NOT NULL DEFAULT 0,
    Tax numeric(18,2) NOT NULL DEFAULT 0,
    TaxAmount numeric(18,2) NOT NULL DEFAULT 0,
    TransactionAmount numeric(18,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillSeries, BillNumber, BillDate, LineNumber),
    FOREIGN KEY (StoreCode, BillSeries, BillNumber, BillDate) REFERENCES BillHeader ON DELETE CASCADE
);

CREATE TABLE DocBy (DocByCode integer PRIMARY KEY, DocByName text NOT NULL);

CREATE TABLE Area (AreaCode integer PRIMARY KEY, AreaName text NOT NULL);

-- The despatch details of a bill: DocByCode is the despatch-through (DocBy), Destination the
-- area; 0 is none.
CREATE TABLE DCHeaderOtherInfo (
    StoreCode integer NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    BillDate date NOT NULL,
    DocByCode integer NOT NULL DEFAULT 0,
    Destination integer NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillSeries, BillNumber, BillDate)
);

CREATE TABLE OptionGroup (OptionGroupCode integer PRIMARY KEY, OptionGroupDescription text NOT NULL);

CREATE TABLE OptionParameter (ParameterKey text PRIMARY KEY, ParameterValue text);

CREATE TABLE NumberSeries (SeriesName text PRIMARY KEY);

CREATE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS xml LANGUAGE sql STABLE AS $$
    SELECT XMLELEMENT(NAME "BillInfo", XMLELEMENT(NAME "BillHeader", XMLATTRIBUTES(
        CustomerCode AS "CustomerCode", TransId AS "TransId", OrderReference AS "OrderReference",
        LRNumber AS "LRNumber", to_char(LRDate, 'DD/MM/YYYY') AS "LRDate",
        DiscountAmount AS "DiscountAmount", TotalVAT AS "TotalVAT", ROD AS "ROD",
        BillAmount AS "BillAmount", AdditionalInformation AS "AdditionalInformation",
        to_char(DueDate, 'DD/MM/YYYY') AS "DueDate")))
    FROM BillHeader
    WHERE BillDate = "BDate"::date AND BillSeries = "BSeries" AND BillNumber = "BNumber" AND StoreCode = "SCode"
$$;

CREATE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS xml LANGUAGE sql STABLE AS $$
    SELECT XMLELEMENT(NAME "BillInfo", XMLAGG(XMLELEMENT(NAME "Product", XMLATTRIBUTES(
        SNo AS "SNo", IsBilledItem AS "IsBilledItem", ProductCode AS "ProductCode",
        ProductFullName AS "ProductFullName", UnitDescription AS "UnitDescription",
        Quantity AS "Quantity", MRP AS "MRP", Rate AS "Rate", PDiscountPer AS "PDiscountPer",
        PDiscountAmt AS "PDiscountAmt", Discount AS "Discount", Tax AS "Tax",
        TaxAmount AS "TaxAmount", TransactionAmount AS "TransactionAmount")) ORDER BY LineNumber))
    FROM BillDetail
    WHERE BillDate = "BDate"::date AND BillSeries = "BSeries" AND BillNumber = "BNumber" AND StoreCode = "SCode"
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(Code integer)
RETURNS xml LANGUAGE sql STABLE AS $$
    SELECT XMLELEMENT(NAME "StoreDetails", XMLELEMENT(NAME "Store", XMLATTRIBUTES(
        StoreName AS "StoreName", StoreBrandName AS "StoreBrandName", Address1 AS "Address1",
        Address2 AS "Address2", Address3 AS "Address3", CityName AS "CityName",
        Pincode AS "Pincode", LandLine AS "LandLine", Fax AS "Fax", Email AS "Email",
        TINNumber AS "TINNumber", CSTNumber AS "CSTNumber", Precision AS "Precision")))
    FROM Store WHERE StoreCode = Code
$$;

-- The printer passes the customer code as the text that the bill's XML holds.
CREATE FUNCTION ssp_GetCustomerDetails4PrintOut(Code text)
RETURNS xml LANGUAGE sql STABLE AS $$
    SELECT XMLELEMENT(NAME "CustomerDetails", XMLELEMENT(NAME "Customer", XMLATTRIBUTES(
        CustomerName AS "CustomerName", CAAddress1 AS "CAAddress1", CAAddress2 AS "CAAddress2",
        CAAddress3 AS "CAAddress3", CACityName AS "CACityName", CAPinCode AS "CAPinCode",
        TINNumber AS "TINNumber", CSTNumber AS "CSTNumber")))
    FROM Customer WHERE CustomerCode = Code::integer
$$;

-- The tax of the bill's billed lines, summed per tax rate.
CREATE FUNCTION ssp_GetTaxBreakup4WSBillPrint("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS TABLE ("Description" text, "TaxAmount" numeric) LANGUAGE sql STABLE AS $$
    SELECT 'VAT @ ' || Tax || '%', sum(TaxAmount)
    FROM BillDetail
    WHERE BillDate = "BDate"::date AND BillSeries = "BSeries" AND BillNumber = "BNumber" AND StoreCode = "SCode"
        AND IsBilledItem
    GROUP BY Tax ORDER BY Tax
$$;
