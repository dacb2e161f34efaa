-- The table catalogue that CreateDB.CreateUpdateDB reads (eSUPPORTPATH\BDATADEF.mdb):
-- level1 (levels), db (databases of a level), table1 (tables of a database), field1 (fields of a table).
-- dtype is INTEGER, DOUBLE, TEXT, DATETIME or BOOLEAN; dsize is the TEXT size; defaultval (NULL for none) goes into
-- the DDL as written; keyfield 1 marks a primary key. The build turns this script into BDATADEF.mdb.
CREATE TABLE level1 (lid INTEGER, lname TEXT);
CREATE TABLE db (dbid INTEGER, lid INTEGER, dbname TEXT);
CREATE TABLE table1 (tid INTEGER, dbid INTEGER, tname TEXT);
CREATE TABLE field1 (fid INTEGER, tid INTEGER, srno INTEGER, fname TEXT, dtype TEXT, dsize INTEGER, defaultval TEXT, keyfield INTEGER);

INSERT INTO level1 VALUES (2, 'DATA');
INSERT INTO db VALUES (1, 2, 'Masters.Mdb');
INSERT INTO table1 VALUES (1, 1, 'COMPDET'), (2, 1, 'BILLMAST'), (3, 1, 'BILLDET'), (4, 1, 'CLRBILLDET'),
                          (5, 1, 'BILLPERT'), (6, 1, 'ASSESSEE'), (7, 1, 'HELPLIST'), (8, 1, 'FORMLIST');

-- COMPDET: the companies (CompMast).
INSERT INTO field1 (tid, srno, fname, dtype, dsize, defaultval) VALUES
 (1, 1, 'TABID', 'INTEGER', 0, '0'), (1, 2, 'NAME', 'TEXT', 100, NULL), (1, 3, 'PROF', 'TEXT', 50, NULL),
 (1, 4, 'ADD1', 'TEXT', 100, NULL), (1, 5, 'ADD2', 'TEXT', 100, NULL), (1, 6, 'AREA', 'TEXT', 50, NULL),
 (1, 7, 'CITY', 'TEXT', 50, NULL), (1, 8, 'PIN', 'DOUBLE', 0, '0'), (1, 9, 'OPH', 'TEXT', 50, NULL),
 (1, 10, 'RPH', 'TEXT', 50, NULL), (1, 11, 'FAX', 'TEXT', 50, NULL), (1, 12, 'MOBILE', 'TEXT', 50, NULL),
 (1, 13, 'SERVNO', 'TEXT', 50, NULL), (1, 14, 'SERVRT', 'DOUBLE', 0, '0'), (1, 15, 'TC1', 'TEXT', 150, NULL),
 (1, 16, 'TC2', 'TEXT', 150, NULL), (1, 17, 'TC3', 'TEXT', 150, NULL), (1, 18, 'TC4', 'TEXT', 150, NULL),
 (1, 19, 'TC5', 'TEXT', 150, NULL), (1, 20, 'SERVAPPL', 'TEXT', 3, NULL), (1, 21, 'INVAUTO', 'TEXT', 3, NULL),
 (1, 22, 'PREINV', 'TEXT', 20, NULL), (1, 23, 'INVDIGIT', 'TEXT', 2, NULL), (1, 24, 'POSTINV', 'TEXT', 20, NULL),
 (1, 25, 'SIGNBY', 'TEXT', 50, NULL), (1, 26, 'LOGOTYPE', 'INTEGER', 0, '0'), (1, 27, 'LASTINVNO', 'INTEGER', 0, '0'),
 (1, 28, 'PRNBUSSNM', 'INTEGER', 0, '0'), (1, 29, 'GSTRATE', 'DOUBLE', 0, '0'), (1, 30, 'GSTIN', 'TEXT', 20, NULL),
 (1, 31, 'STATE', 'TEXT', 50, NULL), (1, 32, 'BTITLE', 'TEXT', 50, NULL);

-- BILLMAST: the invoices, with their payment state and receipt (BillInv).
INSERT INTO field1 (tid, srno, fname, dtype, dsize, defaultval) VALUES
 (2, 1, 'TABID', 'INTEGER', 0, '0'), (2, 2, 'CMPID', 'INTEGER', 0, '0'), (2, 3, 'BDATE', 'DATETIME', 0, NULL),
 (2, 4, 'BNO', 'TEXT', 30, NULL), (2, 5, 'BYEAR', 'TEXT', 4, NULL), (2, 6, 'PARTYID', 'INTEGER', 0, '0'),
 (2, 7, 'ASSID', 'INTEGER', 0, '0'), (2, 8, 'BTOTAL', 'DOUBLE', 0, '0'), (2, 9, 'BTOTTAX', 'DOUBLE', 0, '0'),
 (2, 10, 'BSTXRATE', 'DOUBLE', 0, '0'), (2, 11, 'BADDAMT', 'DOUBLE', 0, '0'), (2, 12, 'BLESSAMT', 'DOUBLE', 0, '0'),
 (2, 13, 'BRNDOFF', 'DOUBLE', 0, '0'), (2, 14, 'BNETAMT', 'DOUBLE', 0, '0'), (2, 15, 'REM1', 'TEXT', 150, NULL),
 (2, 16, 'REM2', 'TEXT', 150, NULL), (2, 17, 'CLRB', 'TEXT', 3, NULL), (2, 18, 'CLRAMT', 'DOUBLE', 0, '0'),
 (2, 19, 'CLRSTAX', 'DOUBLE', 0, '0'), (2, 20, 'NETDUE', 'DOUBLE', 0, '0'), (2, 21, 'NETSTXDUE', 'DOUBLE', 0, '0'),
 (2, 22, 'RECNO', 'TEXT', 30, NULL), (2, 23, 'RECDT', 'DATETIME', 0, NULL), (2, 24, 'RECAMT', 'DOUBLE', 0, '0'),
 (2, 25, 'PAYTY', 'INTEGER', 0, '0'), (2, 26, 'RECBNKNM', 'TEXT', 100, NULL), (2, 27, 'RECBRCH', 'TEXT', 100, NULL),
 (2, 28, 'RECCHQNO', 'TEXT', 30, NULL), (2, 29, 'RECDET', 'TEXT', 150, NULL);

