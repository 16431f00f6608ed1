-- Sample data for the shipped schema (src/Database/Fennoren.sql): one store that prints the MRP
-- column, one supplier and three orders: S1/101 approved, S1/102 cancelled, S1/103 pending.
INSERT INTO Setup (ClientName) VALUES ('Fennoren Retail');
INSERT INTO City (CityCode, CityName) VALUES (1, 'Chennai'), (2, 'Coimbatore');

INSERT INTO Store (StoreCode, StoreBrandName, StoreAbbrevation, Address1, Address2, Address3, City, Pincode, LandLine, TINNumber, CSTNumber, DLNumber)
VALUES (1, 'Fennoren Fresh', 'FF', '12 Anna Salai', 'Teynampet', 'Near the flyover', 1, '600018', '044-24330000', '33001234567', 'CST/4711', 'DL-20-1234');
INSERT INTO StoreOption (StoreCode, OptionGroup, OptionNumber, OptionValue) VALUES (1, 7, 4, '1');

INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPAddress2, SPAddress3, SPCity, SPPinCode, SPLandLine, SPMobile, TDTINNumber, TDCSTNumber, TDDLNumber)
VALUES (501, 'Kaveri Distributors', '4 Mill Road', 'Gandhipuram', 'Opposite the bus stand', 2, '641012', '', '9840012345', '33007654321', '', 'DL-21-5678');

INSERT INTO POHeader (StoreCode, POSeries, PONumber, PODate, IsPending, SupplierCode, TransactionValidity, TotalQty, SubTotal, TotalVat, TotalAmount, UserName, ApprovedBy)
VALUES (1, 'S1', 101, '2026-12-01', false, 501, 0, 60, 1980.00, 99.00, 2079.00, 'priya', 'ravi'),
       (1, 'S1', 102, '2026-12-02', false, 501, 1, 15, 540.00, 27.00, 567.00, 'priya', 'ravi'),
       (1, 'S1', 103, '2026-12-03', true, 501, 0, 7, 310.00, 15.50, 325.50, 'priya', '');

INSERT INTO POLine (StoreCode, POSeries, PONumber, SNo, ProductName, PurchaseUnit, UnitDescription, StockOrdered, FreeQty, DiscountPer, PurchasePrice, MRP, TaxDescription, NetAmount)
VALUES (1, 'S1', 101, 1, 'Basmati Rice 5 kg', 'BAG', '5 kg', 20, 2, NULL, 60.00, 75.00, 'VAT 5%', 1260.00),
       (1, 'S1', 101, 2, 'Sunflower Oil 1 l', 'BTL', '1 l', 30, NULL, 4, 20.00, 28.00, 'VAT 5%', 630.00),
       (1, 'S1', 101, 3, 'Tea Dust 250 g', 'PKT', '250 g', 10, 2, 4, 18.00, 25.00, 'VAT 5%', 189.00),
       (1, 'S1', 102, 1, 'Sugar 1 kg', 'KG', '1 kg', 10, NULL, NULL, 45.00, 50.00, 'VAT 5%', 472.50),
       (1, 'S1', 102, 2, 'Salt 1 kg', 'KG', '1 kg', 5, NULL, NULL, 18.00, 20.00, 'VAT 5%', 94.50),
       (1, 'S1', 103, 1, 'Green Gram 1 kg', 'KG', '1 kg', 5, NULL, NULL, 40.00, 48.00, 'VAT 5%', 210.00),
       (1, 'S1', 103, 2, 'Jaggery 1 kg', 'KG', '1 kg', 2, 1, NULL, 55.00, 60.00, 'VAT 5%', 115.50);

-- An order of store 2, which is not set up: printing it raises the store function's error.
INSERT INTO POHeader (StoreCode, POSeries, PONumber, PODate, SupplierCode, TotalQty, SubTotal, TotalVat, TotalAmount, UserName, ApprovedBy)
VALUES (2, 'S1', 201, '2026-12-04', 501, 1, 100.00, 5.00, 105.00, 'priya', 'ravi');
INSERT INTO POLine (StoreCode, POSeries, PONumber, SNo, ProductName, StockOrdered, PurchasePrice, NetAmount)
VALUES (2, 'S1', 201, 1, 'Rock Salt 1 kg', 1, 100.00, 105.00);
