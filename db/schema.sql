-- The shop database as the bill print reads it (PostgreSQL stands in for the shop's SQL server):
-- the tables of the data classes in Fennoren.Shopaid.Data4Sql, the stored bills, and the two
-- functions that return a stored bill as BillInfo XML.

CREATE TABLE City (
    CityCode integer PRIMARY KEY,
    CityName varchar(50) NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName varchar(50) NOT NULL,
    StoreBrandName varchar(50),
    Address1 varchar(50),
    Address2 varchar(50),
    Address3 varchar(50),
    City integer REFERENCES City,
    Pincode varchar(10),
    LandLine varchar(20),
    Fax varchar(20),
    Email varchar(50),
    CSTNumber varchar(20),
    TINNumber varchar(20)
);

CREATE TABLE Customer (
    CustomerCode integer PRIMARY KEY,
    CustomerName varchar(50) NOT NULL,
    CAAddress1 varchar(50),
    CAAddress2 varchar(50),
    CAAddress3 varchar(50),
    CACity integer REFERENCES City,
    CAPincode varchar(10),
    CALandLine varchar(20),
    CAMobile varchar(20),
    CSTNumber varchar(20),
    TINNumber varchar(20),
    DLNumber varchar(20)
);

CREATE TABLE OptionGroup (
    OptionGroupID integer PRIMARY KEY,
    OptionGroupDescription varchar(50) NOT NULL
);

CREATE TABLE OptionParameter (
    OptionGroupID integer REFERENCES OptionGroup,
    ParameterID integer,
    ParameterKey varchar(50) NOT NULL,
    ParameterValue varchar(50),
    PRIMARY KEY (OptionGroupID, ParameterID)
);

CREATE TABLE Option4Store (
    OptionGroupID integer,
    ParameterID integer,
    StoreCode integer REFERENCES Store,
    StoreSpecificValue boolean NOT NULL,
    PRIMARY KEY (OptionGroupID, ParameterID, StoreCode),
    FOREIGN KEY (OptionGroupID, ParameterID) REFERENCES OptionParameter
);

CREATE TABLE NumberSeries (
    SeriesName varchar(10) PRIMARY KEY
);

-- CustomerCode 0 is a walk-in customer, named in CustomerName. TransId 2 is a return.
CREATE TABLE BillHeader (
    StoreCode integer REFERENCES Store,
    BillDate date,
    BillSeries varchar(10) REFERENCES NumberSeries,
    BillNumber integer,
    TransId integer NOT NULL DEFAULT 1,
    CustomerCode integer NOT NULL DEFAULT 0,
    CustomerName varchar(50) NOT NULL DEFAULT '',
    AdditionalInformation varchar(200) NOT NULL DEFAULT '',
    TotalVAT numeric(12,2) NOT NULL DEFAULT 0,
    ROD numeric(12,2) NOT NULL DEFAULT 0,
    DiscountAmount numeric(12,2) NOT NULL DEFAULT 0,
    DiscountPercentage numeric(5,2) NOT NULL DEFAULT 0,
    CalculatedDiscPercentage numeric(5,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

-- One line for each product batch.
CREATE TABLE BillDetail (
    StoreCode integer,
    BillDate date,
    BillSeries varchar(10),
    BillNumber integer,
    LineNumber integer,
    ProductCode integer NOT NULL,
    ProductFullName varchar(100) NOT NULL,
    BrandName varchar(50) NOT NULL DEFAULT '',
    BatchDescription varchar(30) NOT NULL DEFAULT '',
    UnitDescription varchar(10) NOT NULL DEFAULT '',
    Quantity numeric(12,3) NOT NULL,
    Price numeric(12,2) NOT NULL,
    PDiscountAmt numeric(12,2) NOT NULL DEFAULT 0,
    AmountWithOutProductDisc numeric(12,2) NOT NULL,
    Tax numeric(5,2) NOT NULL DEFAULT 0,
    TaxSymbol varchar(10) NOT NULL DEFAULT '',
    TaxAmount numeric(12,2) NOT NULL DEFAULT 0,
    GrossAmount1 numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, LineNumber),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES BillHeader ON DELETE CASCADE
);

-- <BillInfo><BillHeader .../></BillInfo>, or a message when no such bill is stored.
-- The ticket type is taken as the callers pass it; both kinds of ticket read the same bill.
CREATE FUNCTION ssp_BillCopyHeader4Print(BDate timestamp, BSeries text, BNumber integer, SCode integer, TicketType integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
            CustomerCode AS "CustomerCode", CustomerName AS "CustomerName",
            AdditionalInformation AS "AdditionalInformation", TransId AS "TransId",
            TotalVAT AS "TotalVAT", ROD AS "ROD", DiscountAmount AS "DiscountAmount",
            DiscountPercentage AS "DiscountPercentage",
            CalculatedDiscPercentage AS "CalculatedDiscPercentage")))::text
         FROM BillHeader
         WHERE StoreCode = SCode AND BillDate = BDate::date AND BillSeries = BSeries AND BillNumber = BNumber),
        'Bill ' || BSeries || BNumber || ' of ' || BDate::date || ' is not stored for store ' || SCode);
$$;

-- <BillInfo><Product .../>...</BillInfo>, one Product for each batch, a product's batches next to
-- each other in the order of its first line; or a message when the bill has no lines.
CREATE FUNCTION ssp_BillCopyDetail4Print(BDate timestamp, BSeries text, BNumber integer, SCode integer, TicketType integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN count(*) = 0
        THEN 'Bill ' || BSeries || BNumber || ' of ' || BDate::date || ' has no lines for store ' || SCode
        ELSE xmlelement(name "BillInfo", xmlagg(Product ORDER BY FirstLine, LineNumber))::text END
    FROM (SELECT LineNumber, min(LineNumber) OVER (PARTITION BY ProductCode) AS FirstLine,
                 xmlelement(name "Product", xmlattributes(
                     ProductCode AS "ProductCode", ProductFullName AS "ProductFullName",
                     BrandName AS "BrandName", BatchDescription AS "BatchDescription",
                     UnitDescription AS "UnitDescription", Quantity AS "Quantity", Price AS "Price",
                     PDiscountAmt AS "PDiscountAmt", AmountWithOutProductDisc AS "AmountWithOutProductDisc",
                     Tax AS "Tax", TaxSymbol AS "TaxSymbol", TaxAmount AS "TaxAmount",
                     GrossAmount1 AS "GrossAmount1")) AS Product
          FROM BillDetail
          WHERE StoreCode = SCode AND BillDate = BDate::date AND BillSeries = BSeries AND BillNumber = BNumber) AS Lines;
$$;

-- The bill print's settings: option group 2 is the bill, its parameter 63 the bill format.
INSERT INTO OptionGroup VALUES (2, 'Bill');
INSERT INTO OptionParameter VALUES (2, 63, 'BillFormat', '1');
