-- ChangeG.mdb, the program's main database, as plain SQL for SQLite (the Access stand-in in
-- stubs/OleDb opens it). Databases.targets makes ChangeG.mdb, and BDA.mdb (the empty year archive
-- that FArchi copies), from this file in the program's folder when they are not there yet.
-- Tables and columns are those of the typed DataSet ChangeGDataSet and of what the code reads and
-- writes, in the typed order: the code copies rows by column position. Every table the code writes
-- has a key (AutoNumber columns are INTEGER PRIMARY KEY AUTOINCREMENT).
-- Types: DATETIME holds dates as text 'yyyy-MM-dd HH:mm:ss'; BIT is Yes/No (never Null, as in
-- Access); TEXT compares without regard to case, as in Access; DOUBLE, INT, SMALLINT, TINYINT
-- (Byte), BLOB.

BEGIN;

CREATE TABLE [Achat] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [MontantAcheté] DOUBLE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [Codecedant] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Lieu] TEXT COLLATE NOCASE,
  [Autorite] TEXT COLLATE NOCASE,
  [Nationalite] TEXT COLLATE NOCASE,
  [Pays] TEXT COLLATE NOCASE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [Vendu] TEXT COLLATE NOCASE,
  [DateV] DATETIME,
  [Rachat] TEXT COLLATE NOCASE,
  [Heure] DATETIME,
  [CoursV] DOUBLE,
  [CoursA] DOUBLE,
  [NID] TEXT COLLATE NOCASE,
  [DImpN] TEXT COLLATE NOCASE,
  [DImpD] DATETIME,
  [NumBT] TEXT COLLATE NOCASE,
  [NatureMR] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE,
  [Err] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

-- The lines of a slip before it was corrected: Achat's layout (FModif copies columns 1 to 38).
CREATE TABLE [AchatErr] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [MontantAcheté] DOUBLE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [Codecedant] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Lieu] TEXT COLLATE NOCASE,
  [Autorite] TEXT COLLATE NOCASE,
  [Nationalite] TEXT COLLATE NOCASE,
  [Pays] TEXT COLLATE NOCASE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [Vendu] TEXT COLLATE NOCASE,
  [DateV] DATETIME,
  [Rachat] TEXT COLLATE NOCASE,
  [Heure] DATETIME,
  [CoursV] DOUBLE,
  [CoursA] DOUBLE,
  [NID] TEXT COLLATE NOCASE,
  [DImpN] TEXT COLLATE NOCASE,
  [DImpD] DATETIME,
  [NumBT] TEXT COLLATE NOCASE,
  [NatureMR] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE,
  [Err] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE [Attija] (
  [Id] TINYINT PRIMARY KEY,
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
  [EUI] DOUBLE
);

-- Sales to banks; TmpBanque holds columns 1 to 25 of it (FBank copies them by position).
CREATE TABLE [Banque] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [MontantDevise] DOUBLE,
  [MontantAcheté] DOUBLE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [Mois] TEXT COLLATE NOCASE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Supplement] DOUBLE,
  [Ccompte] DOUBLE,
  [Heure] DATETIME,
  [CoursA] DOUBLE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE,
  [Commis] DOUBLE
);

-- Banks (FDefaut).
CREATE TABLE [BanqueMar] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Nom] TEXT COLLATE NOCASE,
  [Code] INT,
  [Sigle] TEXT COLLATE NOCASE
);

-- Till at the close of each day (C30j) and at each check (Caisse): after Num, DateO and Heure, one
-- column a Devise row in ordre order (column 3 + i for row i; DH is column 20); WindowsApplication1
-- copies columns 1 to 24.
CREATE TABLE [C30j] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [DateO] DATETIME,
  [Heure] DATETIME,
  [EUR] DOUBLE,
  [USD] DOUBLE,
  [CAD] DOUBLE,
  [GBP] DOUBLE,
  [GIP] DOUBLE,
  [CHF] DOUBLE,
  [DKK] DOUBLE,
  [SEK] DOUBLE,
  [NOK] DOUBLE,
  [SAR] DOUBLE,
  [KWD] DOUBLE,
  [AED] DOUBLE,
  [QAR] DOUBLE,
  [BHD] DOUBLE,
  [JPY] DOUBLE,
  [OMR] DOUBLE,
  [DZD] DOUBLE,
  [DH] DOUBLE,
  [TND] DOUBLE,
  [LYD] DOUBLE,
  [MRO] DOUBLE,
  [CNY] DOUBLE
);

CREATE TABLE [Caisse] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [DateO] DATETIME,
  [Heure] DATETIME,
  [EUR] DOUBLE,
  [USD] DOUBLE,
  [CAD] DOUBLE,
  [GBP] DOUBLE,
  [GIP] DOUBLE,
  [CHF] DOUBLE,
  [DKK] DOUBLE,
  [SEK] DOUBLE,
  [NOK] DOUBLE,
  [SAR] DOUBLE,
  [KWD] DOUBLE,
  [AED] DOUBLE,
  [QAR] DOUBLE,
  [BHD] DOUBLE,
  [JPY] DOUBLE,
  [OMR] DOUBLE,
  [DZD] DOUBLE,
  [DH] DOUBLE,
  [TND] DOUBLE,
  [LYD] DOUBLE,
  [MRO] DOUBLE,
  [CNY] DOUBLE
);

CREATE TABLE [Cédants] (
  [Cédant] TEXT COLLATE NOCASE,
  [NATOP] TEXT COLLATE NOCASE,
  [CODES] SMALLINT
);

CREATE TABLE [Cheque] (
  [DateO] DATETIME,
  [Num] TEXT COLLATE NOCASE,
  [Montant] DOUBLE,
  [DateV] DATETIME,
  [Client] TEXT COLLATE NOCASE
);

