-- The tests' own bills, loaded after example/sample.sql (store 1, with its footer file).
-- TS 1: store 1, a customer, two tax rates, billed line 3 with two lines that are not billed,
--       OrderReference with ';', despatch-through and destination.
-- TR 2: store 1, a sales return.
-- TS 3: store 2 (no brand name, no footer file), no customer, three tax rates, OrderReference
--       without ';', despatch codes 0.
-- TS 4: store 1, a customer code that no customer has.
DELETE FROM BillHeader WHERE StoreCode = 2;
DELETE FROM DCHeaderOtherInfo WHERE StoreCode = 2;
DELETE FROM Store WHERE StoreCode = 2;
DELETE FROM Customer WHERE CustomerCode = 601;
DELETE FROM DocBy WHERE DocByCode = 7;
DELETE FROM Area WHERE AreaCode = 8;
DELETE FROM NumberSeries WHERE SeriesName IN ('TS', 'TR');

INSERT INTO NumberSeries VALUES ('TS'), ('TR');
INSERT INTO Store (StoreCode, StoreName, Address1, CityName, Precision) VALUES (2, 'Corner Shop', '1 Main Road', 'Salem', 2);
INSERT INTO Customer (CustomerCode, CustomerName, CACityName) VALUES (601, 'Test Buyer', 'Madurai');
INSERT INTO DocBy VALUES (7, 'Kumar Transport');
INSERT INTO Area VALUES (8, 'Madurai');

INSERT INTO BillHeader (StoreCode, BillSeries, BillNumber, BillDate, CustomerCode, OrderReference, TotalVAT, BillAmount)
VALUES (1, 'TS', 1, '2026-12-16', 601, 'EX12; ST34', 22.50, 322.50),
       (1, 'TR', 2, '2026-12-16', 601, NULL, 5.00, 105.00),
       (2, 'TS', 3, '2026-12-16', 0, 'EX99', 36.00, 336.00),
       (1, 'TS', 4, '2026-12-16', 999, NULL, 5.00, 105.00);
UPDATE BillHeader SET TransId = 2 WHERE BillSeries = 'TR';
INSERT INTO BillDetail (StoreCode, BillSeries, BillNumber, BillDate, LineNumber, SNo, IsBilledItem, ProductCode,
    ProductFullName, Quantity, Rate, Tax, TaxAmount, TransactionAmount)
VALUES (1, 'TS', 1, '2026-12-16', 1, 1, true, 'A1', 'Alpha Kettle', 1, 100, 5, 5.00, 105.00),
       (1, 'TS', 1, '2026-12-16', 2, 2, true, 'B2', 'Beta Lamp', 1, 100, 12.5, 12.50, 112.50),
       (1, 'TS', 1, '2026-12-16', 3, 3, true, 'C3', 'Gamma Mixer', 1, 100, 5, 5.00, 105.00),
       (1, 'TS', 1, '2026-12-16', 4, 3, false, 'C3J', 'Mixer Jar', 1, 0, 0, 0, 0),
       (1, 'TS', 1, '2026-12-16', 5, 3, false, 'C3B', 'Mixer Blade', 1, 0, 0, 0, 0),
       (1, 'TR', 2, '2026-12-16', 1, 1, true, 'A1', 'Alpha Kettle', 1, 100, 5, 5.00, 105.00),
       (2, 'TS', 3, '2026-12-16', 1, 1, true, 'A1', 'Alpha Kettle', 1, 100, 5, 5.00, 105.00),
       (2, 'TS', 3, '2026-12-16', 2, 2, true, 'B2', 'Beta Lamp', 1, 100, 12.5, 12.50, 112.50),
       (2, 'TS', 3, '2026-12-16', 3, 3, true, 'D4', 'Delta Fan', 1, 100, 18.5, 18.50, 118.50),
       (1, 'TS', 4, '2026-12-16', 1, 1, true, 'A1', 'Alpha Kettle', 1, 100, 5, 5.00, 105.00);
INSERT INTO DCHeaderOtherInfo VALUES (1, 'TS', 1, '2026-12-16', 7, 8), (2, 'TS', 3, '2026-12-16', 0, 0);
