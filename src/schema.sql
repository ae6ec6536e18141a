-- The tables and function that the transfer-out print reads, PostgreSQL.
CREATE TABLE Setup (
    ClientName varchar(100) NOT NULL
);

-- Text columns are NOT NULL, since ssp_GetStoreDetails4PrintOut must give every attribute.
CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName varchar(100) NOT NULL,
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    Pincode varchar(10) NOT NULL DEFAULT '',
    LandLine varchar(20) NOT NULL DEFAULT '',
    TINNumber varchar(30) NOT NULL DEFAULT '',
    DLNumber varchar(30) NOT NULL DEFAULT '',
    GSTNumber varchar(30) NOT NULL DEFAULT '',
    ValueDecimals integer NOT NULL DEFAULT 2,
    QuantityDecimals integer NOT NULL DEFAULT 0
);

-- OptionGroup and OptionName are the names of the OptionGroup and PrintOption members; -1 is on.
CREATE TABLE StoreOption (
    StoreCode integer NOT NULL REFERENCES Store,
    OptionGroup varchar(30) NOT NULL,
    OptionName varchar(50) NOT NULL,
    OptionValue integer NOT NULL,
    PRIMARY KEY (StoreCode, OptionGroup, OptionName)
);

CREATE TABLE TransferOut (
    StoreCode integer NOT NULL REFERENCES Store,
    TransferOutSeries varchar(10) NOT NULL,
    TransferOutNumber integer NOT NULL,
    TransferOutDate date NOT NULL,
    TransferOutTime time NOT NULL,
    ToStoreCode integer NOT NULL REFERENCES Store,
    UserName varchar(50) NOT NULL,
    Remarks varchar(200) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, TransferOutSeries, TransferOutNumber)
);

-- Quantity is in single units and MRP is for a purchase unit of PurchaseUnit units.
CREATE TABLE TransferOutDetail (
    StoreCode integer NOT NULL,
    TransferOutSeries varchar(10) NOT NULL,
    TransferOutNumber integer NOT NULL,
    LineNumber integer NOT NULL,
    ProductCode varchar(20) NOT NULL,
    ProductName varchar(100) NOT NULL,
    BatchDescription varchar(30) NOT NULL DEFAULT '',
    ExpiryDate date,
    PurchaseUnit integer NOT NULL DEFAULT 1 CHECK (PurchaseUnit > 0),
    Quantity numeric(12, 3) NOT NULL,
    MRP numeric(12, 2) NOT NULL,
    UnitMRP numeric GENERATED ALWAYS AS (MRP / PurchaseUnit) STORED,
    MRPTotal numeric GENERATED ALWAYS AS (Quantity * MRP / PurchaseUnit) STORED,
    PRIMARY KEY (StoreCode, TransferOutSeries, TransferOutNumber, LineNumber),
    FOREIGN KEY (StoreCode, TransferOutSeries, TransferOutNumber) REFERENCES TransferOut
);

-- <StoreDetails><Store StoreName=".." Address1=".." .../></StoreDetails> for the store; raises an
-- error where there is no such store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode integer) RETURNS text AS $$
DECLARE
    Result text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        StoreName AS "StoreName", Address1 AS "Address1", Address2 AS "Address2", Address3 AS "Address3",
        Pincode AS "Pincode", LandLine AS "LandLine", TINNumber AS "TINNumber", DLNumber AS "DLNumber",
        GSTNumber AS "GSTNumber")))::text
    INTO Result FROM Store WHERE StoreCode = p_StoreCode;
    IF Result IS NULL THEN
        RAISE EXCEPTION 'Store % not found', p_StoreCode;
    END IF;
    RETURN Result;
END
$$ LANGUAGE plpgsql;
