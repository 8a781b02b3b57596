-- The retail bill print's database (PostgreSQL): the tables behind a bill and the five routines that
-- IxraVo calls. A NULL column is left out of the XML; a routine that finds nothing gives error text.

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text,
    Address1 text,
    Address2 text,
    Address3 text,
    CityName text,
    Pincode text,
    LandLine text,
    GSTNumber text,
    DLNumber text
);

CREATE TABLE Customer (
    CustomerCode bigint PRIMARY KEY,
    CustomerName text NOT NULL,
    Mobile text
);

-- A bill is known by its store, date, series and number. SalesManDetails is "code:name".
CREATE TABLE Bill (
    StoreCode integer NOT NULL REFERENCES Store,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    TaxType integer NOT NULL,
    CustomerCode bigint,
    SalesManDetails text,
    SalesmanName text,
    UserName text,
    DiscountAmount numeric(12,2),
    OtherDiscountAmount numeric(12,2),
    SGST numeric(12,2),
    UTGST numeric(12,2),
    CGST numeric(12,2),
    BillAmount numeric(12,2) NOT NULL,
    BalancePaid numeric(12,2),
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

-- The bill's lines in SNo order; a line that is not a billed item belongs to the billed item before it.
-- Discount and LocalSalesTax are texts as entered, such as '10%'.
CREATE TABLE BillLine (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    SNo integer NOT NULL,
    IsBilledItem boolean NOT NULL DEFAULT true,
    EANCode text NOT NULL DEFAULT '',
    HSNCode text NOT NULL DEFAULT '',
    ProductName text NOT NULL,
    Article text NOT NULL DEFAULT '',
    Size text NOT NULL DEFAULT '',
    Quantity integer NOT NULL,
    MRP numeric(12,2) NOT NULL,
    Discount text NOT NULL DEFAULT '0',
    PDiscountAmt numeric(12,2) NOT NULL DEFAULT 0,
    GrossAmount numeric(12,2) NOT NULL,
    CSTValue numeric(12,2) NOT NULL DEFAULT 0,
    LSTValue numeric(12,2) NOT NULL DEFAULT 0,
    LocalSalesTax text NOT NULL DEFAULT '0',
    TaxAmount numeric(12,2) NOT NULL DEFAULT 0,
    TransactionAmount numeric(12,2) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES Bill ON DELETE CASCADE
);

CREATE TABLE BillPayment (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    LineNo integer NOT NULL,
    PaymentMode text NOT NULL,
    ModeType text NOT NULL,
    Amount numeric(12,2) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, LineNo),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES Bill ON DELETE CASCADE
);

CREATE TABLE OptionGroup (
    OptionGroupCode integer PRIMARY KEY,
    OptionGroupDescription text NOT NULL
);

CREATE TABLE OptionParameter (
    ParameterKey text PRIMARY KEY,
    ParameterValue text
);

CREATE TABLE NumberSeries (
    SeriesName text PRIMARY KEY,
    LastNumber integer NOT NULL DEFAULT 0
);

CREATE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce((
        SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
            b.TaxType AS "TaxType", b.CustomerCode AS "CustomerCode", c.CustomerName AS "CustomerName",
            c.Mobile AS "CAMobile", b.SalesManDetails AS "SalesManDetails", b.SalesmanName AS "SalesmanName",
            b.UserName AS "UserName", b.DiscountAmount AS "DiscountAmount",
            b.OtherDiscountAmount AS "OtherDiscountAmount", b.SGST AS "SGST", b.UTGST AS "UTGST",
            b.CGST AS "CGST", b.BillAmount AS "BillAmount", b.BalancePaid AS "BalancePaid")))::text
        FROM Bill b LEFT JOIN Customer c ON c.CustomerCode = b.CustomerCode
        WHERE b.StoreCode = "SCode" AND b.BillDate = "BDate"::date AND b.BillSeries = "BSeries"
          AND b.BillNumber = "BNumber"), 'Bill not found')
$$;

CREATE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN count(*) = 0 THEN 'Bill lines not found'
        ELSE xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
            l.SNo AS "SNo", l.IsBilledItem AS "IsBilledItem", l.EANCode AS "EANCode", l.HSNCode AS "HSNCode",
            l.ProductName AS "ProductName", l.Article AS "Article", l.Size AS "Size", l.Quantity AS "Quantity",
            l.MRP AS "MRP", l.Discount AS "Discount", l.PDiscountAmt AS "PDiscountAmt",
            l.GrossAmount AS "GrossAmount", l.CSTValue AS "CSTValue", l.LSTValue AS "LSTValue",
            l.LocalSalesTax AS "LocalSalesTax", l.TaxAmount AS "TaxAmount",
            l.TransactionAmount AS "TransactionAmount")) ORDER BY l.SNo))::text END
    FROM BillLine l
    WHERE l.StoreCode = "SCode" AND l.BillDate = "BDate"::date AND l.BillSeries = "BSeries"
      AND l.BillNumber = "BNumber"
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut("SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            s.StoreName AS "StoreName", s.StoreBrandName AS "StoreBrandName", s.Address1 AS "Address1",
            s.Address2 AS "Address2", s.Address3 AS "Address3", s.CityName AS "CityName",
            s.Pincode AS "Pincode", s.LandLine AS "LandLine", s.GSTNumber AS "GSTNumber",
            s.DLNumber AS "DLNumber")))::text
        FROM Store s WHERE s.StoreCode = "SCode"), 'Store not found')
$$;

CREATE FUNCTION ssp_GetCustomerDetails4PrintOut("CCode" text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce((
        SELECT xmlelement(name "CustomerDetails", xmlelement(name "Customer", xmlattributes(
            c.CustomerCode AS "CustomerCode", c.CustomerName AS "CustomerName", c.Mobile AS "Mobile")))::text
        FROM Customer c WHERE c.CustomerCode::text = "CCode"), 'Customer not found')
$$;

CREATE FUNCTION ssp_GetBillPaymentDetail("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS TABLE ("PaymentMode" text, "ModeType" text, "Amount" numeric) LANGUAGE sql STABLE AS $$
    SELECT p.PaymentMode, p.ModeType, p.Amount FROM BillPayment p
    WHERE p.StoreCode = "SCode" AND p.BillDate = "BDate"::date AND p.BillSeries = "BSeries"
      AND p.BillNumber = "BNumber"
    ORDER BY p.LineNo
$$;
