-- Sample data: the bill SP 11 of 2017-04-04 of store 1 that ShowJalneLor.aspx shows.

INSERT INTO Setup (ClientName) VALUES ('Telva Lio');

INSERT INTO Store VALUES (1, 'Telva Lio Stores', '12 Bazaar Street', 'Gandhipuram', NULL, 'Coimbatore',
  '641012', '0422-2345678', '9876543210', '0422-2345679', '33123456789', 'CST-4567');

INSERT INTO WebSettings VALUES (1, 'Precision4Quantity', '3');

INSERT INTO Customer VALUES ('101', 'Lakshmi Stores', '4 Market Road', NULL, NULL, 'Tiruppur', 'Tamil Nadu',
  'India', '641601', '0421-2201234', '98765-43210', 'lakshmi@example.com');

INSERT INTO Tax VALUES ('VAT5', 'VAT 5%');

INSERT INTO BillLine (StoreCode, BillDate, BillSeries, BillNumber, SNo, CustomerCode, ROD, TINNumber, CSTNumber,
  BillAmount, ProductName, Weight, Quantity, MRP, Rate, GrossAmount, TaxRate, SalesTaxCode, TaxAmount,
  TransactionAmount) VALUES
  (1, '2017-04-04', 'SP', 11, 1, '101', 0.20, '33987654321', 'CST-9876', 1235.00, 'Basmati Rice 5 Kg', 5000, 2,
    520, 500, 1000, 5, 'VAT5', 50, 1050),
  (1, '2017-04-04', 'SP', 11, 2, '101', 0.20, '33987654321', 'CST-9876', 1235.00, 'Groundnut Oil 1 Ltr', 1000, 1,
    180, 176, 176, 5, 'VAT5', 8.80, 184.80);
