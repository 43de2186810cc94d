-- The Transfer-In print pages' database, in PostgreSQL: stores, the client's setup, options, and
-- the Transfer-In headers and lines with their products. Loaded once into a new database.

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
    CityName varchar(50) NOT NULL DEFAULT '',
    Pincode varchar(10) NOT NULL DEFAULT '',
    Precision integer NOT NULL DEFAULT 2
);

CREATE TABLE OptionParameter (
    OptionGroupID integer NOT NULL,
    ParameterID integer NOT NULL,
    ParameterKey varchar(50) NOT NULL,
    ParameterValue varchar(500) NOT NULL,
    IsStoreSpecific boolean NOT NULL DEFAULT false,
    PRIMARY KEY (OptionGroupID, ParameterID)
);

CREATE TABLE Option4Store (
    OptionGroupID integer NOT NULL,
    ParameterID integer NOT NULL,
    StoreCode integer NOT NULL REFERENCES Store,
    StoreSpecificValue varchar(500) NOT NULL,
    PRIMARY KEY (OptionGroupID, ParameterID, StoreCode),
    FOREIGN KEY (OptionGroupID, ParameterID) REFERENCES OptionParameter
);

CREATE TABLE Product (
    BarCodeNo varchar(30) PRIMARY KEY,
    ProductName varchar(100) NOT NULL,
    Style varchar(50) NOT NULL DEFAULT '',
    ProgramName varchar(50) NOT NULL DEFAULT '',
    Color varchar(30) NOT NULL DEFAULT '',
    AgeGroup varchar(30) NOT NULL DEFAULT '',
    PurchaseUnit integer NOT NULL DEFAULT 1,
    MRP numeric(12, 2) NOT NULL
);

-- TransactionValidity 0 is a valid Transfer-In, 1 a cancelled one.
CREATE TABLE TransferIn (
    StoreCode integer NOT NULL REFERENCES Store,
    TransferInNumber integer NOT NULL,
    FromStoreCode integer NOT NULL REFERENCES Store,
    TransferInDate date NOT NULL,
    TransactionValidity integer NOT NULL DEFAULT 0,
    Remarks varchar(500) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, TransferInNumber)
);

CREATE TABLE TransferInDetail (
    StoreCode integer NOT NULL,
    TransferInNumber integer NOT NULL,
    SerialNo integer NOT NULL,
    BarCodeNo varchar(30) NOT NULL REFERENCES Product,
    Quantity numeric(12, 3) NOT NULL,
    Amount numeric(12, 2) NOT NULL,
    PRIMARY KEY (StoreCode, TransferInNumber, SerialNo),
    FOREIGN KEY (StoreCode, TransferInNumber) REFERENCES TransferIn
);

-- The store's details for a print-out: <StoreDetails><Store .../></StoreDetails>, NULL for none.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(StoreCode text) RETURNS text AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        s.StoreName AS "StoreName", s.StoreBrandName AS "StoreBrandName", s.Address1 AS "Address1",
        s.Address2 AS "Address2", s.Address3 AS "Address3", s.LandLine AS "LandLine",
        s.TINNumber AS "TINNumber", s.DLNumber AS "DLNumber", s.CityName AS "CityName",
        s.Pincode AS "Pincode", s.Precision AS "Precision")))::text
    FROM Store s WHERE s.StoreCode = $1::integer
$$ LANGUAGE sql STABLE;

INSERT INTO Setup (ClientName) VALUES ('Client');

INSERT INTO OptionParameter (OptionGroupID, ParameterID, ParameterKey, ParameterValue, IsStoreSpecific) VALUES
    (2, 49, 'AmountPrecision', '2', true),
    (19, 38, 'QuantityPrecision', '0', true),
    (1, 20, 'DefaultEditingStatus', 'False', true),
    (1, 21, 'TOutFooterMsg', 'Thank you', true);
