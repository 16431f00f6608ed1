-- The tables and functions that the purchase-order print reads. PostgreSQL stands in for the
-- SQL Server that the code was written for. Load it into an empty database:
--   psql -d fennoren -f src/Database/Fennoren.sql

CREATE TABLE Setup (
    ClientName varchar(100) NOT NULL
);

CREATE TABLE City (
    CityCode integer PRIMARY KEY,
    CityName varchar(50) NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreBrandName varchar(100) NOT NULL,
    StoreAbbrevation varchar(10) NOT NULL,
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    City integer NOT NULL DEFAULT 0, -- a CityCode, 0 for none
    Pincode varchar(10) NOT NULL DEFAULT '',
    LandLine varchar(20) NOT NULL DEFAULT '',
    TINNumber varchar(20) NOT NULL DEFAULT '',
    CSTNumber varchar(20) NOT NULL DEFAULT '',
    DLNumber varchar(20) NOT NULL DEFAULT ''
);

-- Option 7/4: 1 prints the MRP column on a purchase order, 0 or no row leaves it out.
CREATE TABLE StoreOption (
    StoreCode integer NOT NULL,
    OptionGroup integer NOT NULL,
    OptionNumber integer NOT NULL,
    OptionValue varchar(50) NOT NULL,
    PRIMARY KEY (StoreCode, OptionGroup, OptionNumber)
);

CREATE TABLE Supplier (
    SupplierCode integer PRIMARY KEY,
    SupplierName varchar(100) NOT NULL,
    SPAddress1 varchar(100) NOT NULL DEFAULT '',
    SPAddress2 varchar(100) NOT NULL DEFAULT '',
    SPAddress3 varchar(100) NOT NULL DEFAULT '',
    SPCity integer NOT NULL DEFAULT 0, -- a CityCode, 0 for none
    SPPinCode varchar(10) NOT NULL DEFAULT '',
    SPLandLine varchar(20) NOT NULL DEFAULT '',
    SPMobile varchar(20) NOT NULL DEFAULT '',
    TDTINNumber varchar(20) NOT NULL DEFAULT '',
    TDCSTNumber varchar(20) NOT NULL DEFAULT '',
    TDDLNumber varchar(20) NOT NULL DEFAULT ''
);

CREATE TABLE POHeader (
    StoreCode integer NOT NULL,
    POSeries varchar(10) NOT NULL,
    PONumber integer NOT NULL,
    PODate date NOT NULL,
    IsPending boolean NOT NULL DEFAULT false, -- true until the order is approved
    SupplierCode integer NOT NULL,
    TransactionValidity smallint NOT NULL DEFAULT 0, -- 1 for a cancelled order
    TotalQty numeric(18, 2),
    SubTotal numeric(18, 2),
    TotalVat numeric(18, 2),
    TotalAmount numeric(18, 2),
    UserName varchar(50) NOT NULL DEFAULT '',
    ApprovedBy varchar(50) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, POSeries, PONumber)
);

CREATE TABLE POLine (
    StoreCode integer NOT NULL,
    POSeries varchar(10) NOT NULL,
    PONumber integer NOT NULL,
    SNo integer NOT NULL,
    ProductName varchar(100) NOT NULL,
    PurchaseUnit varchar(20) NOT NULL DEFAULT '',
    UnitDescription varchar(20) NOT NULL DEFAULT '',
    StockOrdered numeric(18, 2),
    FreeQty numeric(18, 2),
    DiscountPer numeric(18, 2),
    PurchasePrice numeric(18, 2),
    MRP numeric(18, 2),
    TaxDescription varchar(50) NOT NULL DEFAULT '',
    NetAmount numeric(18, 2),
    PRIMARY KEY (StoreCode, POSeries, PONumber, SNo),
    FOREIGN KEY (StoreCode, POSeries, PONumber) REFERENCES POHeader ON DELETE CASCADE
);

-- <StoreDetails><Store .../></StoreDetails> for the store, or an error text when there is none.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode text) RETURNS text LANGUAGE sql AS $$
    SELECT COALESCE((
        SELECT CAST(xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            s.StoreBrandName AS "StoreBrandName", s.StoreAbbrevation AS "StoreAbbrevation",
            s.Address1 AS "Address1", s.Address2 AS "Address2", s.Address3 AS "Address3",
            s.City AS "City", COALESCE(c.CityName, '') AS "CityName", s.Pincode AS "Pincode",
            s.LandLine AS "LandLine", s.TINNumber AS "TINNumber", s.CSTNumber AS "CSTNumber",
            s.DLNumber AS "DLNumber"))) AS text)
        FROM Store s LEFT JOIN City c ON c.CityCode = s.City
        WHERE CAST(s.StoreCode AS text) = p_StoreCode), 'No store has the code ' || p_StoreCode);
$$;

-- <SupplierDetails><Supplier .../></SupplierDetails> for the supplier, or an error text when
-- there is none.
CREATE FUNCTION ssp_GetSupplierDetails4PrintOut(p_SupplierCode text) RETURNS text LANGUAGE sql AS $$
    SELECT COALESCE((
        SELECT CAST(xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
            s.SupplierCode AS "SupplierCode", s.SupplierName AS "SupplierName",
            s.SPAddress1 AS "SPAddress1", s.SPAddress2 AS "SPAddress2", s.SPAddress3 AS "SPAddress3",
            s.SPCity AS "SPCity", COALESCE(c.CityName, '') AS "SPCityName", s.SPPinCode AS "SPPinCode",
            s.SPLandLine AS "SPLandLine", s.SPMobile AS "SPMobile", s.TDTINNumber AS "TDTINNumber",
            s.TDCSTNumber AS "TDCSTNumber", s.TDDLNumber AS "TDDLNumber"))) AS text)
        FROM Supplier s LEFT JOIN City c ON c.CityCode = s.SPCity
        WHERE CAST(s.SupplierCode AS text) = p_SupplierCode), 'No supplier has the code ' || p_SupplierCode);
$$;
