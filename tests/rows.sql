-- The tests' own bills, beside the sample bill of db/data.sql.

INSERT INTO Tax VALUES ('CST2', 'CST 2%'), ('EX', 'Tax Exempted');

INSERT INTO WebSettings VALUES (9, 'Precision4Quantity', '2');

-- T 1 has no customer and CST; T 2 a blank customer code and an exempted tax; T 3 is of store 9,
-- which has no Store row.
INSERT INTO BillLine (StoreCode, BillDate, BillSeries, BillNumber, SNo, CustomerCode, BillAmount, ProductName,
  Quantity, MRP, Rate, GrossAmount, TaxRate, CentralSalesTax, SalesTaxCode, TaxAmount, TransactionAmount) VALUES
  (1, '2017-04-05', 'T', 1, 1, NULL, 102, 'Sugar 1 Kg', 2, 52, 50, 100, 5, 2, 'CST2', 2, 102),
  (1, '2017-04-05', 'T', 2, 1, '', 40, 'Salt 1 Kg', 2, 22, 20, 40, 0, 0, 'EX', 0, 40),
  (9, '2017-04-05', 'T', 3, 1, '101', 105, 'Tea 250 g', 1, 110, 100, 100, 5, 0, 'VAT5', 5, 105);
