-- Sample data: the bills that the example prints and the tests check, all of 15-Mar-2024, series A.
INSERT INTO dbo.Setup VALUES ('Fennoren');

INSERT INTO dbo.Stores VALUES
 (1, 'Anna Nagar Pharmacy', 'Fennoren Health', 'A unit of Fennoren Retail', '12, 2nd Avenue', 'Anna Nagar', '',
  'Chennai', '600040', '9840012345', '044-26201234', '044-26205678', 'annanagar@fennoren.example', 'TN/CHN/20B/1234'),
 (2, 'Karol Bagh Medicals', '', '', '7, Ajmal Khan Road', '', '', 'New Delhi', '', '9810054321', '', '',
  'karolbagh@fennoren.example', 'DL/ND/21/5678');

-- Store 1 has no EncryptMobile&Email option, store 2 no BillHeaderMessage1.
INSERT INTO dbo.StoreOptions VALUES
 (1, 'BillHeaderMessage1', 'Tax Invoice'),
 (1, 'WaterMarkText', 'CANCELLED'),
 (2, 'WaterMarkText', 'VOID'),
 (2, 'EncryptMobile&Email', '1');

-- The mobiles of customers 6 (9811122233) and 7 (9899001122) are encrypted with the site's CryptographyKey.
INSERT INTO dbo.Customers VALUES
 (5, 'Ravi Kumar', '45, Lake View Road', 'K K Nagar', 'Near Bus Depot', 'Chennai', '600078', '044-24341234', '9876543210'),
 (6, 'Meena Sharma', '3, Pusa Road', '', '', 'New Delhi', '0', '', '6bxDdtvIfGFH0CHBcdJKoYjiHlhp5zDjoseuwb9mTeI='),
 (7, 'Arjun Mehta', '18, Rajendra Place', '', '', 'New Delhi', '110008', '011-25761234', 'n8c/0cZqaRI2PFg2HS9RSXK1ZyQOppnBpADtTVEoq64=');

INSERT INTO dbo.BillHeader (BillDate, BillSeries, BillNumber, StoreCode, TransId, TransactionValidity, CustomerCode,
    CustomerName, CAddress1, CAddress2, CAddress3, CPhone, DoctorName, PatientName, GSTNumber, StoreGSTIN,
    PODStateName, PODState, BillAmount, ROD, TaxType, SGST, CGST, IGST, UTGST, DiscountAmount) VALUES
 -- A1001: a registered customer's retail invoice with SGST and CGST, three items and every kind of payment.
 ('2024-03-15', 'A', 1001, 1, 1, 0, 5, '', '', '', '', '', 'Dr. Lakshmi Rao', 'Ravi Kumar', '33AAACR1234F1Z5',
  '33AABCF5678G1Z2', 'Tamil Nadu', '33', 1150.00, 0.40, 1, 61.59, 61.59, 0, 0, 5.00),
 -- A1002: a walk-in's sales return with IGST, cancelled.
 ('2024-03-15', 'A', 1002, 1, 2, 1, 0, 'Suresh Babu', '9, Temple Street', 'Mylapore', '', '9445566778', '', '', '',
  '33AABCF5678G1Z2', 'Kerala', '32', 240.00, 0, 2, 0, 0, 25.71, 0, 0),
 -- A1003: a customer with an encrypted mobile at store 2, with UTGST and CGST.
 ('2024-03-15', 'A', 1003, 2, 60, 0, 6, '', '', '', '', '', '', '', '', '07AABCF5678G1Z9', 'Delhi', '07',
  120.00, 0, 3, 0, 6.43, 0, 6.43, 0),
 -- A1005: a customer with a landline and an encrypted mobile at store 2, no tax.
 ('2024-03-15', 'A', 1005, 2, 1, 0, 7, '', '', '', '', '', '', '', '', '07AABCF5678G1Z9', 'Delhi', '07',
  10.00, 0, 0, 0, 0, 0, 0, 0),
 -- A1004: a walk-in's sale of five items with no tax.
 ('2024-03-15', 'A', 1004, 1, 60, 0, 0, 'Walk-in', '', '', '', '0', '', '', '', '', '', '', 50.00, 0, 0, 0, 0, 0, 0, 0);

