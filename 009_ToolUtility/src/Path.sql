-- Path.mdb of the program folder (an SQLite file under the Jet stand-in): table path, column f1,
-- the MelviZa folder whose Data folder ToolUtility works on. @dir is set by whoever lays the file.
CREATE TABLE path (f1 TEXT(255));
INSERT INTO path (f1) VALUES (@dir);
