-- Path.mdb of the program folder (an SQLite file under the Jet stand-in): table path, column f1,
-- the MelviZa folder whose Data folder ToolUtility works on, and where MelviZa's login finds MelviZa.vat.
-- @dir is set by whoever lays the file. Table mode is read by MelviZa's main window (StartFrm_Load).
CREATE TABLE path (f1 TEXT(255));
INSERT INTO path (f1) VALUES (@dir);
CREATE TABLE mode (f1 TEXT(255));
