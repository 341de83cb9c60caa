-- Fennoren's PostgreSQL schema: the records and the purchase orders that the PO print reads,
-- and the two procedures that give a purchase order as XML text.

CREATE TABLE City (
    CityCode integer PRIMARY KEY,
    CityName text NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    Address1 text,
    Address2 text,
    Address3 text,
    City integer NOT NULL DEFAULT 0,          -- a CityCode, 0 for none
    Pincode text,
    LandLine text,
    Fax text,
    CSTNumber text,
    TINNumber text
);

CREATE TABLE Supplier (
    SupplierCode text PRIMARY KEY,
    SupplierName text NOT NULL,
    SPAddress1 text,
    SPAddress2 text,
    SPAddress3 text,
    SPCity integer NOT NULL DEFAULT 0,        -- a CityCode, 0 for none
    SPPinCode text,
    TDTINNumber text,
    TDCSTNumber text
);

CREATE TABLE POHeader (
    StoreCode integer NOT NULL,
    POSeries text NOT NULL,
    PONumber integer NOT NULL,
    PODate date NOT NULL,
    IsPending boolean NOT NULL DEFAULT false,
    SupplierCode text NOT NULL DEFAULT '0',   -- '0' for none
    TotalVat numeric(14, 2),
    PRIMARY KEY (StoreCode, POSeries, PONumber)
);

CREATE TABLE PODetail (
    StoreCode integer NOT NULL,
    POSeries text NOT NULL,
    PONumber integer NOT NULL,
    LineNumber integer NOT NULL,
    EANCode text,
    ProductName text NOT NULL,
    StockOrdered numeric(14, 3) NOT NULL,
    UnitDescription text,
    PurchasePrice numeric(14, 2),
    TotalPrice numeric(14, 2),
    TaxDescription text NOT NULL,
    Vat numeric(14, 2),
    NetAmount numeric(14, 2),
    PRIMARY KEY (StoreCode, POSeries, PONumber, LineNumber),
    FOREIGN KEY (StoreCode, POSeries, PONumber) REFERENCES POHeader
);

-- The header of the purchase order that matches all five values, as
-- <POCopy><PO PODate POSeries PONumber SupplierCode TotalVat/></POCopy>, or a message when none
-- does. p_NullAmount is written for an amount that the row holds empty.
CREATE FUNCTION ssp_POCopyHeaderXML(p_PODate date, p_POSeries text, p_PONumber integer,
                                    p_SCode integer, p_Status boolean, p_NullAmount text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "POCopy", xmlelement(name "PO", xmlattributes(
                    h.PODate AS "PODate", h.POSeries AS "POSeries", h.PONumber AS "PONumber",
                    h.SupplierCode AS "SupplierCode",
                    coalesce(h.TotalVat::text, p_NullAmount) AS "TotalVat")))::text
           FROM POHeader h
          WHERE h.StoreCode = p_SCode AND h.POSeries = p_POSeries AND h.PONumber = p_PONumber
            AND h.PODate = p_PODate AND h.IsPending = p_Status),
        format('No purchase order %s%s of store %s dated %s (pending: %s) was found',
               p_POSeries, p_PONumber, p_SCode, p_PODate, p_Status));
$$;

-- The lines of the same purchase order in line order, as <PODetails><PODetail .../>...</PODetails>,
-- or a message when it is not found or has no lines.
CREATE FUNCTION ssp_POCopyDetailXML(p_PODate date, p_POSeries text, p_PONumber integer,
                                    p_SCode integer, p_Status boolean, p_NullAmount text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN count(*) = 0 THEN
               format('No lines of purchase order %s%s of store %s dated %s (pending: %s) were found',
                      p_POSeries, p_PONumber, p_SCode, p_PODate, p_Status)
           ELSE
               xmlelement(name "PODetails", xmlagg(xmlelement(name "PODetail", xmlattributes(
                   d.EANCode AS "EANCode", d.ProductName AS "ProductName",
                   d.StockOrdered AS "StockOrdered", d.UnitDescription AS "UnitDescription",
                   coalesce(d.PurchasePrice::text, p_NullAmount) AS "PurchasePrice",
                   coalesce(d.TotalPrice::text, p_NullAmount) AS "TotalPrice",
                   d.TaxDescription AS "TaxDescription",
                   coalesce(d.Vat::text, p_NullAmount) AS "Vat",
                   coalesce(d.NetAmount::text, p_NullAmount) AS "NetAmount"))
                   ORDER BY d.LineNumber))::text
           END
      FROM POHeader h
      JOIN PODetail d ON d.StoreCode = h.StoreCode AND d.POSeries = h.POSeries AND d.PONumber = h.PONumber
     WHERE h.StoreCode = p_SCode AND h.POSeries = p_POSeries AND h.PONumber = p_PONumber
       AND h.PODate = p_PODate AND h.IsPending = p_Status;
$$;
