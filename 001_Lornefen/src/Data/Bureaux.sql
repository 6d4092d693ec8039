-- Bureaux.mdb (FInitier: the banknote rates of the day that are sent to the web site, table
-- CoursJ20; also CoursJ, laid out as in ChangeG.mdb, for the rates read through connect20), as
-- plain SQL for SQLite (the Access stand-in in stubs/OleDb opens it). Databases.targets makes
-- Bureaux.mdb from this file in the program's folder when it is not there yet. One row a currency
-- (16, in ordre order), rewritten in place; rates start at zero. RachatB and RBP hold the text of
-- the cells read from the rates page.

BEGIN;

CREATE TABLE [CoursJ20] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Code] TEXT COLLATE NOCASE,
  [Devises] TEXT COLLATE NOCASE,
  [ABkm] DOUBLE,
  [ABp] DOUBLE,
  [VBkm] DOUBLE,
  [VBp] DOUBLE,
  [CoursM] DOUBLE,
  [EurUsd] DOUBLE,
  [EUI] DOUBLE,
  [RachatB] TEXT COLLATE NOCASE,
  [RBP] TEXT COLLATE NOCASE
);

CREATE TABLE [CoursJ] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Id] TINYINT,
  [DateO] DATETIME,
  [Code] TEXT COLLATE NOCASE,
  [Devises] TEXT COLLATE NOCASE,
  [C1] DOUBLE,
  [C2] DOUBLE,
  [C3] DOUBLE,
  [VB] DOUBLE,
  [VC] DOUBLE,
  [Ordre] TINYINT,
  [EurUsd] DOUBLE,
  [EUI] DOUBLE,
  [CA] DOUBLE,
  [CV] DOUBLE
);

CREATE TEMP TABLE cur (ordre INT, devise TEXT, code TEXT);
INSERT INTO cur VALUES
  (0, '1 Euro', 'EUR'), (1, '1 Dollar U.S.A', 'USD'), (2, '1 Dollar Canadien', 'CAD'), (3, '1 Livre Sterling', 'GBP'),
  (4, '1 Livre Gibraltar', 'GIP'), (5, '1 Franc Suisse', 'CHF'), (6, '100 Couronnes Danoises', 'DKK'),
  (7, '100 Couronnes Suedoises', 'SEK'), (8, '100 Couronnes Norvegiennes', 'NOK'), (9, '1 Rial Saoudien', 'SAR'),
  (10, '1 Dinar Koweitien', 'KWD'), (11, '1 Dirham E.A.U', 'AED'), (12, '1 RIAL QATARI', 'QAR'),
  (13, '1 DINAR BAHREINI', 'BHD'), (14, '100 Yens Japonais', 'JPY'), (15, '1 RIAL OMANI', 'OMR');

INSERT INTO [CoursJ20] ([DateO], [Ordre], [Code], [Devises], [ABkm], [ABp], [VBkm], [VBp], [CoursM], [EurUsd], [EUI],
  [RachatB], [RBP])
SELECT strftime('%Y-01-01 00:00:00', 'now', 'localtime'), ordre, code, devise, 0, 0, 0, 0, 0, 0, 0, '', '' FROM cur ORDER BY ordre;

INSERT INTO [CoursJ] ([Id], [DateO], [Code], [Devises], [C1], [C2], [C3], [VB], [VC], [Ordre], [EurUsd], [EUI], [CA], [CV])
SELECT ordre + 1, strftime('%Y-01-01 00:00:00', 'now', 'localtime'), code, devise, 0, 0, 0, 0, 0, ordre, 0, 0, 0, 0
FROM cur ORDER BY ordre;

COMMIT;
