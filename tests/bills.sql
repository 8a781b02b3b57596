-- The tests' bills, all on 2026-12-01, series AB, at stores 901, 902 and 0. Loaded anew by each run.
DELETE FROM Bill WHERE StoreCode IN (901, 902, 0);
DELETE FROM Store WHERE StoreCode IN (901, 902, 0);
DELETE FROM Customer WHERE CustomerCode = 1001;

INSERT INTO Store VALUES
    (901, 'FENNOREN RETAIL', 'Fennoren Fresh', 'MG ROAD', 'block b', 'near park', 'BENGALURU', '560001', '080-4000',
     '29ABCDE1234F1Z5', 'DL-42'),
    (0, 'FENNOREN HQ', NULL, 'hq road', NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (902, 'FENNOREN OUTLET', '  ', NULL, 'station road', NULL, 'mysuru', NULL, NULL, NULL, NULL);
INSERT INTO Customer VALUES (1001, 'Asha Rao', '9800011111');

INSERT INTO Bill (StoreCode, BillDate, BillSeries, BillNumber, TaxType, CustomerCode, SalesManDetails, SalesmanName,
                  UserName, DiscountAmount, OtherDiscountAmount, SGST, UTGST, CGST, BillAmount, BalancePaid) VALUES
    (901, '2026-12-01', 'AB', 1, 1, 1001, '17:Meena', 'Ravi', 'cashier1', 25.50, 10, 45.00, NULL, 45.00, 1180.00, 20.00),
    (901, '2026-12-01', 'AB', 2, 3, NULL, NULL, NULL, NULL, NULL, NULL, 12.00, 30.00, 30.00, 560.00, NULL),
    (901, '2026-12-01', 'AB', 3, 2, NULL, NULL, NULL, NULL, NULL, NULL, 12.00, 30.00, 30.00, 560.00, NULL),
    (901, '2026-12-01', 'AB', 4, 4, NULL, NULL, NULL, NULL, NULL, NULL, 12.00, 30.00, 30.00, 560.00, NULL),
    (901, '2026-12-01', 'AB', 5, 1, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 900.00, NULL),
    (901, '2026-12-01', 'AB', 6, 1, 4242, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 100.00, NULL),
    (901, '2026-12-01', 'AB', 7, 1, 0, '17:Meena', '', NULL, NULL, 7.5, NULL, NULL, NULL, 1000.00, NULL),
    (902, '2026-12-01', 'AB', 1, 1, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 100.00, NULL),
    (0, '2026-12-01', 'AB', 1, 1, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 100.00, NULL);

INSERT INTO BillLine (StoreCode, BillDate, BillSeries, BillNumber, SNo, IsBilledItem, EANCode, HSNCode, ProductName,
                      Article, Size, Quantity, MRP, Discount, PDiscountAmt, GrossAmount, CSTValue, LSTValue,
                      LocalSalesTax, TaxAmount, TransactionAmount) VALUES
    (901, '2026-12-01', 'AB', 1, 1, true, '8900001', '6205', 'BLUE COTTON SHIRT', 'A12', 'M', 2, 600, '10%', 0,
     1000, 4.5, 4.5, '4.5%', 90, 1180),
    (901, '2026-12-01', 'AB', 1, 2, false, '8900002', '4819', 'gift box', '', '', 1, 0, '0%', 0, 0, 0, 0, '0%', 0, 0),
    (901, '2026-12-01', 'AB', 2, 1, true, '8900003', '6109', 'tee', 'T1', 'S', 1, 560, '0%', 0, 500, 6, 6, '6%', 60, 560),
    (901, '2026-12-01', 'AB', 3, 1, true, '8900003', '6109', 'tee', 'T1', 'S', 1, 560, '0%', 0, 500, 6, 6, '6%', 60, 560),
    (901, '2026-12-01', 'AB', 4, 1, true, '8900003', '6109', 'tee', 'T1', 'S', 1, 560, '0%', 0, 500, 6, 6, '6%', 60, 560),
    (901, '2026-12-01', 'AB', 5, 1, true, '8900004', '6203', 'DENIM JEANS', '', '32', 1, 500, '5%', 0, 475, 0, 0, '0%', 0, 475),
    (901, '2026-12-01', 'AB', 5, 2, false, '8900005', '6217', 'BELT', 'B7', '', 1, 0, '0%', 0, 0, 0, 0, '0%', 0, 0),
    (901, '2026-12-01', 'AB', 5, 3, false, '8900006', '4819', 'bag', '', '', 1, 0, '0%', 0, 0, 0, 0, '0%', 0, 0),
    (901, '2026-12-01', 'AB', 5, 4, true, '8900007', '6109', 'polo tee', 'P2', 'L', 1, 450, '10%', 25, 425, 0, 0, '0%', 0, 425),
    (901, '2026-12-01', 'AB', 6, 1, true, '8900003', '6109', 'tee', 'T1', 'S', 1, 100, '0%', 0, 100, 0, 0, '0%', 0, 100),
    (901, '2026-12-01', 'AB', 7, 1, true, '8900003', '6109', 'tee', 'T1', 'S', 1, 1000, '0%', 0, 1000, 0, 0, '0%', 0, 1000),
    (902, '2026-12-01', 'AB', 1, 1, true, '8900003', '6109', 'tee', 'T1', 'S', 1, 100, '0%', 0, 100, 0, 0, '0%', 0, 100),
    (0, '2026-12-01', 'AB', 1, 1, true, '8900003', '6109', 'tee', 'T1', 'S', 1, 100, '0%', 0, 100, 0, 0, '0%', 0, 100);

INSERT INTO BillPayment VALUES
    (901, '2026-12-01', 'AB', 1, 1, 'Cash', 'Tender', 1200),
    (901, '2026-12-01', 'AB', 7, 1, 'Cash', 'Tender', 500),
    (901, '2026-12-01', 'AB', 7, 2, 'Card', 'Visa', 300.5),
    (901, '2026-12-01', 'AB', 7, 3, 'Voucher', 'Gift', 199.5);

-- A series with a quote, for the NumberSeries filter.
INSERT INTO Bill (StoreCode, BillDate, BillSeries, BillNumber, TaxType, BillAmount) VALUES (901, '2026-12-01', 'O''K', 1, 1, 100);
INSERT INTO BillLine (StoreCode, BillDate, BillSeries, BillNumber, SNo, ProductName, Quantity, MRP, GrossAmount, TransactionAmount)
    VALUES (901, '2026-12-01', 'O''K', 1, 1, 'tee', 1, 100, 100, 100);