CREATE TABLE [Circulaire] (
  [Num] TEXT COLLATE NOCASE,
  [date] DATETIME,
  [Dot] TEXT COLLATE NOCASE,
  [coDot] TEXT COLLATE NOCASE
);

-- Customers, in the order of FClient's grid (WindowsApplication1 and F1G copy columns 1 to 19).
CREATE TABLE [Client] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Nom] TEXT COLLATE NOCASE,
  [CNI] TEXT COLLATE NOCASE,
  [Passport] TEXT COLLATE NOCASE,
  [Montant] DOUBLE,
  [DateO] DATETIME,
  [Mdot] DOUBLE,
  [DT] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [NatDot1] TEXT COLLATE NOCASE,
  [NatDot2] TEXT COLLATE NOCASE,
  [Mineur1] TEXT COLLATE NOCASE,
  [Mineur2] TEXT COLLATE NOCASE,
  [Mineur3] TEXT COLLATE NOCASE,
  [Mineur4] TEXT COLLATE NOCASE,
  [Mineur5] TEXT COLLATE NOCASE,
  [Mineur6] TEXT COLLATE NOCASE,
  [Mineur7] TEXT COLLATE NOCASE,
  [Ordre] TINYINT,
  [Mineur] TEXT COLLATE NOCASE
);

-- The banks of the monthly bank statement (FRelevM reads the first 18 in Code order).
CREATE TABLE [CodeBnk] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Nom] TEXT COLLATE NOCASE,
  [CodeBnk] SMALLINT,
  [Code] INT,
  [Sigle] TEXT COLLATE NOCASE
);

CREATE TABLE [CodeDevice] (
  [Num] TINYINT,
  [Devise] TEXT COLLATE NOCASE,
  [Ordre] TINYINT,
  [Code] TEXT COLLATE NOCASE
);

CREATE TABLE [Courbes] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [DateO] DATETIME,
  [An] INT,
  [Mois] TINYINT,
  [Mois1] DOUBLE,
  [Mois2] DOUBLE,
  [Mois3] DOUBLE,
  [Mois4] DOUBLE,
  [Mois5] DOUBLE,
  [Mois6] DOUBLE,
  [Mois7] DOUBLE,
  [Mois8] DOUBLE,
  [Mois9] DOUBLE,
  [Mois10] DOUBLE,
  [Mois11] DOUBLE,
  [Mois12] DOUBLE,
  [MontantA] DOUBLE,
  [MontantV] DOUBLE,
  [MontantVC] DOUBLE,
  [MontantVB] DOUBLE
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

CREATE TABLE [CoursJ18VALRILIN] (
  [Id] TINYINT PRIMARY KEY,
  [DateC] TEXT COLLATE NOCASE,
  [Code] TEXT COLLATE NOCASE,
  [Devises] TEXT COLLATE NOCASE,
  [Ordre] TINYINT,
  [EurUsd] DOUBLE,
  [EUI] DOUBLE,
  [Achat] DOUBLE,
  [Vente] DOUBLE,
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

CREATE TABLE [CoursJG] (
  [Id] TINYINT PRIMARY KEY,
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
  [EUI] DOUBLE
);

CREATE TABLE [Defaut] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Banque] TEXT COLLATE NOCASE,
  [Client] TEXT COLLATE NOCASE,
  [Devise] TEXT COLLATE NOCASE,
  [Pays] TEXT COLLATE NOCASE,
  [PRC] SMALLINT,
  [Bord] TINYINT,
  [Print] TINYINT,
  [NbreB] INT,
  [EmailC] TEXT COLLATE NOCASE,
  [EmailS] TEXT COLLATE NOCASE
);

CREATE TABLE [Devise] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Valeur] DOUBLE,
  [MontantDevise] DOUBLE,
  [Formule] DOUBLE,
  [Devise] TEXT COLLATE NOCASE,
  [AchatClientèle] DOUBLE,
  [AchatInter] DOUBLE,
  [VenteInter] DOUBLE,
  [VenteClientèle] DOUBLE,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [CaisseIni] DOUBLE,
  [CaisseFin] DOUBLE,
  [Caisse1] DOUBLE,
  [Caisse2] DOUBLE,
  [Caisse3] DOUBLE,
  [Caisse4] DOUBLE,
  [Utilisat] TEXT COLLATE NOCASE,
  [DateJ] DATETIME,
  [Code] TEXT COLLATE NOCASE,
  [AchatJ] DOUBLE,
  [VenteJ] DOUBLE,
  [Champ1] TEXT COLLATE NOCASE
);

CREATE TABLE [Dotation] (
  [NatDotation] TEXT COLLATE NOCASE,
  [CodeDot] TEXT COLLATE NOCASE
);

CREATE TABLE [DotG] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatDot] SMALLINT,
  [Nom] TEXT COLLATE NOCASE,
  [NumCNI] TEXT COLLATE NOCASE,
  [NumPasseport] TEXT COLLATE NOCASE,
  [MontantAdulte] DOUBLE,
  [montantEnfant] DOUBLE,
  [DateOctroi] DATETIME
);

CREATE TABLE [DotGF] (
  [Num] SMALLINT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatDot] SMALLINT,
  [Nom] TEXT COLLATE NOCASE,
  [NumCNI] TEXT COLLATE NOCASE,
  [NumPasseport] TEXT COLLATE NOCASE,
  [MontantAdulte] DOUBLE,
  [montantEnfant] DOUBLE,
  [DateOctroi] DATETIME
);

CREATE TABLE [DVJ] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Num1] TINYINT,
  [Devise] TEXT COLLATE NOCASE,
  [AchatJ] DOUBLE,
  [VenteJ] DOUBLE,
  [Caisse] DOUBLE,
  [Ordre] TINYINT,
  [BnkJ] DOUBLE
);

