-- A small sample: a store, a customer store, an option row and one sale bill, A42 of
-- 2026-12-16 at store 101, with lines in two VAT rates. Loading it again resets it.
DELETE FROM SaleInfo WHERE StoreCode = 101;
DELETE FROM StoreOption WHERE StoreCode = 101;
DELETE FROM Store WHERE StoreCode IN (101, 102);

INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, CityName, Pincode, LandLine, Fax, DLNumber, TINNumber, CSTNumber)
VALUES (101, 'Fennoren Central Store', 'Fennoren', 'Warehouse 3, ', 'Industrial Estate', 'Kochi', '682030', '0484-2400100', '0484-2400101', 'DL-KL-1001', 'TIN-32010001', 'CST-501'),
       (102, 'Fennoren Branch Thrissur', '', 'Round North, ', 'Near Town Hall', 'Thrissur', '680001', '0487-2330200', '', 'DL-KL-2002', 'TIN-32020002', '');

INSERT INTO StoreOption (StoreCode, ParamKey, OptionValue) VALUES (101, 'Precision4Quantity', '0');

INSERT INTO SaleInfo (StoreCode, BillDate, BillSeries, BillNumber, TransID, CustomerCode, GrossAmount, DiscountAmount, TotalVAT, ROD, BillAmount, AdditionalInformation)
VALUES (101, '2026-12-16', 'A', 42, 1, '102', 1436.30, 10.00, 98.25, 0.30, 1436.00, 'Transfer for the Christmas week');

INSERT INTO SaleDetail (StoreCode, BillDate, BillSeries, BillNumber, SNo, ProductName, SaleUnit, BatchDescription, ExpDate, Quantity, FreeQty, Tax, MRP, Price, DiscountAmount, TaxAmount, BillAmount)
VALUES (101, '2026-12-16', 'A', 42, 1, 'Paracetamol 500 mg', 'Strip', 'B2301', '2028-03-31', 20, 2, 5.00, 25.00, 19.0476, 0.00, 19.05, 400.00),
       (101, '2026-12-16', 'A', 42, 2, 'Cough syrup 100 ml', 'Bottle', 'C118', '2027-09-30', 10, 0, 12.50, 70.00, 55.5556, 10.00, 68.19, 615.30),
       (101, '2026-12-16', 'A', 42, 3, 'Vitamin C 500 mg', 'Strip', 'V77', '2027-12-31', 12, 0, 5.00, 40.00, 33.3333, 0.00, 11.01, 421.00);
