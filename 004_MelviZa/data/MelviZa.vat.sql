-- MelviZa.vat of the data folder (an SQLite file under the Jet stand-in): the licence row, unregistered,
-- so the program runs its demo path (StartFrm.regconn, Demo); and the users who log in (FrmLogin).
-- User ADMIN (password ADMIN) is id 0, the one who may ALLOCATE USER; Levels 1 opens every screen.
CREATE TABLE Registration ([name] TEXT COLLATE NOCASE, [registered] TEXT COLLATE NOCASE, [HDNumber] TEXT COLLATE NOCASE, [ActiveKey] TEXT COLLATE NOCASE, [RegKey] TEXT COLLATE NOCASE, [prefix] TEXT COLLATE NOCASE, [SRNO] TEXT COLLATE NOCASE);
INSERT INTO Registration VALUES ('', 'N', '', '', '', '', '');
CREATE TABLE [USER] ([Id] SMALLINT, [UserName] TEXT COLLATE NOCASE, [Password] TEXT COLLATE NOCASE, [Levels] SMALLINT, [Levdesc] TEXT COLLATE NOCASE, [LevelId] TEXT COLLATE NOCASE);
INSERT INTO [USER] VALUES (0, 'ADMIN', 'ADMIN', 1, 'ADMINISTRATOR', '1');
ALTER TABLE Registration ADD COLUMN [A1] TEXT COLLATE NOCASE DEFAULT '';
