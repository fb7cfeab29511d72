-- The tests' own rows; every bill is dated 2026-12-01.
INSERT INTO Store VALUES (1, 'Lotus Spa', '12 Park Street', 'First Floor', 'Near the Station', 'Chennai', '600001', '044-2811234', 'STC-4711');
INSERT INTO Store (StoreCode, CityName) VALUES (2, 'Mumbai');
INSERT INTO Customer VALUES (7, 'Meera Raman', '4 Lake View Road', '', '', 'Chennai', '600028', '044-2499876', '98400 12345');
INSERT INTO Customer (CustomerCode, CustomerName, CAAddress2, CACityName, CALandLine) VALUES (8, 'Ravi', 'Block C', 'Madurai', '0452-22001');
INSERT INTO Customer (CustomerCode, CustomerName, CAMobile) VALUES (9, 'Asha', '98840 55555');
INSERT INTO Customer (CustomerCode, CustomerName) VALUES (10, 'Gopal');
INSERT INTO Setup VALUES (1, 'Fennoren Shop');
INSERT INTO OptionGroup VALUES (1, 'Bill');
INSERT INTO OptionParameter VALUES (1, 1, 'PrintPatient', 'Y');
INSERT INTO NumberSeries VALUES ('A'), ('B'), ('C'), ('D');
INSERT INTO BillHeader VALUES (1, '2026-12-01', 'A', 125, 7, 'Meera Raman', '14:30', 999, 1550.50, 186.06, 0.44, 0, 0, 'anita');
INSERT INTO BillDetail VALUES (1, '2026-12-01', 'A', 125, 1, 'Head Massage', 'Kavitha', 1200, 1200, 12),
    (1, '2026-12-01', 'A', 125, 2, 'Manicure', 'Divya', 350.50, 350.50, 12);
INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, CustomerCode, CustomerName, BillTime, TotalVAT, DiscountPercentage)
    VALUES (1, '2026-12-01', 'B', 1, 8, '', '10:00', 0, 0), (1, '2026-12-01', 'B', 2, 9, '', '10:00', 0, 0),
    (1, '2026-12-01', 'B', 3, 10, '', '10:00', 0, 0), (1, '2026-12-01', 'B', 4, NULL, 'Walk-in Guest', '10:00', 0, 0),
    (1, '2026-12-01', 'C', 1, NULL, '', '10:00', 0, 0), (1, '2026-12-01', 'C', 2, NULL, '', '10:00', 0, 0),
    (1, '2026-12-01', 'C', 3, NULL, '', '10:00', 0, 0), (1, '2026-12-01', 'D', 1, NULL, '', '10:00', 0.40, 100),
    (1, '2026-12-01', 'D', 2, NULL, '', '10:00', 5, 100), (2, '2026-12-01', 'A', 1, NULL, '', '10:00', 0, 0),
    (3, '2026-12-01', 'A', 1, NULL, '', '10:00', 0, 0), (1, '2026-12-01', 'A', 99, 99, '', '10:00', 0, 0),
    (0, '2026-12-01', 'A', 1, NULL, '', '10:00', 0, 0);
INSERT INTO BillDetail VALUES (1, '2026-12-01', 'C', 2, 1, 'Pedicure', 'Divya', 400, 400, NULL);
INSERT INTO BillDetail SELECT 1, '2026-12-01', 'C', 3, n, 'Facial', 'Kavitha', 10, 10, 12 FROM generate_series(1, 32) n;
