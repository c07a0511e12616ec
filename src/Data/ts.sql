-- loadshed
-- One row per temperature channel (ID = channel number): the channel name that FRMloadshed copies
-- from setp, and the load shed order, 0 for a channel that is not shed.
CREATE TABLE loadshed (ID INTEGER PRIMARY KEY, chandis TEXT, shedorder INTEGER);
WITH RECURSIVE c(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM c WHERE n < 200)
INSERT INTO loadshed (ID, chandis, shedorder) SELECT n, '', 0 FROM c;
