-- The tables that the slip prints read, and the two stored procedures, for PostgreSQL.
-- Loading it again drops and recreates them.
DROP TABLE IF EXISTS Cities, Stores, StoreOptions, Suppliers, GRNHeader, GRNDetail,
    TempGRNHeader, TempGRNDetail, PRRequestHeader, PRPlanMaster CASCADE;

CREATE TABLE Cities (
    CityCode integer PRIMARY KEY,
    CityName varchar(50) NOT NULL
);

CREATE TABLE Stores (
    StoreCode integer PRIMARY KEY,
    StoreName varchar(100) NOT NULL,
    StoreBrandName varchar(100) NOT NULL DEFAULT '',
    StoreBrandName1 varchar(100) NOT NULL DEFAULT '',
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    City integer NOT NULL DEFAULT 0,            -- 0: no city
    Pincode varchar(10) NOT NULL DEFAULT '',
    LandLine varchar(30) NOT NULL DEFAULT '',
    TINNumber varchar(30) NOT NULL DEFAULT '',
    Precision integer NOT NULL DEFAULT 2         -- decimals of quantity and amount totals
);

CREATE TABLE StoreOptions (
    StoreCode integer NOT NULL REFERENCES Stores,
    ParamKey varchar(100) NOT NULL,
    ParamValue varchar(500) NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey)
);

CREATE TABLE Suppliers (
    SupplierCode varchar(20) PRIMARY KEY,
    SupplierName varchar(100) NOT NULL,
    SPAddress1 varchar(100) NOT NULL DEFAULT '',
    SPAddress2 varchar(100) NOT NULL DEFAULT '',
    SPAddress3 varchar(100) NOT NULL DEFAULT '',
    SPCity integer NOT NULL DEFAULT 0,           -- 0: no city
    SPPinCode varchar(10) NOT NULL DEFAULT '',
    SPLandLine varchar(30) NOT NULL DEFAULT '',
    TDTINNumber varchar(30) NOT NULL DEFAULT ''
);

-- Posted goods receipts (TransID 3) and purchase returns (TransID 4).
CREATE TABLE GRNHeader (
    StoreCode integer NOT NULL REFERENCES Stores,
    GRNDate date NOT NULL,
    GRNSeries varchar(10) NOT NULL,
    GRNNumber integer NOT NULL,
    TransID integer NOT NULL,
    SupplierCode varchar(20) NOT NULL REFERENCES Suppliers,
    GRNTime time,
    UserName varchar(50) NOT NULL DEFAULT '',
    InvoiceNumber varchar(30) NOT NULL DEFAULT '',
    InvoiceDate date,
    POSeries varchar(10) NOT NULL DEFAULT '',
    PONumber varchar(10) NOT NULL DEFAULT '',    -- '': no purchase order
    PODate date,
    DueDate date,
    GrossAmount numeric(14,2) NOT NULL DEFAULT 0,
    NetTax numeric(14,2) NOT NULL DEFAULT 0,
    NetAmount numeric(14,2) NOT NULL DEFAULT 0,
    InvoiceAmount numeric(14,2) NOT NULL DEFAULT 0,
    OtherDebits numeric(14,2) NOT NULL DEFAULT 0,
    OtherCredits numeric(14,2) NOT NULL DEFAULT 0,
    TotalItems integer NOT NULL DEFAULT 0,
    Remarks varchar(500) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, GRNDate, GRNSeries, GRNNumber)
);

CREATE TABLE GRNDetail (
    StoreCode integer NOT NULL,
    GRNDate date NOT NULL,
    GRNSeries varchar(10) NOT NULL,
    GRNNumber integer NOT NULL,
    SNo integer NOT NULL,
    ProductName varchar(100) NOT NULL,
    SizeName varchar(30) NOT NULL DEFAULT '',
    StockReceived numeric(12,3) NOT NULL DEFAULT 0,     -- bottles received
    StockReceivedNew numeric(12,3) NOT NULL DEFAULT 0,  -- cases
    StockReceived4PR numeric(12,3) NOT NULL DEFAULT 0,  -- bottles returned
    MRP numeric(14,2) NOT NULL DEFAULT 0,
    BaseMRP numeric(14,2) NOT NULL DEFAULT 0,
    PPrice numeric(14,2) NOT NULL DEFAULT 0,
    PTax numeric(14,2) NOT NULL DEFAULT 0,
    BaseValue numeric(14,2) NOT NULL DEFAULT 0,
    TotalTax numeric(14,2) NOT NULL DEFAULT 0,
    TotalAmount numeric(14,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, GRNDate, GRNSeries, GRNNumber, SNo),
    FOREIGN KEY (StoreCode, GRNDate, GRNSeries, GRNNumber) REFERENCES GRNHeader
);

-- Temporary goods receipts (TransID 37), not yet posted.
CREATE TABLE TempGRNHeader (LIKE GRNHeader INCLUDING ALL);
CREATE TABLE TempGRNDetail (LIKE GRNDetail INCLUDING ALL,
    FOREIGN KEY (StoreCode, GRNDate, GRNSeries, GRNNumber) REFERENCES TempGRNHeader);

CREATE TABLE PRPlanMaster (
    PRPlanCode integer PRIMARY KEY,
    PRPlanName varchar(100) NOT NULL
);

-- The request behind a purchase return, with the return plan it follows.
CREATE TABLE PRRequestHeader (
    ReturnStoreCode integer NOT NULL,
    ReturnTerminalNumber integer NOT NULL,
    ReturnDate date NOT NULL,
    ReturnSeries varchar(10) NOT NULL,
    ReturnNumber integer NOT NULL,
    RequestDate date NOT NULL,
    PRPlanCode integer NOT NULL REFERENCES PRPlanMaster,
    PRIMARY KEY (ReturnStoreCode, ReturnTerminalNumber, ReturnDate, ReturnSeries, ReturnNumber)
);

-- <SupplierDetails><Supplier .../></SupplierDetails>; an unknown code raises an error.
CREATE OR REPLACE FUNCTION ssp_GetSupplierDetails4PrintOut(p_SupplierCode text) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
               s.SupplierName AS "SupplierName", s.SPAddress1 AS "SPAddress1", s.SPAddress2 AS "SPAddress2",
               s.SPAddress3 AS "SPAddress3", s.SPCity AS "SPCity", COALESCE(c.CityName, '') AS "SPCityName",
               s.SPPinCode AS "SPPinCode", s.SPLandLine AS "SPLandLine", s.TDTINNumber AS "TDTINNumber")))
      INTO result
      FROM Suppliers s LEFT JOIN Cities c ON c.CityCode = s.SPCity
     WHERE s.SupplierCode = p_SupplierCode;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Unknown supplier code %', p_SupplierCode;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;

-- <StoreDetails><Store .../></StoreDetails>; an unknown code raises an error.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode integer) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
               s.StoreName AS "StoreName", s.StoreBrandName AS "StoreBrandName", s.StoreBrandName1 AS "StoreBrandName1",
               s.Address1 AS "Address1", s.Address2 AS "Address2", s.Address3 AS "Address3", s.City AS "City",
               COALESCE(c.CityName, '') AS "CityName", s.Pincode AS "Pincode", s.LandLine AS "LandLine",
               s.TINNumber AS "TINNumber")))
      INTO result
      FROM Stores s LEFT JOIN Cities c ON c.CityCode = s.City
     WHERE s.StoreCode = p_StoreCode;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Unknown store code %', p_StoreCode;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;
