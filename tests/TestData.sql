-- GRNs that only the tests use, made anew by each test run. NetAmount is the lines' value and tax.
DELETE FROM GRNHeader WHERE GRNSeries = 'TEST';
DELETE FROM Store WHERE StoreCode = 3;

-- 1: long enough for two invoice pages, at one HSN code.
INSERT INTO GRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, SupplierCode) VALUES (1, '2026-12-03', 'TEST', 1, 101);
INSERT INTO GRNDetail (TransId, SNo, ProductName, HSNCode, TaxCode, UnitPrice, UnitDesc, StockReceived)
    SELECT currval('grnheader_transid_seq'), n, 'Item ' || n, '1006', 1, 10, 'Nos', 1 FROM generate_series(1, 60) n;

-- 2: the receipt holds the supplier's name, city, pincode and GSTIN, and the store's GSTIN.
INSERT INTO GRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, SupplierCode, SupplierName, CityName, Pincode, GSTNumber, StoreGSTIN)
    VALUES (1, '2026-12-03', 'TEST', 2, 101, 'Sunrise Foods Depot', 'Chakan', '410501', '27AAECS4321M2Z7', '27AAACG1234K2Z4');
INSERT INTO GRNDetail (TransId, SNo, ProductName, HSNCode, TaxCode, UnitPrice, UnitDesc, StockReceived)
    VALUES (currval('grnheader_transid_seq'), 1, 'Sugar 1kg', '1701', 1, 48, 'Packet', 20);

-- 3: at the store without a brand name, which prints amounts without decimals, at one tax.
INSERT INTO GRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, SupplierCode) VALUES (2, '2026-12-03', 'TEST', 3, 101);
INSERT INTO GRNDetail (TransId, SNo, ProductName, HSNCode, TaxCode, UnitPrice, UnitDesc, StockReceived)
    VALUES (currval('grnheader_transid_seq'), 1, 'Soap 100g', '3401', 2, 35.50, 'Nos', 10),
           (currval('grnheader_transid_seq'), 2, 'Shampoo 200ml', '3305', 2, 120, 'Bottle', 3);

-- 4: at a store whose brand is not set.
INSERT INTO Store (StoreCode, StoreName) VALUES (3, 'City Stores Nashik');
INSERT INTO GRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, SupplierCode) VALUES (3, '2026-12-03', 'TEST', 4, 101);
INSERT INTO GRNDetail (TransId, SNo, ProductName, HSNCode, TaxCode, UnitPrice, UnitDesc, StockReceived)
    VALUES (currval('grnheader_transid_seq'), 1, 'Salt 1kg', '2501', 1, 25, 'Packet', 10);

UPDATE GRNHeader h SET NetAmount = (SELECT sum(v.BaseValue + v.TotalTax) FROM GRNLineValue v WHERE v.TransId = h.TransId)
    WHERE h.GRNSeries = 'TEST';
