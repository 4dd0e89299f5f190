-- The sample bill that the example prints: sale bill SC101 of 2026-12-01 of store 1, for the
-- registered customer 7, with two products, the rice in two batches, under VAT 5% and 13.5%.
INSERT INTO City VALUES (1, 'Guwahati'), (2, 'Jorhat');
INSERT INTO Store VALUES (1, 'Northwind Retail', 'Northwind', '12 Fancy Bazar Road', 'Pan Bazar',
    'Near Clock Tower', 1, '781001', '0361-2540000', '0361-2540001', 'sales@northwind.example',
    'CST/AS/1234', '18020012345');
INSERT INTO Customer VALUES (7, 'Brahmaputra Traders', '4 Gar Ali', 'Station Road', 'Ward 3', 2,
    '785001', '0376-2320000', '9854000000', 'CST/AS/5678', '18030067890', 'DL-AS-2201');
INSERT INTO NumberSeries VALUES ('SC');
INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, CustomerCode, CustomerName,
    AdditionalInformation, TotalVAT, ROD)
VALUES (1, '2026-12-01', 'SC', 101, 7, 'Brahmaputra Traders', 'Deliver to the godown', 148.50, 0.50);
INSERT INTO BillDetail VALUES
    (1, '2026-12-01', 'SC', 101, 1, 1001, 'Basmati Rice 5 kg', 'Royal Grain', 'b12', 'Bag',
     2, 450, 10, 900, 5, 'VAT', 45, 900),
    (1, '2026-12-01', 'SC', 101, 2, 1001, 'Basmati Rice 5 kg', 'Royal Grain', 'b07', 'Bag',
     1, 450, 0, 450, 5, 'VAT', 22.50, 450),
    (1, '2026-12-01', 'SC', 101, 3, 2002, 'Sunflower Oil 1 l', 'Golden Drop', 's3', 'Pcs',
     4, 150, 0, 600, 13.5, 'VAT', 81, 600);
