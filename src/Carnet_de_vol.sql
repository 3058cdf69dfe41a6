-- The logbook database: its stored tables, laid out by the OleDb stand-in (stubs/OleDb) when the
-- data file is missing, and the rows an empty logbook starts with.
-- Declared types as Mono.Data.Sqlite reads them: DOUBLE -> Double, INT -> Integer, VARCHAR/TEXT ->
-- String, DATETIME -> Date, BOOLEAN -> Boolean (stored 1/0). Dates are stored as 'yyyy-MM-dd HH:mm:ss'.

CREATE TABLE Pays (
    lb_FR VARCHAR(255),
    Code VARCHAR(255) NOT NULL PRIMARY KEY,
    lb_EN VARCHAR(255)
);

CREATE TABLE Airport (
    Code_Pays VARCHAR(255),
    OACI VARCHAR(255) UNIQUE,
    Libelle VARCHAR(255)
);

CREATE TABLE avion (
    MATRICUL VARCHAR(6) UNIQUE,
    T_YPE VARCHAR(12),
    CLAIR VARCHAR(20),
    CLASSE VARCHAR(1),
    HEURE_DC DOUBLE,
    HEURE_SOLO DOUBLE,
    CLUB VARCHAR(20),
    SIMULATEUR BOOLEAN DEFAULT 0,
    VISIBLE BOOLEAN DEFAULT 0
);

CREATE TABLE Livre (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    P_AGE INT,
    LIGNE INT,
    D_ATE VARCHAR(255),
    NATURE VARCHAR(255),
    DEBIT DOUBLE,
    CREDIT VARCHAR(255),
    SOLDE DOUBLE,
    REF VARCHAR(255),
    REGUL VARCHAR(255),
    NMRCARNET VARCHAR(255)
);

CREATE TABLE TypeVol (
    Libelle VARCHAR(255),
    Nature VARCHAR(255),
    Nb_Atterro INT,
    Type_Atterro VARCHAR(255),
    Code INTEGER PRIMARY KEY AUTOINCREMENT
);

CREATE TABLE Pilote (
    Nom VARCHAR(255) NOT NULL DEFAULT 'Nom',
    Prenom VARCHAR(255) NOT NULL DEFAULT 'Prenom',
    DateNaissance DATETIME,
    DateLicence DATETIME,
    DateVisiteMed DATETIME,
    TypeLicence VARCHAR(255),
    QualifNuit DATETIME,
    QualifTrainR DATETIME,
    QualifHydravion DATETIME,
    QualifMontagne DATETIME,
    QualifIFR DATETIME,
    AutresQualifs VARCHAR(255),
    PRIMARY KEY (Nom, Prenom)
);

CREATE TABLE Pagecdv (
    P_AGE DOUBLE NOT NULL,
    LIGNE DOUBLE NOT NULL,
    D_ATE DATETIME,
    T_YPE VARCHAR(12),
    CLASSE VARCHAR(1),
    MATRICULE VARCHAR(6),
    FONCTION VARCHAR(2),
    INSTRUCTEUR VARCHAR(35),
    NATURE VARCHAR(60),
    EQJ DOUBLE, EQN DOUBLE, JDC DOUBLE, JSOLO DOUBLE, NDC DOUBLE, NSOLO DOUBLE, MJDC DOUBLE, MJCB DOUBLE,
    MJCP DOUBLE, MNDC DOUBLE, MNCB DOUBLE, MNCP DOUBLE, INSDC DOUBLE, INSSOLO DOUBLE, SIMU DOUBLE, ITT DOUBLE,
    JDCtxt VARCHAR(6), JSOLOtxt VARCHAR(6), EQJtxt VARCHAR(6), EQNtxt VARCHAR(6), NDCtxt VARCHAR(6),
    NSOLOtxt VARCHAR(6), MJDCtxt VARCHAR(6), MJCBtxt VARCHAR(6), MJCPtxt VARCHAR(6), MNDCtxt VARCHAR(6),
    MNCBtxt VARCHAR(6), MNCPtxt VARCHAR(6), INSDCtxt VARCHAR(6), INSSOLOtxt VARCHAR(6), SIMUtxt VARCHAR(6),
    ITTtxt VARCHAR(6),
    IFR DOUBLE,
    ATTERRO DOUBLE,
    COUT DOUBLE,
    OBS TEXT,
    TEQJ DOUBLE, TEQN DOUBLE, TJ_DC DOUBLE, TJ_SOLO DOUBLE, TN_DC DOUBLE, TN_SOLO DOUBLE, TMJ_DC DOUBLE,
    TMJ_CB DOUBLE, TMJ_CP DOUBLE, TMN_DC DOUBLE, TMN_CB DOUBLE, TMN_CP DOUBLE, TINSDC DOUBLE, TINSSOLO DOUBLE,
    TSIMU DOUBLE, TITT DOUBLE,
    TIFR INT,
    T_ATT INT,
    T_COUT DOUBLE,
    T_VOL INT,
    CLOTURE BOOLEAN DEFAULT 0,
    ELEVE VARCHAR(12),
    OBSERVATIONS VARCHAR(70),
    CLUB VARCHAR(20),
    TYPEATT VARCHAR(20),
    NMRCARNET INT NOT NULL,
    ADDCB TEXT,
    ADACB TEXT,
    PRIMARY KEY (P_AGE, LIGNE, NMRCARNET)
);

-- Logbook 1: the empty lines 1 to 14 of its pages 6 to 156, two pages a spread.
INSERT INTO Pagecdv (P_AGE, LIGNE, NMRCARNET, CLOTURE)
WITH RECURSIVE page(n) AS (SELECT 6 UNION ALL SELECT n + 2 FROM page WHERE n < 156),
    line(k) AS (SELECT 1 UNION ALL SELECT k + 1 FROM line WHERE k < 14)
SELECT n, k, 1, 0 FROM page, line ORDER BY n, k;

-- The built-in flight types (TypeVol.vb), Code 1 to 6 in this order.
INSERT INTO TypeVol (Code, Libelle, Nature, Nb_Atterro, Type_Atterro) VALUES
    (1, 'Vol Local', 'Vol Local', 1, 'Normal'),
    (2, 'Tours de Piste', 'Tours de Piste', 1, 'Normal'),
    (3, 'Baptême', 'Baptême', 1, 'Normal'),
    (4, 'Navigation', 'Navigation', 1, 'Normal'),
    (5, 'Instructeur', 'Instructeur', 1, 'Normal'),
    (6, 'Simulateur', 'Simulateur', 0, 'Normal');
