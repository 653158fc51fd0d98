-- Tables and procedures behind the GRN tax-invoice print. Loaded anew by db/start.
SET client_min_messages = warning;
DROP SCHEMA IF EXISTS public CASCADE;
CREATE SCHEMA public;

CREATE TABLE Setup (
    ClientName text NOT NULL
);

-- A store whose brand is not set (NULL) has no StoreBrandName in its print-out details.
CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text,
    Address1 text NOT NULL DEFAULT '',
    Address2 text NOT NULL DEFAULT '',
    Address3 text NOT NULL DEFAULT '',
    CityName text NOT NULL DEFAULT '',
    Pincode text NOT NULL DEFAULT '',
    LandLine text NOT NULL DEFAULT '',
    GSTNumber text NOT NULL DEFAULT '',
    CIN text NOT NULL DEFAULT '',
    Email text NOT NULL DEFAULT '',
    StateName text NOT NULL DEFAULT '',
    GSTStateCode text NOT NULL DEFAULT '',
    ContactPerson text NOT NULL DEFAULT '',
    CPEmailID text NOT NULL DEFAULT '',
    CPMobile text NOT NULL DEFAULT '',
    Precision integer NOT NULL DEFAULT 2
);

CREATE TABLE StoreOption (
    StoreCode integer NOT NULL REFERENCES Store,
    ParamKey text NOT NULL,
    OptionValue text NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey)
);

CREATE TABLE Supplier (
    SupplierCode integer PRIMARY KEY,
    SupplierName text NOT NULL,
    SPAddress1 text NOT NULL DEFAULT '',
    SPAddress2 text NOT NULL DEFAULT '',
    SPAddress3 text NOT NULL DEFAULT '',
    SPCityName text NOT NULL DEFAULT '',
    SPPinCode text NOT NULL DEFAULT '',
    GSTNumber text NOT NULL DEFAULT '',
    CIN text NOT NULL DEFAULT '',
    SPEmail text NOT NULL DEFAULT '',
    SPStateName text NOT NULL DEFAULT '',
    GSTStateCode text NOT NULL DEFAULT '',
    PANNumber text NOT NULL DEFAULT ''
);

CREATE TABLE Tax (
    TaxCode integer PRIMARY KEY,
    Description text NOT NULL,
    EffectiveTaxPer numeric(5, 2) NOT NULL
);

-- A goods receipt; IsTemp marks a temporary GRN. The supplier and GSTIN fields hold what was
-- saved on the receipt: an empty one prints the supplier or store master's value instead.
CREATE TABLE GRNHeader (
    TransId serial PRIMARY KEY,
    IsTemp boolean NOT NULL DEFAULT false,
    StoreCode integer NOT NULL REFERENCES Store,
    GRNDate date NOT NULL,
    GRNSeries text NOT NULL,
    GRNNumber integer NOT NULL,
    SupplierCode integer NOT NULL REFERENCES Supplier,
    SupplierName text NOT NULL DEFAULT '',
    Address1 text NOT NULL DEFAULT '',
    Address2 text NOT NULL DEFAULT '',
    Address3 text NOT NULL DEFAULT '',
    CityName text NOT NULL DEFAULT '',
    Pincode text NOT NULL DEFAULT '',
    GSTNumber text NOT NULL DEFAULT '',
    StoreGSTIN text NOT NULL DEFAULT '',
    TransactionValidity integer NOT NULL DEFAULT 0,
    AdditionalInformation text NOT NULL DEFAULT '',
    TaxType integer NOT NULL DEFAULT 1,
    NetAmount numeric(14, 2) NOT NULL DEFAULT 0,
    UNIQUE (IsTemp, StoreCode, GRNDate, GRNSeries, GRNNumber)
);

