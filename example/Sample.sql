-- Sample rows for the example: one city, one store, one supplier and purchase order A1001 of
-- store 1, dated 2026-12-01 and not pending, with lines at two tax rates. Loading it again
-- puts the same rows back.
DELETE FROM PODetail WHERE StoreCode = 1 AND POSeries = 'A' AND PONumber = 1001;
DELETE FROM POHeader WHERE StoreCode = 1 AND POSeries = 'A' AND PONumber = 1001;
DELETE FROM Supplier WHERE SupplierCode = '7';
DELETE FROM Store WHERE StoreCode = 1;
DELETE FROM City WHERE CityCode = 5;

INSERT INTO City (CityCode, CityName) VALUES (5, 'Chennai');
INSERT INTO Store (StoreCode, Address1, Address2, Address3, City, Pincode, LandLine, Fax, CSTNumber, TINNumber)
    VALUES (1, 'Sample Trading Company', '12 Anna Salai', 'Teynampet', 5, '600018',
            '044-2433 1000', '044-2433 1001', '33761234567', '33761234568');
INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPCity, SPPinCode, TDTINNumber, TDCSTNumber)
    VALUES ('7', 'Kaveri Foods & Spices', '4 Mill Road', 5, '600032', '33769876543', '33769876544');
INSERT INTO POHeader (StoreCode, POSeries, PONumber, PODate, IsPending, SupplierCode, TotalVat)
    VALUES (1, 'A', 1001, '2026-12-01', false, '7', 421.50);
INSERT INTO PODetail (StoreCode, POSeries, PONumber, LineNumber, EANCode, ProductName, StockOrdered,
                      UnitDescription, PurchasePrice, TotalPrice, TaxDescription, Vat, NetAmount)
    VALUES (1, 'A', 1001, 1, '8901234500011', 'Basmati Rice 5 kg', 10, 'BAG', 420.00, 4200.00, '5%', 210.00, 4200.00),
           (1, 'A', 1001, 2, '8901234500028', 'Turmeric Powder 200 g', 24, 'PKT', 38.50, 924.00, '12.5%', 115.50, 924.00),
           (1, 'A', 1001, 3, '8901234500035', 'Toor Dal 1 kg', 20, 'PKT', 96.00, 1920.00, '5%', 96.00, 1920.00);