-- BILLDET: the lines of an invoice; STXAPPL YES marks a taxable line.
INSERT INTO field1 (tid, srno, fname, dtype, dsize, defaultval) VALUES
 (3, 1, 'TABID', 'INTEGER', 0, '0'), (3, 2, 'BID', 'INTEGER', 0, '0'), (3, 3, 'PERTID', 'INTEGER', 0, '0'),
 (3, 4, 'PERTDESC', 'TEXT', 150, NULL), (3, 5, 'YRDESC', 'TEXT', 30, NULL), (3, 6, 'STXAPPL', 'TEXT', 3, NULL),
 (3, 7, 'PERTAMT', 'DOUBLE', 0, '0'), (3, 8, 'SELYR', 'INTEGER', 0, '0');

-- CLRBILLDET: the payments received against an invoice.
INSERT INTO field1 (tid, srno, fname, dtype, dsize, defaultval) VALUES
 (4, 1, 'TABID', 'INTEGER', 0, '0'), (4, 2, 'BID', 'INTEGER', 0, '0'), (4, 3, 'CLRDT', 'DATETIME', 0, NULL),
 (4, 4, 'CLRAMT', 'DOUBLE', 0, '0'), (4, 5, 'CLRSTAX', 'DOUBLE', 0, '0'), (4, 6, 'STXAUTO', 'INTEGER', 0, '0');

-- BILLPERT: the invoice particulars (BillPert).
INSERT INTO field1 (tid, srno, fname, dtype, dsize, defaultval) VALUES
 (5, 1, 'TABID', 'INTEGER', 0, '0'), (5, 2, 'PERT1', 'TEXT', 150, NULL), (5, 3, 'PERT2', 'TEXT', 150, NULL);

-- ASSESSEE: the customers.
INSERT INTO field1 (tid, srno, fname, dtype, dsize, defaultval) VALUES
 (6, 1, 'TABID', 'INTEGER', 0, '0'), (6, 2, 'ASSID', 'INTEGER', 0, '0'), (6, 3, 'NAME', 'TEXT', 100, NULL),
 (6, 4, 'PAN', 'TEXT', 20, NULL), (6, 5, 'TIN', 'TEXT', 20, NULL), (6, 6, 'STATUS', 'TEXT', 30, NULL),
 (6, 7, 'FILENO', 'TEXT', 20, NULL), (6, 8, 'RADD1', 'TEXT', 100, NULL), (6, 9, 'RADD2', 'TEXT', 100, NULL),
 (6, 10, 'RAREA', 'TEXT', 50, NULL), (6, 11, 'RCITY', 'TEXT', 50, NULL), (6, 12, 'RPIN', 'TEXT', 20, NULL),
 (6, 13, 'RSTATE', 'TEXT', 50, NULL), (6, 14, 'DES', 'TEXT', 100, NULL), (6, 15, 'GSTIN', 'TEXT', 20, NULL);

-- HELPLIST: pick lists (BillHlp); FORMLIST: copies of printed files (PrintOpt).
INSERT INTO field1 (tid, srno, fname, dtype, dsize, defaultval) VALUES
 (7, 1, 'TABID', 'INTEGER', 0, '0'), (7, 2, 'HLPTXT', 'TEXT', 150, NULL), (7, 3, 'HLPTY', 'INTEGER', 0, '0'),
 (8, 1, 'TABID', 'INTEGER', 0, '0'), (8, 2, 'ASSID', 'INTEGER', 0, '0'), (8, 3, 'CTGRY', 'TEXT', 30, NULL),
 (8, 4, 'FLNM', 'TEXT', 150, NULL), (8, 5, 'CRTDT', 'DATETIME', 0, NULL), (8, 6, 'REPTYPE', 'INTEGER', 0, '0'),
 (8, 7, 'CRTBY', 'TEXT', 50, NULL), (8, 8, 'REASON', 'TEXT', 150, NULL);

UPDATE field1 SET fid = rowid, keyfield = 0;