CREATE TABLE GRNDetail (
    TransId integer NOT NULL REFERENCES GRNHeader ON DELETE CASCADE,
    SNo integer NOT NULL,
    ProductName text NOT NULL,
    HSNCode text NOT NULL DEFAULT '',
    TaxCode integer NOT NULL REFERENCES Tax,
    BatchDescription text NOT NULL DEFAULT '',
    MfgDate date,
    ExpiryDate date,
    UnitPrice numeric(14, 2) NOT NULL,
    UnitDesc text NOT NULL DEFAULT '',
    StockReceived numeric(14, 3) NOT NULL,
    FreeQty numeric(14, 3) NOT NULL DEFAULT 0,
    ConfigColName text NOT NULL DEFAULT '',
    PRIMARY KEY (TransId, SNo)
);

-- Each GRN line with its taxable value and its tax.
CREATE VIEW GRNLineValue AS
    SELECT d.*, t.Description, t.EffectiveTaxPer,
           round(d.UnitPrice * d.StockReceived, 2) AS BaseValue,
           round(round(d.UnitPrice * d.StockReceived, 2) * t.EffectiveTaxPer / 100, 2) AS TotalTax
    FROM GRNDetail d JOIN Tax t ON t.TaxCode = d.TaxCode;

CREATE FUNCTION InvoiceCopyTransId(pTemp boolean, pDate date, pSeries text, pNumber integer, pStore integer)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE
    id integer;
BEGIN
    SELECT h.TransId INTO id FROM GRNHeader h
    WHERE h.IsTemp = pTemp AND h.GRNDate = pDate AND h.GRNSeries = pSeries AND h.GRNNumber = pNumber AND h.StoreCode = pStore;
    IF id IS NULL THEN
        RAISE EXCEPTION 'GRN %-% dated % not found for store %', pSeries, pNumber, pDate, pStore;
    END IF;
    RETURN id;
END $$;

CREATE FUNCTION InvoiceCopyHeaderXML(pTransId integer) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "InvoiceCopy", xmlelement(name "Header", xmlforest(
        h.StoreGSTIN AS "StoreGSTIN", h.SupplierCode AS "SupplierCode", h.SupplierName AS "SupplierName",
        h.Address1 AS "Address1", h.Address2 AS "Address2", h.Address3 AS "Address3",
        h.CityName AS "CityName", h.Pincode AS "Pincode", h.GSTNumber AS "GSTNumber",
        h.TransactionValidity AS "TransactionValidity", h.TransId AS "TransId", h.GRNNumber AS "GRNNumber",
        to_char(h.GRNDate, 'DD/MM/YYYY') AS "GRNDate", h.AdditionalInformation AS "AdditionalInformation",
        h.TaxType AS "TaxType", h.NetAmount AS "NetAmount")))::text
    FROM GRNHeader h WHERE h.TransId = pTransId
$$;

CREATE FUNCTION InvoiceCopyDetailXML(pTransId integer) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "InvoiceDetails", xmlagg(xmlelement(name "InvoiceDetail", xmlforest(
        v.SNo AS "SNo", v.ProductName AS "ProductName", v.HSNCode AS "HSNCode",
        trim_scale(v.EffectiveTaxPer) AS "EffectiveTaxPer", v.BatchDescription AS "BatchDescription",
        coalesce(to_char(v.MfgDate, 'DD/MM/YYYY'), '') AS "MfgDate",
        coalesce(to_char(v.ExpiryDate, 'DD/MM/YYYY'), '') AS "ExpiryDateNew",
        v.UnitPrice AS "UnitPrice", v.UnitDesc AS "UnitDesc", trim_scale(v.StockReceived) AS "StockReceivedNew",
        trim_scale(v.FreeQty) AS "FreeQty", v.TotalTax AS "TotalTax", v.BaseValue AS "BaseValue",
        v.ConfigColName AS "ConfigColName")) ORDER BY v.SNo))::text
    FROM GRNLineValue v WHERE v.TransId = pTransId
$$;

CREATE FUNCTION ssp_InvoiceCopyHeaderXML(gDate date, gSeries text, gNumber integer, SCode integer)
RETURNS text LANGUAGE sql AS $$
    SELECT InvoiceCopyHeaderXML(InvoiceCopyTransId(false, gDate, gSeries, gNumber, SCode))
$$;

