-- The bill's tables and the procedures that the print plug-in calls, for PostgreSQL, which stands
-- in here for SQL Server. Procedures the code calls as CommandType.StoredProcedure take their
-- arguments by name; the bill date comes as a timestamp.

CREATE TABLE IF NOT EXISTS Store (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text NOT NULL DEFAULT '',
    Address1 text NOT NULL DEFAULT '',
    Address2 text NOT NULL DEFAULT '',
    Address3 text NOT NULL DEFAULT '',
    CityName text NOT NULL DEFAULT '',
    Pincode text NOT NULL DEFAULT '',
    LandLine text NOT NULL DEFAULT '',
    Fax text NOT NULL DEFAULT '',
    DLNumber text NOT NULL DEFAULT '',
    TINNumber text NOT NULL DEFAULT '',
    CSTNumber text NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS StoreOption (
    StoreCode integer NOT NULL,
    ParamKey text NOT NULL,
    OptionValue text NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey)
);

-- The bill header. TransID 1 is a sale, 2 a sales return.
CREATE TABLE IF NOT EXISTS SaleInfo (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    TransID integer NOT NULL,
    CustomerCode text NOT NULL DEFAULT '',
    GrossAmount numeric(12,2) NOT NULL DEFAULT 0,
    DiscountAmount numeric(12,2) NOT NULL DEFAULT 0,
    TotalVAT numeric(12,2) NOT NULL DEFAULT 0,
    ROD numeric(12,2) NOT NULL DEFAULT 0,
    BillAmount numeric(12,2) NOT NULL DEFAULT 0,
    AdditionalInformation text NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

-- The bill lines; Tax is the line's VAT rate in percent.
CREATE TABLE IF NOT EXISTS SaleDetail (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    SNo integer NOT NULL,
    ProductName text NOT NULL,
    SaleUnit text NOT NULL DEFAULT '',
    BatchDescription text NOT NULL DEFAULT '',
    ExpDate date,
    Quantity numeric(12,3) NOT NULL,
    FreeQty numeric(12,3) NOT NULL DEFAULT 0,
    Tax numeric(5,2) NOT NULL DEFAULT 0,
    MRP numeric(12,2) NOT NULL DEFAULT 0,
    Price numeric(12,4) NOT NULL,
    DiscountAmount numeric(12,2) NOT NULL DEFAULT 0,
    TaxAmount numeric(12,2) NOT NULL DEFAULT 0,
    BillAmount numeric(12,2) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES SaleInfo ON DELETE CASCADE
);

-- <StoreDetails><Store .../></StoreDetails> for a store code; every attribute is present.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut("SCode" text) RETURNS text LANGUAGE plpgsql AS $$
DECLARE
    Result text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
               StoreName AS "StoreName", StoreBrandName AS "StoreBrandName", Address1 AS "Address1",
               Address2 AS "Address2", Address3 AS "Address3", CityName AS "CityName", Pincode AS "Pincode",
               LandLine AS "LandLine", Fax AS "Fax", DLNumber AS "DLNumber", TINNumber AS "TINNumber",
               CSTNumber AS "CSTNumber")))::text
      INTO Result FROM Store WHERE StoreCode::text = "SCode";
    IF Result IS NULL THEN
        RAISE EXCEPTION 'Store % not found', "SCode";
    END IF;
    RETURN Result;
END $$;

-- <BillInfo><BillHeader .../></BillInfo> for one bill.
CREATE OR REPLACE FUNCTION ssp_GetBillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
               CustomerCode AS "CustomerCode", GrossAmount AS "GrossAmount", DiscountAmount AS "DiscountAmount",
               TotalVAT AS "TotalVAT", ROD AS "ROD", BillAmount AS "BillAmount",
               AdditionalInformation AS "AdditionalInformation")))::text
      FROM SaleInfo
     WHERE StoreCode = "SCode" AND BillDate = "BDate"::date AND BillSeries = "BSeries" AND BillNumber = "BNumber"
$$;

-- <BillInfo><Product .../>...</BillInfo>, one Product per line, price and quantity rounded to the
-- store's precision.
CREATE OR REPLACE FUNCTION ssp_GetBillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer,
                                                       "PricePrecision" integer, "QtyPrecision" integer)
RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
               SNo AS "SNo", ProductName AS "ProductName", SaleUnit AS "SaleUnit", BatchDescription AS "BatchDescription",
               coalesce(to_char(ExpDate, 'MM/YY'), '') AS "ExpDate1", round(Quantity, "QtyPrecision") AS "Quantity",
               FreeQty AS "FreeQty", Tax AS "Tax", MRP AS "MRP", round(Price, "PricePrecision") AS "Price",
               BillAmount AS "BillAmount")) ORDER BY SNo))::text
      FROM SaleDetail
     WHERE StoreCode = "SCode" AND BillDate = "BDate"::date AND BillSeries = "BSeries" AND BillNumber = "BNumber"
$$;

-- One row per VAT rate of the bill.
CREATE OR REPLACE FUNCTION ssp_GetTaxBreakup4WSBillPrint("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS TABLE ("Description" text, "GrossAmount" numeric, "DiscountAmount" numeric, "TaxAmount" numeric, "NetAmount" numeric)
LANGUAGE sql AS $$
    SELECT 'VAT ' || Tax || '%', round(sum(Quantity * Price), 2), sum(DiscountAmount), sum(TaxAmount), sum(BillAmount)
      FROM SaleDetail
     WHERE StoreCode = "SCode" AND BillDate = "BDate"::date AND BillSeries = "BSeries" AND BillNumber = "BNumber"
     GROUP BY Tax
     ORDER BY Tax
$$;
