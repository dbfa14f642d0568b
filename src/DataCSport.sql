-- Schema of the program's database. The build runs this file through sqlite3 to make the template
-- DataCSport.mdb (a SQLite file under the name the program uses) beside WindowsApplication1.exe;
-- at first start the program copies it to CSport\Data in the user's local application data.
-- Text compares without regard to case, as in Jet.

-- Races: one row per race (NomEpreuve), with its description, date, start time and custom labels.
CREATE TABLE Sequence (
    Seq INTEGER,
    NomEpreuve TEXT COLLATE NOCASE,
    Descr TEXT COLLATE NOCASE,
    Date TEXT COLLATE NOCASE,
    Heure TEXT COLLATE NOCASE,
    Distance TEXT COLLATE NOCASE,
    Lieu TEXT COLLATE NOCASE,
    CheminFichier TEXT COLLATE NOCASE,
    Perso1 TEXT COLLATE NOCASE,
    Perso2 TEXT COLLATE NOCASE,
    Perso3 TEXT COLLATE NOCASE,
    Perso4 TEXT COLLATE NOCASE,
    Num1 INTEGER
);

-- Participants; COL_TYPE is the name of the race they run.
CREATE TABLE Personnes (
    Id INTEGER PRIMARY KEY,
    Nom TEXT COLLATE NOCASE,
    Prénom TEXT COLLATE NOCASE,
    Club TEXT COLLATE NOCASE,
    Equipe TEXT COLLATE NOCASE,
    Categorie TEXT COLLATE NOCASE,
    NumeroLicence TEXT COLLATE NOCASE,
    Adresse TEXT COLLATE NOCASE,
    Commentaires TEXT COLLATE NOCASE,
    Photo1 BLOB,
    CertifMedical INTEGER,
    CodePostal TEXT COLLATE NOCASE,
    Ville TEXT COLLATE NOCASE,
    Pays TEXT COLLATE NOCASE,
    Mail TEXT COLLATE NOCASE,
    Poid INTEGER,
    Taille INTEGER,
    Position INTEGER,
    Cotisation INTEGER,
    DateNaissance DATETIME,
    Particularite TEXT COLLATE NOCASE,
    telephone TEXT COLLATE NOCASE,
    COL_TYPE TEXT COLLATE NOCASE,
    Seq INTEGER,
    Perso1 TEXT COLLATE NOCASE,
    Perso2 TEXT COLLATE NOCASE,
    Num1 INTEGER,
    Dossard INTEGER,
    Sexe TEXT COLLATE NOCASE
);

-- Saved times: one row per place of a race, and a "<race>-param" row for its display settings.
CREATE TABLE Resultats (
    [N°] INTEGER PRIMARY KEY AUTOINCREMENT,
    NomEpreuve TEXT COLLATE NOCASE,
    Place TEXT COLLATE NOCASE,
    Chrono TEXT COLLATE NOCASE,
    Dossard TEXT COLLATE NOCASE,
    Perso TEXT COLLATE NOCASE,
    Chemin1 TEXT COLLATE NOCASE,
    Chemin2 TEXT COLLATE NOCASE
);

-- Reference lists; the windows that edit them report a value already in the list.
CREATE TABLE Clubs (
    Seq INTEGER PRIMARY KEY AUTOINCREMENT,
    Club TEXT COLLATE NOCASE UNIQUE
);

CREATE TABLE Equipes (
    Seq INTEGER PRIMARY KEY AUTOINCREMENT,
    Equipe TEXT COLLATE NOCASE UNIQUE
);

CREATE TABLE Categories (
    Seq INTEGER PRIMARY KEY AUTOINCREMENT,
    Categorie TEXT COLLATE NOCASE UNIQUE,
    AgeMini INTEGER,
    AgeMaxi INTEGER
);

-- Row Seq 1 is the blank category, which the age categories window keeps when it writes its list
-- again (it deletes rows with Seq > 1 or a name); the categories it inserts get Seq 2 and on.
INSERT INTO Categories (Seq, Categorie, AgeMini, AgeMaxi) VALUES (1, '', 0, 0);

-- The race the program starts on (default of the NCC setting), not yet started, with the values
-- that a new race gets: display type chrono, state "Pas commencée", format HHMMSScc, real time.
INSERT INTO Sequence (Seq, NomEpreuve, Date, Heure, Distance, Lieu, Descr) VALUES (0, 'Course demo', '', '', '', '', '');
INSERT INTO Resultats (Place, Chrono, Dossard, NomEpreuve) VALUES ('chrono|Pas commencée', 'HHMMSScc', 'YES', 'Course demo-param');
