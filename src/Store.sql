-- The store database that the print reads: stores, their options, internal sales bills and the
-- four procedures, as PostgreSQL functions. Loading it again keeps the data and replaces the
-- functions.

CREATE TABLE IF NOT EXISTS Stores (
    StoreCode      integer PRIMARY KEY,
    StoreBrandName text NOT NULL DEFAULT '',
    TINNumber      text,
    CSTNumber      text,
    LandLine       text,
    Fax            text,
    Email          text,
    Address1       text,
    Address2       text,
    Address3       text,
    CityName       text,
    Pincode        text
);

CREATE TABLE IF NOT EXISTS StoreOptions (
    StoreCode   integer NOT NULL REFERENCES Stores,
    ParamKey    text NOT NULL,
    OptionValue text NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey)
);

CREATE TABLE IF NOT EXISTS BillHeader (
    StoreCode      integer NOT NULL REFERENCES Stores,
    BillDate       date NOT NULL,
    BillSeries     text NOT NULL,
    BillNumber     integer NOT NULL,
    CustomerCode   integer NOT NULL,
    Transport      text,
    LRNumber       text,
    LRDate         date,
    BillAmount     numeric(14, 2) NOT NULL,
    DiscountAmount numeric(14, 2) NOT NULL DEFAULT 0,
    TotalQuantity  numeric(14, 3) NOT NULL DEFAULT 0,
    TotalVAT       numeric(14, 2) NOT NULL DEFAULT 0,
    ROD            numeric(14, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

-- GrossWithoutBDiscount is the line's amount before the bill discount and before tax.
CREATE TABLE IF NOT EXISTS BillDetail (
    StoreCode             integer NOT NULL,
    BillDate              date NOT NULL,
    BillSeries            text NOT NULL,
    BillNumber            integer NOT NULL,
    SNo                   integer NOT NULL,
    ProductName           text NOT NULL,
    BatchDescription      text,
    ExpiryDate            date,
    Quantity              numeric(14, 3) NOT NULL,
    FreeQty               numeric(14, 3) NOT NULL DEFAULT 0,
    ItemCost              numeric(14, 4) NOT NULL,
    MRP                   numeric(14, 4) NOT NULL DEFAULT 0,
    PDiscountPer          numeric(6, 2) NOT NULL DEFAULT 0,
    PDiscountAmt          numeric(14, 4) NOT NULL DEFAULT 0,
    TaxPercentage         numeric(6, 2) NOT NULL DEFAULT 0,
    TaxAmount             numeric(14, 4) NOT NULL DEFAULT 0,
    GrossWithoutBDiscount numeric(14, 4) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES BillHeader ON DELETE CASCADE
);

CREATE OR REPLACE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE plpgsql AS $$
DECLARE
    Result xml;
BEGIN
    SELECT xmlelement(name "BillInfo", xmlelement(name "billheader", xmlforest(
               h.CustomerCode AS "CustomerCode",
               to_char(h.BillDate, 'DD/MM/YYYY') AS "BillDate",
               coalesce(h.Transport, '') AS "Transport",
               coalesce(h.LRNumber, '') AS "LRNumber",
               coalesce(to_char(h.LRDate, 'DD/MM/YYYY'), '') AS "LRDate",
               h.BillAmount AS "BillAmount",
               h.DiscountAmount AS "DiscountAmount",
               h.TotalQuantity AS "TotalQuantity",
               h.TotalVAT AS "TotalVAT",
               h.ROD AS "ROD")))
      INTO Result
      FROM BillHeader h
     WHERE h.StoreCode = "SCode" AND h.BillDate = "BDate"::date AND h.BillSeries = "BSeries" AND h.BillNumber = "BNumber";
    IF Result IS NULL THEN
        RAISE EXCEPTION 'Bill not found';
    END IF;
    RETURN Result::text;
END $$;

CREATE OR REPLACE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer, "Precision" integer, "Precision4Qty" integer)
RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlforest(
               d.SNo AS "SNo",
               coalesce(d.BatchDescription, '') AS "BatchDescription",
               coalesce(to_char(d.ExpiryDate, 'MM/YYYY'), '') AS "ExpiryDate",
               round(d.Quantity, "Precision4Qty") AS "Quantity",
               d.ProductName AS "ProductName",
               round(d.FreeQty, "Precision4Qty") AS "FreeQty",
               round(d.ItemCost, "Precision") AS "ItemCost",
               round(d.MRP, "Precision") AS "MRP",
               d.PDiscountPer AS "PDiscountPer",
               round(d.PDiscountAmt, "Precision") AS "PDiscountAmt",
               d.TaxPercentage AS "TaxPercentage",
               round(d.TaxAmount, "Precision") AS "TaxAmount",
               round(d.GrossWithoutBDiscount, "Precision") AS "GrossWithoutBDiscount")) ORDER BY d.SNo))::text
      FROM BillDetail d
     WHERE d.StoreCode = "SCode" AND d.BillDate = "BDate"::date AND d.BillSeries = "BSeries" AND d.BillNumber = "BNumber"
$$;

CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut("SCode" integer)
RETURNS text LANGUAGE plpgsql AS $$
DECLARE
    Result xml;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlforest(
               coalesce(s.TINNumber, '') AS "TINNumber",
               coalesce(s.CSTNumber, '') AS "CSTNumber",
               coalesce(s.LandLine, '') AS "LandLine",
               coalesce(s.Fax, '') AS "Fax",
               coalesce(s.Email, '') AS "Email",
               s.StoreBrandName AS "StoreBrandName",
               coalesce(s.Address1, '') AS "Address1",
               coalesce(s.Address2, '') AS "Address2",
               coalesce(s.Address3, '') AS "Address3",
               coalesce(s.CityName, '') AS "CityName",
               coalesce(s.Pincode, '') AS "Pincode")))
      INTO Result
      FROM Stores s
     WHERE s.StoreCode = "SCode";
    IF Result IS NULL THEN
        RAISE EXCEPTION 'Store % not found', "SCode";
    END IF;
    RETURN Result::text;
END $$;

-- One row for each tax rate of the bill's lines: the taxable amount and the tax on it.
CREATE OR REPLACE FUNCTION ssp_GetTaxBreakup4WSBillPrint("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS TABLE ("Description" text, "GrossAmount" numeric, "TaxAmount" numeric) LANGUAGE sql AS $$
    SELECT 'VAT ' || d.TaxPercentage || '%', sum(d.GrossWithoutBDiscount), sum(d.TaxAmount)
      FROM BillDetail d
     WHERE d.StoreCode = "SCode" AND d.BillDate = "BDate"::date AND d.BillSeries = "BSeries" AND d.BillNumber = "BNumber"
     GROUP BY d.TaxPercentage
     ORDER BY d.TaxPercentage
$$;