CREATE FUNCTION ssp_InvoiceCopyTempHeaderXML(gDate date, gSeries text, gNumber integer, SCode integer)
RETURNS text LANGUAGE sql AS $$
    SELECT InvoiceCopyHeaderXML(InvoiceCopyTransId(true, gDate, gSeries, gNumber, SCode))
$$;

CREATE FUNCTION ssp_InvoiceCopyDetailXML(gDate date, gSeries text, gNumber integer, SCode integer)
RETURNS text LANGUAGE sql AS $$
    SELECT InvoiceCopyDetailXML(InvoiceCopyTransId(false, gDate, gSeries, gNumber, SCode))
$$;

CREATE FUNCTION ssp_InvoiceCopyTempDetailXML(gDate date, gSeries text, gNumber integer, SCode integer)
RETURNS text LANGUAGE sql AS $$
    SELECT InvoiceCopyDetailXML(InvoiceCopyTransId(true, gDate, gSeries, gNumber, SCode))
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(pStoreCode integer) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        s.StoreBrandName AS "StoreBrandName", s.StoreName AS "StoreName", s.Address1 AS "Address1",
        s.Address2 AS "Address2", s.Address3 AS "Address3", s.CityName AS "CityName", s.Pincode AS "Pincode",
        s.LandLine AS "LandLine", s.GSTNumber AS "GSTNumber", s.CIN AS "CIN", s.Email AS "Email",
        s.StateName AS "StateName", s.GSTStateCode AS "GSTStateCode", s.ContactPerson AS "ContactPerson",
        s.CPEmailID AS "CPEmailID", s.CPMobile AS "CPMobile")))::text
    FROM Store s WHERE s.StoreCode = pStoreCode
$$;

CREATE FUNCTION ssp_GetSupplierDetails4PrintOut(pSupplierCode integer) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
        s.SupplierName AS "SupplierName", s.SPAddress1 AS "SPAddress1", s.SPAddress2 AS "SPAddress2",
        s.SPAddress3 AS "SPAddress3", s.SPCityName AS "SPCityName", s.SPPinCode AS "SPPinCode",
        s.GSTNumber AS "GSTNumber", s.CIN AS "CIN", s.SPEmail AS "SPEmail", s.SPStateName AS "SPStateName",
        s.GSTStateCode AS "GSTStateCode", s.PANNumber AS "PANNumber")))::text
    FROM Supplier s WHERE s.SupplierCode = pSupplierCode
$$;

-- Mode 2: the HSN-wise breakup, in a cursor named HSNDetail. Without Mode: one summary row per tax.
CREATE FUNCTION SSP_GetTaxBreakUp4Transaction(TransDate timestamp, TransSeries text, TransNumber integer,
    StoreCode integer, TerminalNumber integer, TransID integer, Mode integer DEFAULT NULL)
RETURNS SETOF refcursor LANGUAGE plpgsql AS $$
DECLARE
    breakup refcursor;
BEGIN
    IF Mode = 2 THEN
        breakup := 'HSNDetail';
        OPEN breakup FOR
            SELECT v.HSNCode AS "HSNCode", sum(v.BaseValue) AS "GrossAmount",
                   trim_scale(v.EffectiveTaxPer) AS "EffectiveTaxPer", sum(v.TotalTax) AS "TaxAmount"
            FROM GRNLineValue v WHERE v.TransId = SSP_GetTaxBreakUp4Transaction.TransID
            GROUP BY v.HSNCode, v.EffectiveTaxPer ORDER BY v.HSNCode, v.EffectiveTaxPer;
    ELSE
        breakup := 'TaxSummary';
        OPEN breakup FOR
            SELECT v.Description AS "Description", trim_scale(v.EffectiveTaxPer) AS "EffectiveTaxPer",
                   sum(v.TotalTax) AS "TotalTax"
            FROM GRNLineValue v WHERE v.TransId = SSP_GetTaxBreakUp4Transaction.TransID
            GROUP BY v.TaxCode, v.Description, v.EffectiveTaxPer ORDER BY v.EffectiveTaxPer, v.TaxCode;
    END IF;
    RETURN NEXT breakup;
END $$;
