-- Sample data for the example: load after db/schema.sql.
-- Store 1 has its own headings and terms file; store 2 has neither, and no cities.
INSERT INTO Cities VALUES (1, 'CHENNAI'), (2, 'MADURAI');

INSERT INTO Stores (StoreCode, StoreName, StoreBrandName, StoreBrandName1, Address1, Address2, Address3, City, Pincode, LandLine, TINNumber, Precision) VALUES
    (1, 'Anna Nagar Store', 'Riverside Wines', 'RIVERSIDE', '12 Main St', 'Block B', 'Near Park', 1, '600040', '044-2626 1234', '33012345678', 2),
    (2, 'Lake Road Depot', '', '', '4 Lake Rd', '', '', 0, '', '', '', 0);

INSERT INTO StoreOptions VALUES
    (1, 'InvoicePrintHeaderMessage1', 'GOODS RECEIPT NOTE'),
    (1, 'PurchaseReturnPrintHeader', 'PURCHASE RETURN NOTE');

INSERT INTO Suppliers VALUES
    ('S001', 'Coastal Breweries Ltd', '7 Harbour Rd', '', 'Ennore', 1, '600057', '044-2575 0000', '33098765432');

INSERT INTO PRPlanMaster VALUES (1, 'Damaged stock');

INSERT INTO GRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, TransID, SupplierCode, GRNTime, UserName, InvoiceNumber, InvoiceDate,
        POSeries, PONumber, PODate, DueDate, GrossAmount, NetTax, NetAmount, InvoiceAmount, OtherDebits, OtherCredits, TotalItems, Remarks) VALUES
    (1, '2026-11-02', 'GRN', 101, 3, 'S001', '10:30', 'ravi', 'INV-5531', '2026-10-30', 'PO', '45', '2026-10-25', '2026-12-01',
        1002.00, 140.28, 1142.28, 1120.00, 10.00, 5.00, 3, 'Two cases short-dated'),
    (1, '2026-11-05', 'PR', 7, 4, 'S001', '16:05', 'ravi', 'DN-77', '2026-11-05', '', '', NULL, NULL,
        309.00, 43.26, 352.26, 352.26, 0, 0, 2, 'Broken in transit'),
    (2, '2026-11-06', 'GRN', 201, 3, 'S001', '09:15', 'meena', 'INV-5540', '2026-11-06', '', '', NULL, '2026-12-06',
        300.00, 42.00, 342.00, 342.00, 0, 0, 1, ''),
    (2, '2026-11-08', 'PR', 9, 4, 'S001', '11:45', 'meena', 'DN-80', '2026-11-08', '', '', NULL, NULL,
        25.00, 3.50, 28.50, 28.50, 0, 0, 1, '');

INSERT INTO GRNDetail (StoreCode, GRNDate, GRNSeries, GRNNumber, SNo, ProductName, SizeName, StockReceived, StockReceivedNew, StockReceived4PR,
        MRP, BaseMRP, PPrice, PTax, BaseValue, TotalTax, TotalAmount) VALUES
    (1, '2026-11-02', 'GRN', 101, 1, 'Premium Lager', '650ml', 24, 2, 0, 120.00, 100.00, 20.00, 2.80, 480.00, 67.20, 547.20),
    (1, '2026-11-02', 'GRN', 101, 2, 'Classic Stout', '330ml', 48, 2, 0, 90.00, 75.00, 8.00, 1.12, 384.00, 53.76, 437.76),
    (1, '2026-11-02', 'GRN', 101, 3, 'Dry Cider', '500ml', 12, 1, 0, 150.00, 125.00, 11.50, 1.61, 138.00, 19.32, 157.32),
    (1, '2026-11-05', 'PR', 7, 1, 'Premium Lager', '650ml', 0, -1, -12, 120.00, 100.00, 20.00, 2.80, -240.00, -33.60, -273.60),
    (1, '2026-11-05', 'PR', 7, 2, 'Dry Cider', '500ml', 0, 0, -6, 150.00, 125.00, 11.50, 1.61, -69.00, -9.66, -78.66),
    (2, '2026-11-06', 'GRN', 201, 1, 'Classic Stout', '330ml', 37.5, 1.5, 0, 90.00, 75.00, 8.00, 1.12, 300.00, 42.00, 342.00),
    (2, '2026-11-08', 'PR', 9, 1, 'Classic Stout', '330ml', 0, 0, -3, 90.00, 75.00, 8.00, 1.12, -25.00, -3.50, -28.50);

-- A temporary GRN, not yet posted.
INSERT INTO TempGRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, TransID, SupplierCode, GRNTime, UserName, InvoiceNumber, InvoiceDate,
        GrossAmount, NetTax, NetAmount, InvoiceAmount, TotalItems, Remarks) VALUES
    (1, '2026-11-07', 'GRN', 102, 37, 'S001', '12:00', 'ravi', 'INV-5560', '2026-11-07', 640.00, 89.60, 729.60, 700.00, 2, 'Awaiting count');

INSERT INTO TempGRNDetail (StoreCode, GRNDate, GRNSeries, GRNNumber, SNo, ProductName, SizeName, StockReceived, StockReceivedNew, StockReceived4PR,
        MRP, BaseMRP, PPrice, PTax, BaseValue, TotalTax, TotalAmount) VALUES
    (1, '2026-11-07', 'GRN', 102, 1, 'Premium Lager', '650ml', 24, 2, 0, 120.00, 100.00, 20.00, 2.80, 480.00, 67.20, 547.20),
    (1, '2026-11-07', 'GRN', 102, 2, 'Classic Stout', '330ml', 20, 1, 0, 90.00, 75.00, 8.00, 1.12, 160.00, 22.40, 182.40);

-- The request behind purchase return PR7 of store 1; PR9 of store 2 has none.
INSERT INTO PRRequestHeader VALUES (1, 1, '2026-11-05', 'PR', 7, '2026-11-04', 1);
