-- Database of the transfer-out print, for PostgreSQL.

CREATE TABLE Setup (
    ClientName varchar(100) NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName varchar(100) NOT NULL,
    StoreBrandName varchar(100) NOT NULL DEFAULT '',
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    LandLine varchar(30) NOT NULL DEFAULT '',
    TINNumber varchar(30) NOT NULL DEFAULT '',
    DLNumber varchar(30) NOT NULL DEFAULT '',
    Precision integer NOT NULL DEFAULT 2,
    QtyPrecision integer NOT NULL DEFAULT 0
);

CREATE TABLE TransferOut (
    FromStore integer NOT NULL,
    ToSeries varchar(10) NOT NULL,
    ToNumber integer NOT NULL,
    ToDate date NOT NULL,
    ToStore integer NOT NULL,
    Remarks varchar(200) NOT NULL DEFAULT '',
    PRIMARY KEY (FromStore, ToSeries, ToNumber)
);

CREATE TABLE TransferOutDetail (
    FromStore integer NOT NULL,
    ToSeries varchar(10) NOT NULL,
    ToNumber integer NOT NULL,
    SNo integer NOT NULL,
    Brand varchar(100) NOT NULL DEFAULT '',
    ProductName varchar(100) NOT NULL,
    BatchDescription varchar(100) NOT NULL DEFAULT '',
    ItemCost numeric(18, 4) NOT NULL,
    MRP numeric(18, 4) NOT NULL,
    PRIMARY KEY (FromStore, ToSeries, ToNumber, SNo),
    FOREIGN KEY (FromStore, ToSeries, ToNumber) REFERENCES TransferOut ON DELETE CASCADE
);

-- <StoreDetails><Store Address1=".." .. StoreBrandName=".."/></StoreDetails> of one store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode integer) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        Address1 AS "Address1", Address2 AS "Address2", Address3 AS "Address3", LandLine AS "LandLine",
        StoreName AS "StoreName", TINNumber AS "TINNumber", DLNumber AS "DLNumber",
        StoreBrandName AS "StoreBrandName")))::text
    INTO result FROM Store WHERE StoreCode = p_StoreCode;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Store % does not exist', p_StoreCode;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;