INSERT INTO dbo.BillDetail VALUES
 ('2024-03-15', 'A', 1001, 1, 1, 'Paracetamol 500mg Tab', '30049099', 'PCM2401', '2026-08-31', 10, 0, 2.50, 25.00, 'GST 12%', 2.68, 0, 25.00),
 ('2024-03-15', 'A', 1001, 1, 2, 'Cough Syrup 100ml', '30049011', 'CS0932', '2025-12-31', 1, 1, 95.00, 95.00, 'GST 12%', 9.64, 5.00, 90.00),
 ('2024-03-15', 'A', 1001, 1, 3, 'Insulin Pen 3ml', '30043110', 'IN7781', '2025-06-30', 1, 0, 1034.60, 1034.60, 'GST 12%', 110.86, 0, 1034.60),
 ('2024-03-15', 'A', 1002, 1, 1, 'Glucometer Strips 50s', '38220090', 'GS1120', '2025-10-31', 2, 0, 120.00, 240.00, 'GST 12%', 25.71, 0, 240.00),
 ('2024-03-15', 'A', 1003, 2, 1, 'Hand Sanitizer 200ml', '38089400', 'HS0451', '2026-01-31', 1, 0, 120.00, 120.00, 'GST 12%', 12.86, 0, 120.00),
 ('2024-03-15', 'A', 1005, 2, 1, 'Cotton Roll 50g', '30051090', 'CR1', NULL, 1, 0, 10.00, 10.00, 'NIL', 0, 0, 10.00),
 ('2024-03-15', 'A', 1004, 1, 1, 'Cotton Roll 50g', '30051090', 'CR1', NULL, 1, 0, 10.00, 10.00, 'NIL', 0, 0, 10.00),
 ('2024-03-15', 'A', 1004, 1, 2, 'Bandage 5cm', '30059090', 'BD2', NULL, 1, 0, 10.00, 10.00, 'NIL', 0, 0, 10.00),
 ('2024-03-15', 'A', 1004, 1, 3, 'Gauze Swab', '30059040', 'GZ3', NULL, 1, 0, 10.00, 10.00, 'NIL', 0, 0, 10.00),
 ('2024-03-15', 'A', 1004, 1, 4, 'Surgical Tape', '30051020', 'ST4', NULL, 1, 0, 10.00, 10.00, 'NIL', 0, 0, 10.00),
 ('2024-03-15', 'A', 1004, 1, 5, 'Face Mask', '63079090', 'FM5', NULL, 1, 0, 10.00, 10.00, 'NIL', 0, 0, 10.00);

INSERT INTO dbo.BillPayments VALUES
 ('2024-03-15', 'A', 1001, 1, 'Credit', '', '', 200.00, 0),
 ('2024-03-15', 'A', 1001, 1, 'Cash', '', '', 500.00, 0),
 ('2024-03-15', 'A', 1001, 1, 'CreditCard', 'Visa', 'XXXX4321', 300.00, 0),
 ('2024-03-15', 'A', 1001, 1, 'Coupon', 'Festive', 'CPN77', 50.00, 0),
 ('2024-03-15', 'A', 1001, 1, 'GV', '', 'GV1001', 100.00, 0),
 ('2024-03-15', 'A', 1002, 1, 'Cash', '', '', 240.00, 0),
 ('2024-03-15', 'A', 1003, 2, 'Cash', '', '', 120.00, 0),
 ('2024-03-15', 'A', 1004, 1, 'Cash', '', '', 50.00, 0),
 ('2024-03-15', 'A', 1005, 2, 'Cash', '', '', 10.00, 0);

INSERT INTO dbo.CPaymentInformation VALUES ('2024-03-15', 'A', 1001, 1, 5, 200.00, 'Pay by month end');