-- One row a quarter: "O" once the quarter's commission statement is made (FInitier.Ecomm).
CREATE TABLE [ECommis] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [valid] TEXT COLLATE NOCASE
);

CREATE TABLE [Ejournal] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Nbre] SMALLINT,
  [DateJ] DATETIME,
  [Heure] DATETIME,
  [Valid] TEXT COLLATE NOCASE,
  [Jour] TINYINT
);

CREATE TABLE [EMensuel] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [DateJ] DATETIME,
  [Heure] DATETIME,
  [Valid] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT
);

CREATE TABLE [etablis] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [nometab] TEXT COLLATE NOCASE,
  [codetab] TEXT COLLATE NOCASE,
  [delegation] TEXT COLLATE NOCASE,
  [academie] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [ville] TEXT COLLATE NOCASE,
  [téléphone] TEXT COLLATE NOCASE,
  [faxe] TEXT COLLATE NOCASE,
  [nbrefonct] SMALLINT,
  [saisie] TEXT COLLATE NOCASE,
  [Fondateur] TEXT COLLATE NOCASE,
  [Directeur] TEXT COLLATE NOCASE,
  [numautorise] TEXT COLLATE NOCASE,
  [patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [IGR] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [Capital] DOUBLE,
  [Compte] TEXT COLLATE NOCASE,
  [Email] TEXT COLLATE NOCASE,
  [MPEmail] TEXT COLLATE NOCASE,
  [UseFTP] TEXT COLLATE NOCASE,
  [MPFTP] TEXT COLLATE NOCASE,
  [Serveur] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE
);

CREATE TABLE [EtatDotation1] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatDot] SMALLINT,
  [Nom] TEXT COLLATE NOCASE,
  [NumCNI] TEXT COLLATE NOCASE,
  [NumPasseport] TEXT COLLATE NOCASE,
  [MontantAdulte] DOUBLE,
  [montantEnfant] DOUBLE,
  [DateOctroi] DATETIME,
  [Num1] SMALLINT,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [EtatDotation2] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatDot] SMALLINT,
  [Nom] TEXT COLLATE NOCASE,
  [NumCNI] TEXT COLLATE NOCASE,
  [NumPasseport] TEXT COLLATE NOCASE,
  [MontantAdulte] DOUBLE,
  [montantEnfant] DOUBLE,
  [DateOctroi] DATETIME,
  [Num1] SMALLINT,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [EtatDotation3] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatDot] SMALLINT,
  [Nom] TEXT COLLATE NOCASE,
  [NumCNI] TEXT COLLATE NOCASE,
  [NumPasseport] TEXT COLLATE NOCASE,
  [MontantAdulte] DOUBLE,
  [montantEnfant] DOUBLE,
  [DateOctroi] DATETIME,
  [Num1] SMALLINT,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [EtatDotation4] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatDot] SMALLINT,
  [Nom] TEXT COLLATE NOCASE,
  [NumCNI] TEXT COLLATE NOCASE,
  [NumPasseport] TEXT COLLATE NOCASE,
  [MontantAdulte] DOUBLE,
  [montantEnfant] DOUBLE,
  [DateOctroi] DATETIME,
  [Num1] SMALLINT,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [EtatRecapulat] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [Devise] TEXT COLLATE NOCASE,
  [MontantA] DOUBLE,
  [ContreValADH] DOUBLE,
  [MontantV] DOUBLE,
  [ContreValVDH] DOUBLE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [fichstok] (
  [DateO] DATETIME,
  [ordre] DOUBLE,
  [Devise] TEXT COLLATE NOCASE,
  [StockI] DOUBLE,
  [Achat] DOUBLE,
  [Vente] DOUBLE,
  [ValeurDH] DOUBLE,
  [Stock] DOUBLE
);

CREATE TABLE [Journal] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [NumAutorise] TEXT COLLATE NOCASE,
  [DateB] DATETIME,
  [Numbord] TEXT COLLATE NOCASE,
  [CodeDevise] TEXT COLLATE NOCASE,
  [HeureB] DATETIME,
  [NatureCli] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [NomClient] TEXT COLLATE NOCASE,
  [NatureID] TEXT COLLATE NOCASE,
  [NumID] TEXT COLLATE NOCASE,
  [NumdeclarImport] TEXT COLLATE NOCASE,
  [DatedeclarImport] DATETIME,
  [NatureDot] SMALLINT,
  [MontantDevise] DOUBLE,
  [ContreValDH] DOUBLE,
  [Cours] DOUBLE,
  [NatOP] TEXT COLLATE NOCASE,
  [OrdreF] SMALLINT,
  [MontantA] DOUBLE,
  [MontantV] DOUBLE,
  [NatDot] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE
);

CREATE TABLE [JournalErr] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [NumAutorise] TEXT COLLATE NOCASE,
  [DateB] DATETIME,
  [Numbord] TEXT COLLATE NOCASE,
  [CodeDevise] TEXT COLLATE NOCASE,
  [HeureB] DATETIME,
  [NatureCli] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [NomClient] TEXT COLLATE NOCASE,
  [NatureID] TEXT COLLATE NOCASE,
  [NumID] TEXT COLLATE NOCASE,
  [NumdeclarImport] TEXT COLLATE NOCASE,
  [DatedeclarImport] DATETIME,
  [NatureDot] SMALLINT,
  [MontantDevise] DOUBLE,
  [ContreValDH] DOUBLE,
  [Cours] DOUBLE,
  [NatOP] TEXT COLLATE NOCASE,
  [OrdreF] SMALLINT,
  [MontantA] DOUBLE,
  [MontantV] DOUBLE,
  [NatDot] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE
);

