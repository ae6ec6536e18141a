-- A small sample: two stores and their print options, and transfer TO125 of three lines from store 1 to store 2.
INSERT INTO Setup (ClientName) VALUES ('Sample Pharma Retail');

INSERT INTO Store (StoreCode, StoreName, Address1, Address2, Address3, Pincode, LandLine, TINNumber, DLNumber, GSTNumber, ValueDecimals, QuantityDecimals) VALUES
    (1, 'Main Store', '12 Market Road', 'Gandhi Nagar', 'Chennai', '600020', '044-2441100', 'TIN1001', 'DL-TN-1001', '33AAAAA1001A1Z5', 2, 0),
    (2, 'Branch Store', '4 Lake View', '', 'Madurai', '625001', '0452-233000', 'TIN2002', 'DL-TN-2002', '33BBBBB2002B1Z6', 2, 0);

INSERT INTO StoreOption (StoreCode, OptionGroup, OptionName, OptionValue) VALUES
    (1, 'Print', 'A4', -1),
    (1, 'Print', 'IndicatorForSingleQuantity', -1),
    (1, 'Print', 'UnitMrpInsteadOfMrp', -1);

INSERT INTO TransferOut (StoreCode, TransferOutSeries, TransferOutNumber, TransferOutDate, TransferOutTime, ToStoreCode, UserName, Remarks) VALUES
    (1, 'TO', 125, '2026-12-01', '10:45', 2, 'ravi', 'Urgent stock for the weekend');

INSERT INTO TransferOutDetail (StoreCode, TransferOutSeries, TransferOutNumber, LineNumber, ProductCode, ProductName, BatchDescription, ExpiryDate, PurchaseUnit, Quantity, MRP) VALUES
    (1, 'TO', 125, 1, 'P300', 'Paracetamol 500mg', 'B2231', '2027-08-31', 10, 30, 25.00),
    (1, 'TO', 125, 2, 'P120', 'Cough Syrup 100ml', 'CS77', '2027-03-31', 1, 5, 98.50),
    (1, 'TO', 125, 3, 'P555', 'Bandage Roll', '', NULL, 1, 12, 15.00);
