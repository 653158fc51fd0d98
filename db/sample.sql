-- Sample data: a store with a brand name and one without, a supplier, a GRN of several lines at
-- two tax rates, and a temporary GRN.
INSERT INTO Setup (ClientName) VALUES ('Sample Retail Ltd');

INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, CityName, Pincode, LandLine,
    GSTNumber, CIN, Email, StateName, GSTStateCode, ContactPerson, CPEmailID, CPMobile, Precision)
VALUES
    (1, 'Green Basket Andheri', 'Green Basket', '12 Link Road', 'Andheri West', 'Mumbai', '400053', '022-26301234',
     '27AAACG1234K1Z5', 'U52100MH2010PTC123456', 'andheri@greenbasket.example', 'Maharashtra', '27',
     'Asha Rao', 'asha.rao@greenbasket.example', '9820012345', 2),
    (2, 'City Stores Pune', '', '4 FC Road', '', 'Pune', '', '', '27AAACC5678L1Z2', '', '', 'Maharashtra', '',
     '', '', '', 0);

INSERT INTO StoreOption (StoreCode, ParamKey, OptionValue) VALUES
    (1, 'GSTPrintConfigColumn', '0'),
    (2, 'GSTPrintConfigColumn', '0');

INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPAddress2, SPCityName, SPPinCode, GSTNumber,
    CIN, SPEmail, SPStateName, GSTStateCode, PANNumber)
VALUES
    (101, 'Sunrise Foods Pvt Ltd', '88 Industrial Estate', 'Bhosari', 'Pune', '411026', '27AAECS4321M1Z8',
     'U15400PN2005PTC654321', 'sales@sunrisefoods.example', 'Maharashtra', '27', 'AAECS4321M');

INSERT INTO Tax (TaxCode, Description, EffectiveTaxPer) VALUES
    (1, 'IGST 12%', 12),
    (2, 'IGST 18%', 18);

INSERT INTO GRNHeader (TransId, IsTemp, StoreCode, GRNDate, GRNSeries, GRNNumber, SupplierCode, Address1,
    TransactionValidity, AdditionalInformation)
VALUES
    (1, false, 1, '2026-12-01', 'GRN', 1, 101, 'Gate 2, 88 Industrial Estate', 30, 'PO-4711'),
    (2, true, 1, '2026-12-02', 'TGRN', 1, 101, '', 7, 'PO-4712');
SELECT setval('grnheader_transid_seq', 2);

INSERT INTO GRNDetail (TransId, SNo, ProductName, HSNCode, TaxCode, BatchDescription, MfgDate, ExpiryDate,
    UnitPrice, UnitDesc, StockReceived, FreeQty)
VALUES
    (1, 1, 'Basmati Rice 5kg', '1006', 1, 'BR-2611-A', '2026-11-01', '2027-10-31', 420.00, 'Bag', 10, 1),
    (1, 2, 'Toor Dal 1kg', '0713', 1, 'TD-2610', '2026-10-15', '2027-04-14', 145.50, 'Packet', 24, 0),
    (1, 3, 'Hand Wash 250ml', '3401', 2, 'HW-77', '2026-09-01', '2028-08-31', 85.00, 'Bottle', 36, 2),
    (1, 4, 'Detergent Powder 1kg', '3402', 2, 'DP-12', NULL, NULL, 110.00, 'Packet', 12, 0),
    (2, 1, 'Green Tea 100g', '0902', 2, 'GT-5', '2026-11-20', '2027-11-19', 199.00, 'Box', 6, 0),
    (2, 2, 'Wheat Flour 10kg', '1101', 1, 'WF-9', '2026-11-25', '2027-02-24', 365.00, 'Bag', 4, 0);

UPDATE GRNHeader h SET NetAmount = (SELECT sum(v.BaseValue + v.TotalTax) FROM GRNLineValue v WHERE v.TransId = h.TransId);
