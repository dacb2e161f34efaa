-- MelviZa.vat of the data folder (an SQLite file under the Jet stand-in): the licence row, unregistered,
-- so the program runs its demo path (StartFrm.regconn, Demo); and the users who log in (FrmLogin).
-- User ADMIN (password ADMIN) is id 0, the one who may ALLOCATE USER; Levels 1 opens every screen.
CREATE TABLE Registration ([name] TEXT COLLATE NOCASE, [registered] TEXT COLLATE NOCASE, [HDNumber] TEXT COLLATE NOCASE, [ActiveKey] TEXT COLLATE NOCASE, [RegKey] TEXT COLLATE NOCASE, [prefix] TEXT COLLATE NOCASE, [SRNO] TEXT COLLATE NOCASE);
INSERT INTO Registration VALUES ('', 'N', '', '', '', '', '');
CREATE TABLE [USER] ([Id] SMALLINT, [UserName] TEXT COLLATE NOCASE, [Password] TEXT COLLATE NOCASE, [Levels] SMALLINT, [Levdesc] TEXT COLLATE NOCASE, [LevelId] TEXT COLLATE NOCASE);
INSERT INTO [USER] VALUES (0, 'ADMIN', 'ADMIN', 1, 'ADMINISTRATOR', '1');
ALTER TABLE Registration ADD COLUMN [A1] TEXT COLLATE NOCASE DEFAULT '';
-- The licence holder's particulars that REGISTER SOFTWARE (Registration) takes and LICENCE HOLDER INFO
-- prints (the engine's RegForm).
ALTER TABLE Registration ADD COLUMN [profession] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [contactperson] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [designation] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [address1] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [address2] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [area] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [city] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [pincode] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [std] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [phone1] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [phone2] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [mobile] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [email] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [dateinstall] DATETIME;
ALTER TABLE Registration ADD COLUMN [installedby] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [InstPath] TEXT COLLATE NOCASE;
ALTER TABLE Registration ADD COLUMN [OpSystem] TEXT COLLATE NOCASE;
