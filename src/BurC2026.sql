-- BurC2026.mdb, and ChangeG.mdb made from the same file: the tables that Passer copies from ChangeG.mdb
-- into BurC2026.mdb (by position, so both have the same columns), the journal and the cash.

CREATE TABLE [Achat] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [CodeD] TEXT,
    [MontantAcheté] DOUBLE,
    [CoursAppliqué] DOUBLE,
    [ContreValDH] DOUBLE,
    [Champ7] TEXT,
    [Champ8] TEXT,
    [Champ9] TEXT,
    [Champ10] TEXT,
    [Champ11] TEXT,
    [Champ12] TEXT,
    [Champ13] TEXT,
    [Champ14] TEXT,
    [Champ15] TEXT,
    [Champ16] TEXT,
    [Champ17] TEXT,
    [Champ18] TEXT,
    [Champ19] TEXT,
    [Champ20] TEXT,
    [Champ21] TEXT,
    [Champ22] TEXT,
    [Champ23] TEXT,
    [Champ24] TEXT,
    [Champ25] TEXT,
    [Champ26] TEXT,
    [Champ27] TEXT,
    [Champ28] TEXT,
    [Champ29] TEXT,
    [Champ30] TEXT,
    [Champ31] TEXT,
    [Champ32] TEXT,
    [Champ33] TEXT,
    [Champ34] TEXT,
    [Champ35] TEXT,
    [Champ36] TEXT,
    [Champ37] TEXT,
    [Champ38] TEXT,
    [Champ39] TEXT
);

CREATE TABLE [Vente] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [CodeD] TEXT,
    [MontantAcheté] DOUBLE,
    [MontantVendu] DOUBLE,
    [CoursAppliqué] DOUBLE,
    [ContreValDH] DOUBLE,
    [Champ8] TEXT,
    [Champ9] TEXT,
    [Champ10] TEXT,
    [Champ11] TEXT,
    [Champ12] TEXT,
    [Champ13] TEXT,
    [Champ14] TEXT,
    [Champ15] TEXT,
    [Champ16] TEXT,
    [Champ17] TEXT,
    [Champ18] TEXT,
    [Champ19] TEXT,
    [Champ20] TEXT,
    [Champ21] TEXT,
    [Champ22] TEXT,
    [Champ23] TEXT,
    [Champ24] TEXT,
    [Champ25] TEXT,
    [Champ26] TEXT,
    [Champ27] TEXT,
    [Champ28] TEXT,
    [Champ29] TEXT,
    [Champ30] TEXT,
    [Champ31] TEXT,
    [Champ32] TEXT,
    [Champ33] TEXT,
    [Champ34] TEXT,
    [Champ35] TEXT,
    [Champ36] TEXT,
    [Champ37] TEXT,
    [Champ38] TEXT,
    [Champ39] TEXT
);

CREATE TABLE [Banque] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [CodeD] TEXT,
    [MontantAcheté] DOUBLE,
    [MontantVendu] DOUBLE,
    [CoursAppliqué] DOUBLE,
    [ContreValDH] DOUBLE,
    [Champ8] TEXT,
    [Champ9] TEXT,
    [Champ10] TEXT,
    [Champ11] TEXT,
    [Champ12] TEXT,
    [Champ13] TEXT,
    [Champ14] TEXT,
    [Champ15] TEXT,
    [Champ16] TEXT,
    [Champ17] TEXT,
    [Champ18] TEXT,
    [Champ19] TEXT,
    [Champ20] TEXT,
    [Champ21] TEXT,
    [Champ22] TEXT,
    [Champ23] TEXT,
    [Champ24] TEXT,
    [Champ25] TEXT
);

CREATE TABLE [Devise] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [Champ1] TEXT,
    [Champ2] TEXT,
    [Champ3] TEXT,
    [Champ4] TEXT,
    [Champ5] TEXT,
    [Champ6] TEXT,
    [Champ7] TEXT,
    [Champ8] TEXT,
    [Champ9] TEXT,
    [Champ10] TEXT,
    [Champ11] TEXT,
    [Champ12] TEXT,
    [Champ13] TEXT,
    [Champ14] TEXT,
    [Champ15] TEXT,
    [Champ16] TEXT,
    [Champ17] TEXT,
    [Champ18] TEXT,
    [Champ19] TEXT,
    [Champ20] TEXT,
    [Champ21] TEXT
);

CREATE TABLE [Nbre] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [Champ1] TEXT,
    [Champ2] TEXT,
    [Champ3] TEXT,
    [Champ4] TEXT,
    [Champ5] TEXT,
    [Champ6] TEXT,
    [Champ7] TEXT,
    [Champ8] TEXT,
    [Champ9] TEXT,
    [Champ10] TEXT,
    [Champ11] TEXT,
    [Champ12] TEXT
);

INSERT INTO Nbre (Champ1) VALUES (NULL);

CREATE TABLE [Defaut] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [Champ1] TEXT,
    [Champ2] TEXT,
    [Champ3] TEXT,
    [Champ4] TEXT,
    [Champ5] TEXT,
    [Champ6] TEXT,
    [Champ7] TEXT,
    [Champ8] TEXT,
    [Champ9] TEXT,
    [Champ10] TEXT
);

INSERT INTO Defaut (Champ1) VALUES (NULL);

CREATE TABLE [Etablis] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [nometab] TEXT,
    [numautorise] TEXT,
    [Adresse] TEXT,
    [Ville] TEXT,
    [téléphone] TEXT,
    [faxe] TEXT,
    [patente] TEXT,
    [RC] TEXT,
    [IF] TEXT,
    [Capital] DOUBLE,
    [ICE] TEXT,
    [CNSS] TEXT,
    [compte] TEXT,
    [Champ14] TEXT,
    [Champ15] TEXT,
    [Champ16] TEXT,
    [Champ17] TEXT,
    [Champ18] TEXT,
    [Champ19] TEXT,
    [Champ20] TEXT,
    [Champ21] TEXT,
    [Champ22] TEXT,
    [Champ23] TEXT,
    [Champ24] TEXT,
    [Champ25] TEXT
);

INSERT INTO Etablis (nometab) VALUES (NULL);

CREATE TABLE [journal] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [CodeD] TEXT,
    [MontantAcheté] DOUBLE,
    [MontantVendu] DOUBLE,
    [CoursAppliqué] DOUBLE,
    [ContreValDH] DOUBLE
);

CREATE TABLE [Caisse] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [CodeD] TEXT,
    [Solde] DOUBLE
);