CREATE TABLE [ListeNoire] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Réf] TEXT COLLATE NOCASE,
  [Date inscription] DATETIME,
  [Prénom] TEXT COLLATE NOCASE,
  [Nom] TEXT COLLATE NOCASE,
  [Nom et prénom (Arabe)] TEXT COLLATE NOCASE,
  [Date de naissance] DATETIME,
  [CIN] TEXT COLLATE NOCASE,
  [Lieu de naissance] TEXT COLLATE NOCASE,
  [Nationalité] TEXT COLLATE NOCASE,
  [Passeport] TEXT COLLATE NOCASE,
  [Décision CNASNU] TEXT COLLATE NOCASE,
  [BO] TEXT COLLATE NOCASE
);

CREATE TABLE [Nbre] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [NbreOpération] DOUBLE,
  [nbre] DOUBLE,
  [Caisse] DOUBLE,
  [NbreBnk] DOUBLE,
  [NbreSuppr] DOUBLE,
  [MP] TEXT COLLATE NOCASE,
  [nachat] DOUBLE,
  [nvente] DOUBLE,
  [DateInit] DATETIME,
  [CaisseGDH] DOUBLE,
  [EmailC] TEXT COLLATE NOCASE,
  [EmailS] TEXT COLLATE NOCASE
);

CREATE TABLE [Part] (
  [Num] BLOB,
  [Utilis] TEXT COLLATE NOCASE,
  [MP] TEXT COLLATE NOCASE,
  [ordre] TINYINT
);

CREATE TABLE [Pays] (
  [Num] SMALLINT,
  [Pays] TEXT COLLATE NOCASE,
  [Code] TEXT COLLATE NOCASE
);

CREATE TABLE [Recap] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [CodeD] TEXT COLLATE NOCASE,
  [MTA] DOUBLE,
  [MTV] DOUBLE,
  [CVA] DOUBLE,
  [CVV] DOUBLE,
  [Mois] SMALLINT,
  [Annee] SMALLINT,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [ReleveA] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatOperation] SMALLINT,
  [CodeDevise] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [ContreValDH] DOUBLE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [ReleveBnk] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeBnk] SMALLINT,
  [CodeDevise] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [ContreValDH] DOUBLE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [ReleveV] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Numautorise] TEXT COLLATE NOCASE,
  [Mois] TINYINT,
  [Annee] SMALLINT,
  [CodeNatOperation] SMALLINT,
  [CodeDevise] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [ContreValDH] DOUBLE,
  [qqq] TEXT COLLATE NOCASE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [RelMensuelAch] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [dateo] DATETIME,
  [Mois] TEXT COLLATE NOCASE,
  [Cédants] TEXT COLLATE NOCASE,
  [MAEuro] DOUBLE,
  [MADollar] DOUBLE,
  [MALivSter] DOUBLE,
  [ContValDH] DOUBLE,
  [Total] DOUBLE,
  [AutreDev] DOUBLE,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Autres] TEXT COLLATE NOCASE,
  [CodeDot] TEXT COLLATE NOCASE,
  [xx] TEXT COLLATE NOCASE,
  [Rachat] DOUBLE,
  [VBank] DOUBLE,
  [VbankC] DOUBLE,
  [Nom] TEXT COLLATE NOCASE,
  [Autre1] TEXT COLLATE NOCASE,
  [Autre2] TEXT COLLATE NOCASE,
  [Autre3] TEXT COLLATE NOCASE,
  [Autre4] TEXT COLLATE NOCASE,
  [Autre5] TEXT COLLATE NOCASE,
  [Autre6] TEXT COLLATE NOCASE,
  [Autre7] TEXT COLLATE NOCASE,
  [Autre8] TEXT COLLATE NOCASE,
  [Autre9] TEXT COLLATE NOCASE,
  [Autre10] TEXT COLLATE NOCASE,
  [Autre11] TEXT COLLATE NOCASE,
  [Autre12] TEXT COLLATE NOCASE,
  [Autre13] TEXT COLLATE NOCASE,
  [Autre14] TEXT COLLATE NOCASE,
  [Autre15] TEXT COLLATE NOCASE,
  [Autre16] TEXT COLLATE NOCASE,
  [Autre17] TEXT COLLATE NOCASE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [RelMensuelAch0] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [dateO] DATETIME,
  [Mois] TEXT COLLATE NOCASE,
  [Cédants] TEXT COLLATE NOCASE,
  [MAEuro] DOUBLE,
  [MADollar] DOUBLE,
  [MALivSter] DOUBLE,
  [ContValDH] DOUBLE,
  [Total] DOUBLE,
  [AutreDev] DOUBLE,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Autres] TEXT COLLATE NOCASE,
  [CodeDot] TEXT COLLATE NOCASE,
  [xx] TEXT COLLATE NOCASE,
  [Rachat] DOUBLE,
  [VBank] DOUBLE,
  [VbankC] DOUBLE,
  [Nom] TEXT COLLATE NOCASE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [RelMensuelVent] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [dateO] DATETIME,
  [Mois] TEXT COLLATE NOCASE,
  [Cédants] TEXT COLLATE NOCASE,
  [MAEuro] DOUBLE,
  [MADollar] DOUBLE,
  [MALivSter] DOUBLE,
  [ContValDH] DOUBLE,
  [Total] DOUBLE,
  [AutreDev] DOUBLE,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Autres] TEXT COLLATE NOCASE,
  [CodeDot] TEXT COLLATE NOCASE,
  [xx] TEXT COLLATE NOCASE,
  [Rachat] DOUBLE,
  [VBank] DOUBLE,
  [VbankC] DOUBLE,
  [Nom] TEXT COLLATE NOCASE,
  [Autre1] TEXT COLLATE NOCASE,
  [Autre2] TEXT COLLATE NOCASE,
  [Autre3] TEXT COLLATE NOCASE,
  [Autre4] TEXT COLLATE NOCASE,
  [Autre5] TEXT COLLATE NOCASE,
  [Autre6] TEXT COLLATE NOCASE,
  [Autre7] TEXT COLLATE NOCASE,
  [Autre8] TEXT COLLATE NOCASE,
  [Autre9] TEXT COLLATE NOCASE,
  [Autre10] TEXT COLLATE NOCASE,
  [Autre11] TEXT COLLATE NOCASE,
  [Autre12] TEXT COLLATE NOCASE,
  [Autre13] TEXT COLLATE NOCASE,
  [Autre14] TEXT COLLATE NOCASE,
  [Autre15] TEXT COLLATE NOCASE,
  [Autre16] TEXT COLLATE NOCASE,
  [Autre17] TEXT COLLATE NOCASE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [RelMensuelVent0] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [dateO] DATETIME,
  [Mois] TEXT COLLATE NOCASE,
  [Cédants] TEXT COLLATE NOCASE,
  [MAEuro] DOUBLE,
  [MADollar] DOUBLE,
  [MALivSter] DOUBLE,
  [ContValDH] DOUBLE,
  [Total] DOUBLE,
  [AutreDev] DOUBLE,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [C] TEXT COLLATE NOCASE,
  [Caisseinit] DOUBLE,
  [Autres] TEXT COLLATE NOCASE,
  [Rachat] DOUBLE,
  [Nom] TEXT COLLATE NOCASE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [SuivDev] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [DateO] DATETIME,
  [Devise] TEXT COLLATE NOCASE,
  [Montant] DOUBLE,
  [Cours] DOUBLE,
  [CNTRVAL] DOUBLE,
  [Commis] DOUBLE
);

