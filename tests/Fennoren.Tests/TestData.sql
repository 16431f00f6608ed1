-- Orders of the test stores 91 to 93, loaded anew before the tests run. Store 91 prints the MRP
-- column, store 92 has no option set and one address line, store 93 and supplier 992 are not set up.
DELETE FROM POHeader WHERE StoreCode BETWEEN 91 AND 93;
DELETE FROM StoreOption WHERE StoreCode BETWEEN 91 AND 93;
DELETE FROM Store WHERE StoreCode BETWEEN 91 AND 93;
DELETE FROM Supplier WHERE SupplierCode IN (991, 993);
DELETE FROM City WHERE CityCode IN (91, 92);

INSERT INTO City (CityCode, CityName) VALUES (91, 'Madurai'), (92, 'Salem');
INSERT INTO Store (StoreCode, StoreBrandName, StoreAbbrevation, Address1, Address2, Address3, City, Pincode, LandLine, TINNumber, CSTNumber, DLNumber)
VALUES (91, 'Test Mart', 'TM', '1 Main Road', 'Anna Nagar', 'Block B', 91, '625020', '0452-111', 'TIN91', 'CST91', 'DL91'),
       (92, 'Other Mart', 'OM', '5 Bazaar Street', '', '', 0, '', '', '', '', '');
INSERT INTO StoreOption (StoreCode, OptionGroup, OptionNumber, OptionValue) VALUES (91, 7, 4, '1');
INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPAddress2, SPAddress3, SPCity, SPPinCode, SPLandLine, SPMobile, TDTINNumber, TDCSTNumber, TDDLNumber)
VALUES (991, 'Vaigai Traders', '7 Market Street', 'Town Hall', 'East Gate', 92, '636001', '', '98400', 'STIN', '', 'SDL'),
       (993, 'Noyyal Agencies', '2 Mill Road', '', '', 0, '', '', '', '', '', '');

INSERT INTO POHeader (StoreCode, POSeries, PONumber, PODate, IsPending, SupplierCode, TransactionValidity, TotalQty, SubTotal, TotalVat, TotalAmount, UserName, ApprovedBy)
VALUES (91, 'T', 7, '2026-12-05', false, 991, 0, 30, 1000.00, 50.50, 1050.50, 'anu', 'bala'),
       (92, 'T', 8, '2026-12-05', false, 993, 0, 4, 40.00, NULL, 40.00, 'anu', ''),
       (91, 'T', 9, '2026-12-05', false, 991, 1, 1, 10.00, 0.50, 10.50, 'anu', 'bala'),
       (93, 'T', 10, '2026-12-05', false, 991, 0, 1, 10.00, 0.50, 10.50, 'anu', 'bala'),
       (91, 'T', 11, '2026-12-05', false, 992, 0, 1, 10.00, 0.50, 10.50, 'anu', 'bala');
INSERT INTO POLine (StoreCode, POSeries, PONumber, SNo, ProductName, PurchaseUnit, UnitDescription, StockOrdered, FreeQty, DiscountPer, PurchasePrice, MRP, TaxDescription, NetAmount)
VALUES (91, 'T', 7, 1, 'Rice', 'BAG', '5 kg', 10, 2, 4, 50.00, 60.00, 'VAT 5%', 525.00),
       (91, 'T', 7, 2, 'Oil', 'BTL', '1 l', 10, 2, NULL, 25.00, 30.00, 'VAT 5%', 262.50),
       (91, 'T', 7, 3, 'Tea', 'PKT', '250 g', 10, NULL, 4, 25.00, 28.00, 'VAT 5%', 263.00),
       (92, 'T', 8, 2, 'Salt', 'KG', '1 kg', 2, NULL, NULL, 10.00, NULL, 'VAT 0%', 20.00),
       (92, 'T', 8, 1, 'Sugar', 'KG', '1 kg', 2, NULL, NULL, 10.00, 12.00, 'VAT 0%', 20.00),
       (91, 'T', 9, 1, 'Rice', 'BAG', '5 kg', 1, NULL, NULL, 10.00, 12.00, 'VAT 5%', 10.50),
       (93, 'T', 10, 1, 'Rice', 'BAG', '5 kg', 1, NULL, NULL, 10.00, 12.00, 'VAT 5%', 10.50),
       (91, 'T', 11, 1, 'Rice', 'BAG', '5 kg', 1, NULL, NULL, 10.00, 12.00, 'VAT 5%', 10.50);
