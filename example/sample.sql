-- One sample store, customer, sale bill (SB 105) and sales return (SR 7) for the start command.
-- It can be loaded again: it first removes what it adds.
DELETE FROM BillHeader WHERE StoreCode = 1;
DELETE FROM DCHeaderOtherInfo WHERE StoreCode = 1;
DELETE FROM Store WHERE StoreCode = 1;
DELETE FROM Customer WHERE CustomerCode = 501;
DELETE FROM DocBy WHERE DocByCode = 3;
DELETE FROM Area WHERE AreaCode = 12;
DELETE FROM OptionGroup WHERE OptionGroupCode = 1;
DELETE FROM OptionParameter WHERE ParameterKey = 'BillFormat';
DELETE FROM NumberSeries WHERE SeriesName IN ('SB', 'SR');

INSERT INTO OptionGroup VALUES (1, 'Bill');
INSERT INTO OptionParameter VALUES ('BillFormat', 'Affinity');
INSERT INTO NumberSeries VALUES ('SB'), ('SR');

INSERT INTO Store VALUES (1, 'Fennoren Stores Anna Nagar', 'Fennoren Home', '12 Second Avenue', 'Anna Nagar',
    'Near Tower Park', 'Chennai', '600040', '044-2616 1234', '044-2616 1235', 'annanagar@example.com',
    '33001234567', 'CST-884512', 2);

INSERT INTO Customer VALUES (501, 'Lakshmi Traders', '4 Mount Road', 'Teynampet', 'Opp. Bus Stand', 'Chennai',
    '600018', '33007654321', 'CST-112233');

INSERT INTO DocBy VALUES (3, 'Speed Parcel Service');
INSERT INTO Area VALUES (12, 'Coimbatore');

INSERT INTO BillHeader VALUES (1, 'SB', 105, '2026-12-16', 1, 501, 'EX12; ST34', 'LR-4471', '2026-12-17',
    34.50, 117.58, -0.08, 1223.00, 'Deliver before noon', '2027-01-15');
INSERT INTO BillDetail VALUES
    (1, 'SB', 105, '2026-12-16', 1, 1, true, 'P1001', 'Steel Tumbler Set', 'Set of 6', 2, 250.00, 225.00,
        0, 0, 0, 5.00, 22.50, 472.50),
    (1, 'SB', 105, '2026-12-16', 2, 1, false, 'P1001F', 'Free Coaster', 'Piece', 1, 0, 0, 0, 0, 0, 0, 0, 0),
    (1, 'SB', 105, '2026-12-16', 3, 2, true, 'P2040', 'Pressure Cooker 3L', 'Piece', 1, 780.00, 690.00,
        5.00, 34.50, 34.50, 14.50, 95.08, 750.58);
INSERT INTO DCHeaderOtherInfo VALUES (1, 'SB', 105, '2026-12-16', 3, 12);

INSERT INTO BillHeader VALUES (1, 'SR', 7, '2026-12-16', 2, 501, NULL, NULL, NULL,
    0, 22.50, 0, 472.50, 'Returned: damaged', NULL);
INSERT INTO BillDetail VALUES
    (1, 'SR', 7, '2026-12-16', 1, 1, true, 'P1001', 'Steel Tumbler Set', 'Set of 6', 2, 250.00, 225.00,
        0, 0, 0, 5.00, 22.50, 472.50);