CREATE TABLE [Table des erreurs] (
  [Date] DATETIME,
  [EUR] DOUBLE,
  [USD] DOUBLE,
  [GBP] DOUBLE,
  [CAD] DOUBLE,
  [GIP] DOUBLE,
  [CHF] DOUBLE,
  [DKK] DOUBLE,
  [SEK] DOUBLE,
  [NOK] DOUBLE,
  [SAR] DOUBLE,
  [KWD] DOUBLE,
  [AED] DOUBLE,
  [QAR] DOUBLE,
  [BHD] DOUBLE,
  [GPY] DOUBLE,
  [OMR] DOUBLE,
  [DZD] DOUBLE,
  [TND] DOUBLE,
  [LYD] DOUBLE,
  [MRO] DOUBLE,
  [DH] DOUBLE,
  [Heure] TEXT COLLATE NOCASE
);

CREATE TABLE [Tmpachat] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [MontantAcheté] DOUBLE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [Codecedant] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Lieu] TEXT COLLATE NOCASE,
  [Autorite] TEXT COLLATE NOCASE,
  [Nationalite] TEXT COLLATE NOCASE,
  [Pays] TEXT COLLATE NOCASE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [Vendu] TEXT COLLATE NOCASE,
  [DateV] DATETIME,
  [Rachat] TEXT COLLATE NOCASE,
  [Heure] DATETIME,
  [CoursV] DOUBLE,
  [CoursA] DOUBLE,
  [NID] TEXT COLLATE NOCASE,
  [DImpN] TEXT COLLATE NOCASE,
  [DImpD] DATETIME,
  [NumBT] TEXT COLLATE NOCASE,
  [NatureMR] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE,
  [Err] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [TmpBanque] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [MontantDevise] DOUBLE,
  [MontantAcheté] DOUBLE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [Mois] TEXT COLLATE NOCASE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Supplement] DOUBLE,
  [Ccompte] DOUBLE,
  [Heure] DATETIME,
  [CoursA] DOUBLE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE
);

CREATE TABLE [tmpD] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Code] TINYINT,
  [Devise] TEXT COLLATE NOCASE,
  [Total] DOUBLE,
  [Date] DATETIME,
  [achat] DOUBLE,
  [vente] DOUBLE,
  [ventBnk] DOUBLE,
  [Commis] DOUBLE,
  [CoursA] DOUBLE,
  [CoursV] DOUBLE,
  [CoursBnk] DOUBLE,
  [ordre] SMALLINT,
  [dat1] DATETIME,
  [dat2] DATETIME,
  [TotAch] DOUBLE,
  [TotVent] DOUBLE,
  [TotBnk] DOUBLE,
  [Trim] TEXT COLLATE NOCASE,
  [Diff] DOUBLE,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [tmpDC] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [dat1] DATETIME,
  [dat2] DATETIME,
  [ordre] SMALLINT,
  [Devise] TEXT COLLATE NOCASE,
  [Com1] DOUBLE,
  [Com2] DOUBLE,
  [Com3] DOUBLE,
  [Com4] DOUBLE,
  [ComAn] DOUBLE,
  [T1] TEXT COLLATE NOCASE,
  [T2] TEXT COLLATE NOCASE,
  [T3] TEXT COLLATE NOCASE,
  [T4] TEXT COLLATE NOCASE,
  [T5] TEXT COLLATE NOCASE
);

-- Working copy of Devise, same layout (FModifA copies columns 1 to 21 by position).
CREATE TABLE [tmpdevise] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Valeur] DOUBLE,
  [MontantDevise] DOUBLE,
  [Formule] DOUBLE,
  [Devise] TEXT COLLATE NOCASE,
  [AchatClientèle] DOUBLE,
  [AchatInter] DOUBLE,
  [VenteInter] DOUBLE,
  [VenteClientèle] DOUBLE,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [CaisseIni] DOUBLE,
  [CaisseFin] DOUBLE,
  [Caisse1] DOUBLE,
  [Caisse2] DOUBLE,
  [Caisse3] DOUBLE,
  [Caisse4] DOUBLE,
  [Utilisat] TEXT COLLATE NOCASE,
  [DateJ] DATETIME,
  [Code] TEXT COLLATE NOCASE,
  [AchatJ] DOUBLE,
  [VenteJ] DOUBLE,
  [Champ1] TEXT COLLATE NOCASE
);

