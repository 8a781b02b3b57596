-- An example bill to print: store 1, 2026-12-01, series AB, number 1. Run it again to put it back as it was.
DELETE FROM Bill WHERE StoreCode = 1;
DELETE FROM Store WHERE StoreCode = 1;
DELETE FROM Customer WHERE CustomerCode = 5001;

INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, CityName, Pincode, LandLine, GSTNumber, DLNumber)
    VALUES (1, 'FENNOREN RETAIL', 'Fennoren', '12 MG ROAD', 'ashok nagar', 'BENGALURU', '560001', '080-2555 0101',
            '29AAACF1234A1Z5', 'DL No : KA-B-20/1234');
INSERT INTO Customer VALUES (5001, 'Asha Rao', '9800011111');
INSERT INTO Bill (StoreCode, BillDate, BillSeries, BillNumber, TaxType, CustomerCode, SalesManDetails, UserName,
                  DiscountAmount, OtherDiscountAmount, SGST, CGST, BillAmount, BalancePaid)
    VALUES (1, '2026-12-01', 'AB', 1, 1, 5001, '17:Meena', 'Ravi', 100, 20, 29.25, 29.25, 1228.50, 71.50);
INSERT INTO BillLine (StoreCode, BillDate, BillSeries, BillNumber, SNo, IsBilledItem, EANCode, HSNCode, ProductName,
                      Article, Size, Quantity, MRP, Discount, GrossAmount, CSTValue, LSTValue, LocalSalesTax, TaxAmount,
                      TransactionAmount)
    VALUES (1, '2026-12-01', 'AB', 1, 1, true, '8901234500011', '6205', 'COTTON SHIRT', 'SH-101', 'L', 1, 1299, '10%',
            1170, 2.5, 2.5, '2.5%', 58.5, 1228.50),
           (1, '2026-12-01', 'AB', 1, 2, false, '8901234500028', '4819', 'GIFT BOX', '', '', 1, 0, '0%', 0, 0, 0, '0%', 0, 0);
INSERT INTO BillPayment VALUES (1, '2026-12-01', 'AB', 1, 1, 'Cash', 'Tender', 1000),
                               (1, '2026-12-01', 'AB', 1, 2, 'Card', 'Visa', 300);
