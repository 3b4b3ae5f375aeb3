-- BC26.mdb: the 2026 operations imported by FM26, the commission (tmpD) and journal (tmpAV) rows.

CREATE TABLE [etablis] (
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
    [IGR] TEXT,
    [Compte] TEXT,
    [Email] TEXT
);

INSERT INTO etablis (nometab) VALUES (NULL);

CREATE TABLE [achat] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [Ordre] INTEGER,
    [Devise] TEXT,
    [Montant] DOUBLE,
    [Cours] DOUBLE,
    [MAD] DOUBLE
);

CREATE TABLE [vente] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [Ordre] INTEGER,
    [Devise] TEXT,
    [Montant] DOUBLE,
    [Cours] DOUBLE,
    [MAD] DOUBLE
);

CREATE TABLE [cession] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [Ordre] INTEGER,
    [Devise] TEXT,
    [Montant] DOUBLE,
    [Cours] DOUBLE,
    [MAD] DOUBLE
);

CREATE TABLE [tmpAV] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [DateO] DATETIME,
    [Heure] TEXT,
    [ordre] INTEGER,
    [Devise] TEXT,
    [Montant] DOUBLE,
    [Cours] DOUBLE,
    [MAD] DOUBLE,
    [Remarques] TEXT
);

CREATE TABLE [tmpD] (
    Num INTEGER PRIMARY KEY AUTOINCREMENT,
    [ordre] INTEGER,
    [devise] TEXT,
    [dat1] DATETIME,
    [dat2] DATETIME,
    [achat] DOUBLE,
    [totach] DOUBLE,
    [CoursA] DOUBLE,
    [vente] DOUBLE,
    [totvent] DOUBLE,
    [CoursV] DOUBLE,
    [ventBnk] DOUBLE,
    [totBnk] DOUBLE,
    [CoursBNK] DOUBLE,
    [Commis] DOUBLE,
    [NomEtab] TEXT,
    [AdressEtab] TEXT,
    [NumAutorise] TEXT,
    [VilleEtab] TEXT,
    [Tél] TEXT,
    [Fax] TEXT,
    [RC] TEXT,
    [IF] TEXT,
    [ICE] TEXT,
    [CNSS] TEXT,
    [patente] TEXT,
    [Compte] TEXT
);

INSERT INTO tmpD (ordre, achat, totach, CoursA, vente, totvent, CoursV, ventBnk, totBnk, CoursBNK, Commis) VALUES
    (0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (2, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (3, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (4, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (5, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (6, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (7, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (8, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (9, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (10, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (11, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (12, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (13, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (14, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (15, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