CREATE TABLE [Tmpvente] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [MontantAcheté] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [CodeDot] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Lieu] TEXT COLLATE NOCASE,
  [Autorite] TEXT COLLATE NOCASE,
  [Nationalite] TEXT COLLATE NOCASE,
  [Pays] TEXT COLLATE NOCASE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [NR] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [Rachat] TEXT COLLATE NOCASE,
  [Heure] DATETIME,
  [CoursA] DOUBLE,
  [Mineur] TEXT COLLATE NOCASE,
  [CNI] TEXT COLLATE NOCASE,
  [CND] TINYINT,
  [NID] TEXT COLLATE NOCASE,
  [RAN] TEXT COLLATE NOCASE,
  [RAD] DATETIME,
  [NumBT] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE,
  [Err] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [AdressEtab] TEXT COLLATE NOCASE,
  [NomEtab] TEXT COLLATE NOCASE,
  [NumAutorise] TEXT COLLATE NOCASE,
  [VilleEtab] TEXT COLLATE NOCASE,
  [Tél] TEXT COLLATE NOCASE,
  [Fax] TEXT COLLATE NOCASE,
  [RC] TEXT COLLATE NOCASE,
  [IF] TEXT COLLATE NOCASE,
  [ICE] TEXT COLLATE NOCASE,
  [Patente] TEXT COLLATE NOCASE,
  [CNSS] TEXT COLLATE NOCASE,
  [Compte] TEXT COLLATE NOCASE,
  [Capital] DOUBLE
);

CREATE TABLE [TOTDVJ] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Num1] TINYINT,
  [Devise] TEXT COLLATE NOCASE,
  [AchatJ] DOUBLE,
  [VenteJ] DOUBLE,
  [Caisse] DOUBLE,
  [Ordre] TINYINT,
  [BnkJ] DOUBLE
);

-- Cashiers: Num, Ordre and Utilisat are what FUtilis shows; the rest are the typed DataSet's columns.
CREATE TABLE [utilisat] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Ordre] TINYINT,
  [Utilisat] TEXT COLLATE NOCASE,
  [utilisat1] TEXT COLLATE NOCASE,
  [utilisat2] TEXT COLLATE NOCASE,
  [utilisat3] TEXT COLLATE NOCASE,
  [utilisat4] TEXT COLLATE NOCASE,
  [Caisse1] DOUBLE,
  [Caisse2] DOUBLE,
  [Caisse3] DOUBLE,
  [Caisse4] DOUBLE,
  [EUR] DOUBLE,
  [USD] DOUBLE,
  [CAD] DOUBLE,
  [GBP] DOUBLE,
  [GRP] DOUBLE,
  [CHF] DOUBLE,
  [DKK] DOUBLE,
  [SEK] DOUBLE,
  [NOK] DOUBLE,
  [SAR] DOUBLE,
  [KWD] DOUBLE,
  [EAD] DOUBLE,
  [QAR] DOUBLE,
  [BHD] DOUBLE,
  [YEN] DOUBLE,
  [ROman] DOUBLE
);

CREATE TABLE [validcaisse] (
  [Num] SMALLINT,
  [DateO] DATETIME,
  [Valide] TEXT COLLATE NOCASE,
  [Heure] DATETIME
);

CREATE TABLE [Vente] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [MontantAcheté] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [CodeDot] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Lieu] TEXT COLLATE NOCASE,
  [Autorite] TEXT COLLATE NOCASE,
  [Nationalite] TEXT COLLATE NOCASE,
  [Pays] TEXT COLLATE NOCASE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [NR] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [Rachat] TEXT COLLATE NOCASE,
  [Heure] DATETIME,
  [CoursA] DOUBLE,
  [Mineur] TEXT COLLATE NOCASE,
  [CNI] TEXT COLLATE NOCASE,
  [CND] TINYINT,
  [NID] TEXT COLLATE NOCASE,
  [RAN] TEXT COLLATE NOCASE,
  [RAD] DATETIME,
  [NumBT] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE,
  [Err] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

-- The lines of a sale slip before it was corrected: Vente's layout (FModif copies columns 1 to 38).
CREATE TABLE [VenteErr] (
  [Num] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Opération] DOUBLE,
  [NumBorderau] DOUBLE,
  [Client] TEXT COLLATE NOCASE,
  [Pièce] TEXT COLLATE NOCASE,
  [NatureDevise] TEXT COLLATE NOCASE,
  [NatureDotation] TEXT COLLATE NOCASE,
  [MontantDevise] DOUBLE,
  [MontantAcheté] DOUBLE,
  [CoursAppliqué] DOUBLE,
  [ContreValDH] DOUBLE,
  [Total] DOUBLE,
  [Cédants] TEXT COLLATE NOCASE,
  [NatDotation] TEXT COLLATE NOCASE,
  [CodeDot] TEXT COLLATE NOCASE,
  [MontantVendu] DOUBLE,
  [DateO] DATETIME,
  [Ordre] TINYINT,
  [Caisse] DOUBLE,
  [Caisseinit] DOUBLE,
  [Lieu] TEXT COLLATE NOCASE,
  [Autorite] TEXT COLLATE NOCASE,
  [Nationalite] TEXT COLLATE NOCASE,
  [Pays] TEXT COLLATE NOCASE,
  [Utilisateur] TEXT COLLATE NOCASE,
  [NR] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  [Rachat] TEXT COLLATE NOCASE,
  [Heure] DATETIME,
  [CoursA] DOUBLE,
  [Mineur] TEXT COLLATE NOCASE,
  [CNI] TEXT COLLATE NOCASE,
  [CND] TINYINT,
  [NID] TEXT COLLATE NOCASE,
  [RAN] TEXT COLLATE NOCASE,
  [RAD] DATETIME,
  [NumBT] TEXT COLLATE NOCASE,
  [CodePays] TEXT COLLATE NOCASE,
  [Adresse] TEXT COLLATE NOCASE,
  [CodeD] TEXT COLLATE NOCASE,
  [Err] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

