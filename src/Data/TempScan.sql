-- The main database TempScan.accdb: the general settings (GenInfo, read by row and column
-- position) and the list of TempScan units with their port A settings (TempScanNames).
CREATE TABLE GenInfo (GenInfoKey INTEGER PRIMARY KEY, Info1 TEXT, Info2 TEXT, Info3 TEXT, Info4 TEXT, Info5 TEXT, Info6 TEXT, Info7 TEXT, Info8 TEXT, Info9 TEXT, Info10 TEXT, Info11 TEXT, Info12 TEXT, Info13 TEXT, Info14 TEXT, Info15 TEXT, Info16 TEXT);
-- Row 0: column 5 the selected unit's row, column 7 auto-connect.
-- Row 1: port P, the six combos' indexes in columns 1 to 6 and their texts in 11 to 16.
-- Row 2: column 1 the colour for updating set points, column 2 disconnect on error, columns 3 to 14
-- the serial settings a new unit starts with (3 to 8 indexes, 9 to 14 texts).
-- Row 10: column 1 the status update seconds.
INSERT INTO GenInfo (GenInfoKey, Info5, Info7) VALUES (0, '0', '0');
INSERT INTO GenInfo (GenInfoKey, Info1, Info2, Info3, Info4, Info5, Info6, Info11, Info12, Info13, Info14, Info15, Info16)
    VALUES (1, '0', '6', '3', '0', '2', '0', '/dev/ttyS0', '9600', '8', '1', 'None', 'None');
INSERT INTO GenInfo (GenInfoKey, Info1, Info2, Info3, Info4, Info5, Info6, Info7, Info8, Info9, Info10, Info11, Info12, Info13, Info14)
    VALUES (2, 'Yellow', '0', '0', '6', '3', '0', '2', '0', '/dev/ttyS0', '9600', '8', '1', 'None', 'None');
INSERT INTO GenInfo (GenInfoKey) VALUES (3), (4), (5), (6), (7), (8), (9);
INSERT INTO GenInfo (GenInfoKey, Info1) VALUES (10, '10');
-- Column 0 a key number, 1 the ID (the primary key: Add keeps the IDs unique), 2 the name, 3 to 8
-- the indexes of the A combos (port, baud rate, data bits, stop bits, parity, flow control), 9 to 14
-- their texts; 15 to 24 spare.
CREATE TABLE TempScanNames (TempScanKey INTEGER, ID INTEGER PRIMARY KEY, TempScanName TEXT, PortIndex1 INTEGER, PortIndex2 INTEGER, PortIndex3 INTEGER, PortIndex4 INTEGER, PortIndex5 INTEGER, PortIndex6 INTEGER, PortText1 TEXT, PortText2 TEXT, PortText3 TEXT, PortText4 TEXT, PortText5 TEXT, PortText6 TEXT, Spare15 TEXT, Spare16 TEXT, Spare17 TEXT, Spare18 TEXT, Spare19 TEXT, Spare20 TEXT, Spare21 TEXT, Spare22 TEXT, Spare23 TEXT, Spare24 TEXT);
INSERT INTO TempScanNames (TempScanKey, ID, TempScanName, PortIndex1, PortIndex2, PortIndex3, PortIndex4, PortIndex5, PortIndex6,
    PortText1, PortText2, PortText3, PortText4, PortText5, PortText6)
    VALUES (1, 1, 'TempScan 1', 0, 6, 3, 0, 2, 0, '/dev/ttyS0', '9600', '8', '1', 'None', 'None');
