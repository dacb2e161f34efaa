-- counter.vat of the data folder: the demo counter (Demo.Button2) - days used, date of the last day counted,
-- demo level and launches. Empty: the first start writes its row.
CREATE TABLE counter1 ([counter] INTEGER, [startdate] DATETIME, [Level] INTEGER, [maincount] INTEGER);