-- ---------------------------------------------------------------------------------------------
-- Rows the program expects to find and only updates. Dates that depend on the day the database
-- is made are computed by SQLite when this file runs. Rates, tills and totals start at zero.
-- ---------------------------------------------------------------------------------------------

-- Currencies by ordre (0 to 16, and the dirham row, ordre 20). Devise is the name the screens
-- show and look up ("1 Euro"); Code and Utilisat hold the code. Ordre 6, 7, 8 and 14 are quoted
-- per 100 units. Ordre 16 is a placeholder: no screen names it.
CREATE TEMP TABLE cur (ordre INT, devise TEXT, code TEXT, unite INT);
INSERT INTO cur VALUES
  (0, '1 Euro', 'EUR', 1), (1, '1 Dollar U.S.A', 'USD', 1), (2, '1 Dollar Canadien', 'CAD', 1),
  (3, '1 Livre Sterling', 'GBP', 1), (4, '1 Livre Gibraltar', 'GIP', 1), (5, '1 Franc Suisse', 'CHF', 1),
  (6, '100 Couronnes Danoises', 'DKK', 100), (7, '100 Couronnes Suedoises', 'SEK', 100),
  (8, '100 Couronnes Norvegiennes', 'NOK', 100), (9, '1 Rial Saoudien', 'SAR', 1),
  (10, '1 Dinar Koweitien', 'KWD', 1), (11, '1 Dirham E.A.U', 'AED', 1), (12, '1 RIAL QATARI', 'QAR', 1),
  (13, '1 DINAR BAHREINI', 'BHD', 1), (14, '100 Yens Japonais', 'JPY', 100), (15, '1 RIAL OMANI', 'OMR', 1),
  (16, '1 Dinar Algerien', 'DZD', 1);

INSERT INTO [Devise] ([Valeur], [MontantDevise], [Formule], [Devise], [AchatClientèle], [AchatInter], [VenteInter],
  [VenteClientèle], [Ordre], [Caisse], [CaisseIni], [CaisseFin], [Caisse1], [Caisse2], [Caisse3], [Caisse4],
  [Utilisat], [DateJ], [Code], [AchatJ], [VenteJ], [Champ1])
SELECT unite, 0, 0, devise, 0, 0, 0, 0, ordre, 0, 0, 0, 0, 0, 0, 0, code,
  strftime('%Y-01-01 00:00:00', 'now', 'localtime'), code, 0, 0, ''
FROM (SELECT * FROM cur UNION ALL SELECT 20, 'DH', 'DH', 1) ORDER BY ordre;

-- Daily totals per currency (ordre 0 to 16) and commission lines (ordre 0 to 15).
INSERT INTO [TOTDVJ] ([Num1], [Devise], [AchatJ], [VenteJ], [Caisse], [Ordre], [BnkJ])
SELECT ordre, devise, 0, 0, 0, ordre, 0 FROM cur ORDER BY ordre;

INSERT INTO [tmpD] ([Code], [Devise], [Total], [achat], [vente], [ventBnk], [Commis], [CoursA], [CoursV], [CoursBnk],
  [ordre], [TotAch], [TotVent], [TotBnk], [Trim], [Diff], [AdressEtab], [NomEtab], [NumAutorise], [VilleEtab],
  [Tél], [Fax], [RC], [IF], [ICE], [Patente], [CNSS], [Compte], [Capital])
SELECT ordre, devise, 0, 0, 0, 0, 0, 0, 0, 0, ordre, 0, 0, 0, '', 0, '', '', '', '', '', '', '', '', '', '', '', '', 0
FROM cur WHERE ordre < 16 ORDER BY ordre;

-- Rates of the day, rewritten in place by the rate screens (16 currencies, ordre 0 to 15).
INSERT INTO [CoursJ] ([Id], [DateO], [Code], [Devises], [C1], [C2], [C3], [VB], [VC], [Ordre], [EurUsd], [EUI], [CA], [CV])
SELECT ordre + 1, strftime('%Y-01-01 00:00:00', 'now', 'localtime'), code, devise, 0, 0, 0, 0, 0, ordre, 0, 0, 0, 0
FROM cur WHERE ordre < 16 ORDER BY ordre;

INSERT INTO [CoursJG] ([Id], [DateO], [Code], [Devises], [C1], [C2], [C3], [VB], [VC], [Ordre], [EurUsd], [EUI])
SELECT ordre + 1, strftime('%Y-01-01 00:00:00', 'now', 'localtime'), code, devise, 0, 0, 0, 0, 0, ordre, 0, 0
FROM cur WHERE ordre < 16 ORDER BY ordre;

INSERT INTO [Attija] ([Id], [DateO], [Code], [Devises], [C1], [C2], [C3], [VB], [VC], [Ordre], [EurUsd], [EUI])
SELECT ordre + 1, strftime('%Y-01-01 00:00:00', 'now', 'localtime'), code, devise, 0, 0, 0, 0, 0, ordre, 0, 0
FROM cur WHERE ordre < 16 ORDER BY ordre;

-- The counters: numbering starts again at 1 each year; DateInit is 1 January of this year.
INSERT INTO [Nbre] ([NbreOpération], [nbre], [Caisse], [NbreBnk], [NbreSuppr], [MP], [nachat], [nvente], [DateInit],
  [CaisseGDH], [EmailC], [EmailS])
VALUES (0, 0, 0, 0, 0, '', 0, 0, strftime('%Y-01-01 00:00:00', 'now', 'localtime'), 0,
  'comptable@example.com', 'siege@example.com');

