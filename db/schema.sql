-- PostgreSQL stands in for the product's SQL Server: its tables, and its procedures as functions
-- that return XML text.

CREATE TABLE Store (
  StoreCode int PRIMARY KEY,
  StoreBrandName varchar(100),
  Address1 varchar(100),
  Address2 varchar(100),
  Address3 varchar(100),
  CityName varchar(50),
  Pincode varchar(10),
  LandLine varchar(20),
  Mobile varchar(20),
  Fax varchar(20),
  TINNumber varchar(20),
  CSTNumber varchar(20)
);

CREATE TABLE Customer (
  CustomerCode varchar(20) PRIMARY KEY,
  CustomerName varchar(100),
  CAAddress1 varchar(100),
  CAAddress2 varchar(100),
  CAAddress3 varchar(100),
  CACityName varchar(50),
  CAStateName varchar(50),
  CountryName varchar(50),
  CAPincode varchar(10),
  CALandLine varchar(20),
  CAMobile varchar(20),
  CAEmail varchar(100)
);

CREATE TABLE Tax (
  TaxCode varchar(10) PRIMARY KEY,
  Description varchar(100) NOT NULL
);

-- One row a bill line; the bill's own values (customer, round off, TIN and CST numbers, amount)
-- stand on each of its lines.
CREATE TABLE BillLine (
  StoreCode int NOT NULL,
  BillDate date NOT NULL,
  BillSeries varchar(10) NOT NULL,
  BillNumber int NOT NULL,
  SNo int NOT NULL,
  CustomerCode varchar(20),
  ROD numeric(12, 2) NOT NULL DEFAULT 0,
  TINNumber varchar(20) NOT NULL DEFAULT '',
  CSTNumber varchar(20) NOT NULL DEFAULT '',
  BillAmount numeric(12, 2) NOT NULL,
  ProductName varchar(100) NOT NULL,
  Weight numeric(12, 3) NOT NULL DEFAULT 0,
  Quantity numeric(12, 3) NOT NULL,
  MRP numeric(12, 2) NOT NULL,
  Rate numeric(12, 2) NOT NULL,
  GrossAmount numeric(12, 2) NOT NULL,
  TaxRate numeric(5, 2) NOT NULL DEFAULT 0,
  CentralSalesTax numeric(5, 2) NOT NULL DEFAULT 0,
  SalesTaxCode varchar(10) NOT NULL DEFAULT '',
  TaxAmount numeric(12, 2) NOT NULL DEFAULT 0,
  TransactionAmount numeric(12, 2) NOT NULL,
  PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo)
);

CREATE TABLE WebSettings (
  StoreCode int NOT NULL,
  OptionName varchar(50) NOT NULL,
  OptionValue varchar(100) NOT NULL,
  PRIMARY KEY (StoreCode, OptionName)
);

CREATE TABLE Setup (
  ClientName varchar(100) NOT NULL
);

-- The bill's header from its first line; no text for an unknown bill.
CREATE FUNCTION ssp_BillCopyHeader4Print(BDate timestamp, BSeries text, BNumber int, SCode int, QtyPrecision int) RETURNS text AS $$
  SELECT xmlelement(name "BillInfo",
    xmlelement(name "BillHeader", xmlattributes(coalesce(CustomerCode, '0') AS "CustomerCode", ROD AS "ROD",
      TINNumber AS "TINNumber", CSTNumber AS "CSTNumber", BillAmount AS "BillAmount")),
    xmlelement(name "Header", xmlattributes(BillDate AS "BillDate", BillAmount AS "BillAmount")))::text
  FROM BillLine
  WHERE BillDate = BDate::date AND BillSeries = BSeries AND BillNumber = BNumber AND StoreCode = SCode
  ORDER BY SNo
  LIMIT 1
$$ LANGUAGE sql;

-- The bill's lines in SNo order, the quantity rounded to the precision; no text for an unknown
-- bill.
CREATE FUNCTION ssp_BillCopyDetail4Print(BDate timestamp, BSeries text, BNumber int, SCode int, QtyPrecision int) RETURNS text AS $$
  SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(SNo AS "SNo",
    ProductName AS "ProductName", Weight AS "Weight", round(Quantity, QtyPrecision) AS "Quantity", MRP AS "MRP",
    Rate AS "Rate", GrossAmount AS "GrossAmount", TaxRate AS "TaxRate", CentralSalesTax AS "CentralSalesTax",
    SalesTaxCode AS "SalesTaxCode", TaxAmount AS "TaxAmount", TransactionAmount AS "TransactionAmount"))
    ORDER BY SNo))::text
  FROM BillLine
  WHERE BillDate = BDate::date AND BillSeries = BSeries AND BillNumber = BNumber AND StoreCode = SCode
  HAVING count(*) > 0
$$ LANGUAGE sql;

CREATE FUNCTION ssp_GetCustomerDetails4PrintOut(Code text) RETURNS text AS $$
  SELECT xmlelement(name "CustomerDetails", xmlagg(xmlelement(name "Customer", xmlattributes(
    CustomerCode AS "CustomerCode", CustomerName AS "CustomerName", CAAddress1 AS "CAAddress1",
    CAAddress2 AS "CAAddress2", CAAddress3 AS "CAAddress3", CACityName AS "CACityName",
    CAStateName AS "CAStateName", CountryName AS "CountryName", CAPincode AS "CAPinCode",
    CALandLine AS "CALandLine", CAMobile AS "CAMobile", CAEmail AS "CAEmail"))))::text
  FROM Customer
  WHERE CustomerCode = Code
$$ LANGUAGE sql;

-- One Store element, with no values for an unknown store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(Code int) RETURNS text AS $$
  SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(s.StoreCode AS "StoreCode",
    s.StoreBrandName AS "StoreBrandName", s.Address1 AS "Address1", s.Address2 AS "Address2",
    s.Address3 AS "Address3", s.CityName AS "CityName", s.Pincode AS "Pincode", s.LandLine AS "LandLine",
    s.Mobile AS "Mobile", s.Fax AS "Fax", s.TINNumber AS "TINNumber", s.CSTNumber AS "CSTNumber")))::text
  FROM (SELECT 1) AS One
  LEFT JOIN Store s ON s.StoreCode = Code
$$ LANGUAGE sql;
