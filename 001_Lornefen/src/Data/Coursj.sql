-- Coursj.mdb (FMenu, FDevise: the rates of the day, table CoursJ18), as plain SQL for SQLite (the
-- Access stand-in in stubs/OleDb opens it). Databases.targets makes Coursj.mdb from this file in
-- the program's folder when it is not there yet. Columns as in the typed CoursJDataSet; one row a
-- currency (16), rewritten in place; rates start at zero.

BEGIN;

CREATE TABLE [CoursJ18] (
  [Id] TINYINT PRIMARY KEY,
  [DateC] TEXT COLLATE NOCASE,
  [Code] TEXT COLLATE NOCASE,
  [Devises] TEXT COLLATE NOCASE,
  [Ordre] TINYINT,
  [EurUsd] DOUBLE,
  [EUI] DOUBLE,
  [C1] DOUBLE,
  [C2] DOUBLE,
  [C3] DOUBLE,
  [C4] DOUBLE,
  [C5] DOUBLE,
  [C6] DOUBLE,
  [C7] DOUBLE,
  [C8] DOUBLE,
  [BK1] DOUBLE,
  [BK2] DOUBLE,
  [BK3] DOUBLE
);

CREATE TEMP TABLE cur (ordre INT, devise TEXT, code TEXT);
INSERT INTO cur VALUES
  (0, '1 Euro', 'EUR'), (1, '1 Dollar U.S.A', 'USD'), (2, '1 Dollar Canadien', 'CAD'), (3, '1 Livre Sterling', 'GBP'),
  (4, '1 Livre Gibraltar', 'GIP'), (5, '1 Franc Suisse', 'CHF'), (6, '100 Couronnes Danoises', 'DKK'),
  (7, '100 Couronnes Suedoises', 'SEK'), (8, '100 Couronnes Norvegiennes', 'NOK'), (9, '1 Rial Saoudien', 'SAR'),
  (10, '1 Dinar Koweitien', 'KWD'), (11, '1 Dirham E.A.U', 'AED'), (12, '1 RIAL QATARI', 'QAR'),
  (13, '1 DINAR BAHREINI', 'BHD'), (14, '100 Yens Japonais', 'JPY'), (15, '1 RIAL OMANI', 'OMR');

INSERT INTO [CoursJ18] ([Id], [DateC], [Code], [Devises], [Ordre], [EurUsd], [EUI], [C1], [C2], [C3], [C4], [C5], [C6],
  [C7], [C8], [BK1], [BK2], [BK3])
SELECT ordre + 1, strftime('%d/%m/%Y', 'now', 'localtime', 'start of year'), code, devise, ordre, 0, 0, 0, 0, 0, 0, 0, 0,
  0, 0, 0, 0, 0 FROM cur ORDER BY ordre;

COMMIT;
