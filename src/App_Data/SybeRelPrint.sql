-- The order that the development page SybeRelPrint.aspx shows: store 2, PO 34 of 2016-06-24, pending.
INSERT INTO Setup VALUES ('Fennoren Demo');
INSERT INTO Store VALUES (2, 'SybeRel Stores', '4 Market Street', 'Fort', '', '400001', '', '9820012345', 'TIN27002', 2);
INSERT INTO City VALUES (1, 'Pune');
INSERT INTO Supplier VALUES ('SUP1', 'Deccan Foods', '21 Mill Road', '', '', 1, '411001', '020-5551234', '', 'TIN27777');
INSERT INTO POHeader VALUES (1, 2, 'PO', 34, '2016-06-24', 1, 0, 'SUP1', 30, 1800, 90);
INSERT INTO PODetail VALUES (1, 1, 'F100', 'Wheat flour 10kg', '8900000001007', 20, 60, 50, 'VAT 5%', 50, 0, 0, 0, 1000);
INSERT INTO PODetail VALUES (1, 2, 'F200', 'Sugar 5kg', '8900000002004', 10, 90, 80, 'VAT 5%', 40, 0, 0, 2, 800);
