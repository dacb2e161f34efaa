-- The EASYOFFICE registration file (winoff.sys in the data path), as it stands before registration:
-- table REG with one row and no key. The build lays it into the program folder when none is there.
CREATE TABLE REG (T1 TEXT, Regkey TEXT);
INSERT INTO REG VALUES (NULL, NULL);
