-- The tables and stored functions that the bill print reads (PostgreSQL).

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreBrandName varchar(100) NOT NULL DEFAULT '',
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    CityName varchar(50) NOT NULL DEFAULT '',
    Pincode varchar(10) NOT NULL DEFAULT '',
    LandLine varchar(20) NOT NULL DEFAULT '',
    ServiceTaxNumber varchar(30) NOT NULL DEFAULT ''
);

CREATE TABLE Customer (
    CustomerCode integer PRIMARY KEY,
    CustomerName varchar(100) NOT NULL DEFAULT '',
    CAAddress1 varchar(100) NOT NULL DEFAULT '',
    CAAddress2 varchar(100) NOT NULL DEFAULT '',
    CAAddress3 varchar(100) NOT NULL DEFAULT '',
    CACityName varchar(50) NOT NULL DEFAULT '',
    CAPinCode varchar(10) NOT NULL DEFAULT '',
    CALandLine varchar(20) NOT NULL DEFAULT '',
    CAMobile varchar(20) NOT NULL DEFAULT ''
);

CREATE TABLE BillHeader (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber integer NOT NULL,
    CustomerCode integer,
    CustomerName varchar(100) NOT NULL DEFAULT '',
    BillTime time NOT NULL,
    BillAmount numeric(12, 2) NOT NULL DEFAULT 0,
    GrossAmount numeric(12, 2) NOT NULL DEFAULT 0,
    TotalVAT numeric(12, 2) NOT NULL DEFAULT 0,
    ROD numeric(12, 2) NOT NULL DEFAULT 0,
    DiscountPercentage numeric(5, 2) NOT NULL DEFAULT 0,
    DiscountAmount numeric(12, 2) NOT NULL DEFAULT 0,
    UserName varchar(50) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

CREATE TABLE BillDetail (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber integer NOT NULL,
    SNo integer NOT NULL,
    ProductName varchar(100) NOT NULL,
    Salesman varchar(100) NOT NULL DEFAULT '',
    Rate numeric(12, 2) NOT NULL,
    Amount numeric(12, 2) NOT NULL,
    SalesTax numeric(5, 2),
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo)
);

CREATE TABLE Setup (
    SetupId integer PRIMARY KEY,
    Information varchar(200) NOT NULL DEFAULT ''
);

CREATE TABLE OptionGroup (
    OptionGroupId integer PRIMARY KEY,
    OptionGroupDescription varchar(50) NOT NULL
);

CREATE TABLE OptionParameter (
    OptionGroupId integer NOT NULL,
    StoreCode integer NOT NULL,
    ParameterKey varchar(50) NOT NULL,
    ParameterValue varchar(200) NOT NULL DEFAULT '',
    PRIMARY KEY (OptionGroupId, StoreCode, ParameterKey)
);

CREATE TABLE NumberSeries (
    SeriesName varchar(10) PRIMARY KEY
);

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(integer) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        StoreBrandName AS "StoreBrandName", Address1 AS "Address1", Address2 AS "Address2",
        Address3 AS "Address3", CityName AS "CityName", Pincode AS "Pincode", LandLine AS "LandLine",
        ServiceTaxNumber AS "ServiceTaxNumber")))::text
    FROM Store WHERE StoreCode = $1
$$;

CREATE FUNCTION ssp_GetCustomerDetails4PrintOut(integer) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "CustomerDetails", xmlelement(name "Customer", xmlattributes(
        CustomerCode AS "CustomerCode", CustomerName AS "CustomerName", CAAddress1 AS "CAAddress1",
        CAAddress2 AS "CAAddress2", CAAddress3 AS "CAAddress3", CACityName AS "CACityName",
        CAPinCode AS "CAPinCode", CALandLine AS "CALandLine", CAMobile AS "CAMobile")))::text
    FROM Customer WHERE CustomerCode = $1
$$;
