-- The program's own database tempscan.accdb. Rows are found by position in ID order.

-- Settings, one cell per setting (see where the code reads them); a NULL cell is filled with its
-- default by the program. Row 3 (ID 3) cols 3-14 are the serial settings given to a new unit.
CREATE TABLE GenInfo (ID INTEGER PRIMARY KEY, c1 TEXT, c2 INT, c3 INT, c4 INT, c5 INT, c6 INT,
  c7 INT, c8 INT, c9 TEXT, c10 TEXT, c11 TEXT, c12 TEXT, c13 TEXT, c14 TEXT, c15 TEXT, c16 TEXT,
  c17 TEXT, c18 TEXT, c19 TEXT, c20 INT, c21 TEXT, c22 TEXT, c23 INT, c24 TEXT, c25 TEXT, c26 TEXT,
  c27 TEXT, c28 TEXT, c29 TEXT, c30 BOOLEAN);
WITH RECURSIVE n(ID) AS (SELECT 1 UNION ALL SELECT ID + 1 FROM n WHERE ID < 13)
INSERT INTO GenInfo (ID) SELECT ID FROM n;
UPDATE GenInfo SET c3 = 0, c4 = 6, c5 = 3, c6 = 2, c7 = 2, c8 = 0, c9 = 'Com1', c10 = '9600',
  c11 = '8', c12 = '2', c13 = 'None', c14 = 'None' WHERE ID = 3;
UPDATE GenInfo SET c30 = 0 WHERE ID = 11;

-- The units; TempScanID names each unit's database t-<TempScanID>.accdb.
CREATE TABLE TempScanNames (ID INTEGER PRIMARY KEY, TempScanID INT, TempScanName TEXT, PortIndex INT,
  BaudIndex INT, DataBitsIndex INT, StopBitsIndex INT, ParityIndex INT, HandshakeIndex INT,
  PortName TEXT, BaudRate TEXT, DataBits TEXT, StopBits TEXT, Parity TEXT, Handshake TEXT,
  c15 TEXT, c16 TEXT, c17 TEXT, c18 TEXT, c19 TEXT, c20 TEXT, c21 TEXT, c22 TEXT, c23 TEXT, c24 TEXT);
INSERT INTO TempScanNames (TempScanID, TempScanName, PortIndex, BaudIndex, DataBitsIndex,
  StopBitsIndex, ParityIndex, HandshakeIndex, PortName, BaudRate, DataBits, StopBits, Parity, Handshake)
SELECT 1, 'TempScan 1', c3, c4, c5, c6, c7, c8, c9, c10, c11, c12, c13, c14 FROM GenInfo WHERE ID = 3;

-- Column names: History = the history log's columns (ID, TimeandDate, Xposition, channels
-- Ch001-Ch216 with the channel number in characters 3-5, ten spares); Setp1/2/3 = the setp
-- columns of the three setp sets (ID, then set point fields 1-74, 75-148 and 149-228).
CREATE TABLE fields (ID INTEGER PRIMARY KEY, Description TEXT, History TEXT, Setp1 TEXT,
  Setp2 TEXT, Setp3 TEXT);
WITH RECURSIVE n(ID) AS (SELECT 1 UNION ALL SELECT ID + 1 FROM n WHERE ID < 229)
INSERT INTO fields (ID, History, Setp1, Setp2, Setp3)
SELECT ID,
  CASE WHEN ID = 1 THEN 'ID' WHEN ID = 2 THEN 'TimeandDate' WHEN ID = 3 THEN 'Xposition'
    WHEN ID <= 219 THEN 'Ch' || printf('%03d', ID - 3) ELSE 'Spare' || (ID - 219) END,
  CASE WHEN ID = 1 THEN 'ID' WHEN ID = 25 THEN 'tempscandis' WHEN ID = 26 THEN 'chandis'
    WHEN ID = 27 THEN 'chanassoc1' WHEN ID <= 75 THEN 'f' || (ID - 1) END,
  CASE WHEN ID = 1 THEN 'ID' WHEN ID <= 75 THEN 'f' || (ID + 73) END,
  CASE WHEN ID = 1 THEN 'ID' WHEN ID <= 81 THEN 'f' || (ID + 147) END
FROM n;