-- Defaults of the entry screens (FDefaut).
INSERT INTO [Defaut] ([Banque], [Client], [Devise], [Pays], [PRC], [Bord], [Print], [NbreB], [EmailC], [EmailS])
VALUES ('ATTIJARIWAFA BANK', 'MR', '1 Euro', 'MAROC', 0, 1, 1, 1, 'comptable@example.com', 'siege@example.com');

-- The office (placeholder details, set on FEtablis).
INSERT INTO [etablis] ([nometab], [codetab], [delegation], [academie], [Adresse], [ville], [téléphone], [faxe],
  [nbrefonct], [saisie], [Fondateur], [Directeur], [numautorise], [patente], [CNSS], [IGR], [RC], [IF], [Capital],
  [Compte], [Email], [MPEmail], [UseFTP], [MPFTP], [Serveur], [ICE])
VALUES ('BUREAU DE CHANGE', '0000', '', '', 'ADRESSE DU BUREAU', 'VILLE', '0500000000', '0500000000',
  1, '', '', '', '0000', '0', '0', '', '0', '0', 0, '0', 'bureau@example.com', '', '', '', '', '0');

-- Cashiers (FUtilis).
INSERT INTO [utilisat] ([Ordre], [Utilisat]) VALUES (1, 'Caissier1'), (2, 'Caissier2');

-- Countries.
INSERT INTO [Pays] ([Num], [Pays], [Code]) VALUES
  (1, 'MAROC', 'MA'), (2, 'FRANCE', 'FR'), (3, 'ESPAGNE', 'ES'), (4, 'BELGIQUE', 'BE'), (5, 'PAYS-BAS', 'NL'),
  (6, 'ALLEMAGNE', 'DE'), (7, 'ITALIE', 'IT'), (8, 'ROYAUME-UNI', 'GB'), (9, 'SUISSE', 'CH'), (10, 'CANADA', 'CA'),
  (11, 'ETATS-UNIS', 'US'), (12, 'ARABIE SAOUDITE', 'SA'), (13, 'EMIRATS ARABES UNIS', 'AE'), (14, 'QATAR', 'QA'),
  (15, 'KOWEIT', 'KW'), (16, 'ALGERIE', 'DZ'), (17, 'TUNISIE', 'TN');

-- The 18 banks of the monthly bank statement (placeholder codes; FDefaut's hidden button adds
-- codes 360 to 367 to a table that holds exactly 18).
CREATE TEMP TABLE bnk (nom TEXT, code INT, sigle TEXT);
INSERT INTO bnk VALUES
  ('BANK AL-MAGHRIB', 1, 'BAM'), ('ARAB BANK', 5, 'ARAB'), ('ATTIJARIWAFA BANK', 7, 'AWB'),
  ('BANK OF AFRICA', 11, 'BOA'), ('BMCI', 13, 'BMCI'), ('CREDIT DU MAROC', 21, 'CDM'),
  ('SOCIETE GENERALE', 22, 'SG'), ('CITIBANK MAGHREB', 28, 'CITI'), ('CFG BANK', 50, 'CFG'),
  ('BANQUE POPULAIRE', 190, 'BP'), ('CREDIT AGRICOLE DU MAROC', 225, 'CAM'), ('CIH BANK', 230, 'CIH'),
  ('AL BARID BANK', 350, 'ABB'), ('CDG CAPITAL', 40, 'CDG'), ('FONDS D EQUIPEMENT COMMUNAL', 310, 'FEC'),
  ('MEDIAFINANCE', 45, 'MF'), ('BANK AL AMAL', 55, 'BAA'), ('UNION MAROCAINE DE BANQUES', 25, 'UMB');
INSERT INTO [CodeBnk] ([Nom], [CodeBnk], [Code], [Sigle]) SELECT nom, code, code, sigle FROM bnk ORDER BY rowid;
INSERT INTO [BanqueMar] ([Nom], [Code], [Sigle]) SELECT nom, code, sigle FROM bnk ORDER BY rowid;

-- One curve row per month of this year.
WITH RECURSIVE m(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM m WHERE n < 12)
INSERT INTO [Courbes] ([An], [Mois], [Mois1], [Mois2], [Mois3], [Mois4], [Mois5], [Mois6], [Mois7], [Mois8], [Mois9],
  [Mois10], [Mois11], [Mois12], [MontantA], [MontantV], [MontantVC], [MontantVB])
SELECT CAST(strftime('%Y', 'now', 'localtime') AS INTEGER), n, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0 FROM m;

-- What is still to be sent, as the year rollover (Module1.supprimer) leaves it: one journal row a
-- day, one statement row a month, one commission row a quarter, "N" until sent. What falls due
-- before the database was made is marked sent ("O"): there is nothing to send for it.
WITH RECURSIVE d(x) AS (
  SELECT date('now', 'localtime', 'start of year')
  UNION ALL SELECT date(x, '+1 day') FROM d WHERE x < date('now', 'localtime', 'start of year', '+1 year', '-1 day'))
INSERT INTO [Ejournal] ([DateJ], [Valid])
SELECT x || ' 00:00:00', CASE WHEN x < date('now', 'localtime') THEN 'O' ELSE 'N' END FROM d;

WITH RECURSIVE m(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM m WHERE n < 12)
INSERT INTO [EMensuel] ([Mois], [Valid], [Annee])
SELECT n, CASE WHEN n < CAST(strftime('%m', 'now', 'localtime') AS INTEGER) THEN 'O' ELSE 'N' END,
  CAST(strftime('%Y', 'now', 'localtime') AS INTEGER) FROM m;

WITH RECURSIVE q(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM q WHERE n < 4)
INSERT INTO [ECommis] ([valid])
SELECT CASE WHEN date('now', 'localtime') >= date('now', 'localtime', 'start of year', (3 * n) || ' months') THEN 'O' ELSE 'N' END FROM q;

COMMIT;
