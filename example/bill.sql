-- A sample bill: store 1, 2026-12-01, bill A125, with two lines.
INSERT INTO Store VALUES (1, 'Lotus Spa', '12 Park Street', 'First Floor', 'Near the Station', 'Chennai', '600001', '044-2811234', 'STC-4711');
INSERT INTO Customer VALUES (7, 'Meera Raman', '4 Lake View Road', '', '', 'Chennai', '600028', '044-2499876', '98400 12345');
INSERT INTO Setup VALUES (1, 'Fennoren Shop');
INSERT INTO OptionGroup VALUES (1, 'Bill');
INSERT INTO OptionParameter VALUES (1, 1, 'PrintPatient', 'Y');
INSERT INTO NumberSeries VALUES ('A');
INSERT INTO BillHeader VALUES (1, '2026-12-01', 'A', 125, 7, 'Meera Raman', '14:30', 1550.50, 1550.50, 186.06, 0.44, 0, 0, 'anita');
INSERT INTO BillDetail VALUES (1, '2026-12-01', 'A', 125, 1, 'Head Massage', 'Kavitha', 1200, 1200, 12);
INSERT INTO BillDetail VALUES (1, '2026-12-01', 'A', 125, 2, 'Manicure', 'Divya', 350.50, 350.50, 12);
