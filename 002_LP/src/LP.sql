-- Schema der Datenbank LP.db (SQLite) mit den 15 Tabellen von LPDataSet und den Startdaten, die das Programm braucht.
-- Datumsfelder der Startdaten bleiben NULL und Wahrheitswerte sind 0/1, weil die Tabellenadapter beim Speichern alle Originalwerte vergleichen.
-- Report.Datei haelt die gespeicherte Reportdatei (DocMgMt liest Spalte 1 als Namen und Spalte 2 als Inhalt).

CREATE TABLE Ansprechpartner (
    AnsprechpartnerNr INTEGER PRIMARY KEY,
    FirmaNr INTEGER,
    Name VARCHAR(50),
    Vorname VARCHAR(50),
    Tel VARCHAR(50),
    EMail VARCHAR(50),
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER,
    Aktiv BOOLEAN
);
CREATE TABLE Beruf (
    Berufnr INTEGER PRIMARY KEY,
    Bezeichnung VARCHAR(255),
    Beschreibung VARCHAR(255),
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER
);
CREATE TABLE Firma (
    FirmaNr INTEGER PRIMARY KEY,
    NameZ1 VARCHAR(50),
    NameZ2 VARCHAR(50),
    Strasse VARCHAR(50),
    PLZ VARCHAR(50),
    Ort VARCHAR(50),
    Tel VARCHAR(50),
    Fax VARCHAR(50),
    Web VARCHAR(50),
    EMail VARCHAR(50),
    Bemerkung VARCHAR(1024),
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER,
    Aktiv BOOLEAN
);
CREATE TABLE FirmaBeruf (
    FirmaBerufNr INTEGER PRIMARY KEY,
    FirmaNr INTEGER,
    Berufnr INTEGER,
    AnsprechpartnerNr INTEGER,
    ZeitNr INTEGER,
    Bemerkung VARCHAR(255),
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER,
    Anzahl INTEGER
);
CREATE TABLE key_tabelle (
    keynr INTEGER PRIMARY KEY AUTOINCREMENT,
    beschreibung VARCHAR(255),
    key_wert INTEGER,
    mandantnr INTEGER,
    aktiv BOOLEAN,
    erstellt_am DATETIME,
    mutiert_am DATETIME,
    mutierer INTEGER
);
CREATE TABLE Klasse (
    KlasseNr INTEGER PRIMARY KEY,
    SchulhausNr INTEGER,
    Bezeichnung VARCHAR(50),
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER
);
CREATE TABLE Schulhaus (
    SchulhausNr INTEGER PRIMARY KEY,
    Bezeichnung VARCHAR(50),
    Strasse VARCHAR(50),
    PLZ INTEGER,
    Ort VARCHAR(50),
    Telefon VARCHAR(50),
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER
);
CREATE TABLE spalten (
    eintragnr INTEGER PRIMARY KEY,
    tabelle VARCHAR(255),
    tabellenspalte VARCHAR(255),
    spalte VARCHAR(255),
    Readonly BOOLEAN,
    alsHacken BOOLEAN,
    Breite INTEGER,
    Reihenfolge INTEGER,
    tiptext VARCHAR(255),
    aktiv BOOLEAN,
    erstellt_am DATETIME,
    mutiert_am DATETIME,
    mutierer INTEGER,
    mandantnr INTEGER,
    NumberFormat VARCHAR(255)
);
CREATE TABLE sysdiagrams (
    name VARCHAR(128) NOT NULL,
    principal_id INTEGER NOT NULL,
    diagram_id INTEGER PRIMARY KEY AUTOINCREMENT,
    version INTEGER,
    definition BLOB
);
CREATE TABLE Zeiten (
    ZeitNr INTEGER PRIMARY KEY,
    Bezeichnung VARCHAR(50),
    Beschreibung VARCHAR(255),
    Reihenfolge INTEGER,
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER
);
CREATE TABLE Schueler (
    SchuelerNr INTEGER PRIMARY KEY,
    KlasseNr INTEGER,
    Name VARCHAR(50),
    Vorname VARCHAR(50),
    Bemerkung VARCHAR(255),
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER
);
CREATE TABLE SchuelerBeruf (
    SchuelerBerufNr INTEGER PRIMARY KEY,
    SchuelerNr INTEGER,
    BerufNr INTEGER,
    Bemerkung VARCHAR(255),
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER,
    Prioritaet INTEGER
);
CREATE TABLE Report (
    ReportNr INTEGER PRIMARY KEY,
    Bezeichnung VARCHAR(50),
    Datei BLOB,
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER,
    SQL_Statement VARCHAR(1024)
);
CREATE TABLE SQLAbfragen (
    SQLNr INTEGER PRIMARY KEY,
    SQLScript VARCHAR(1024),
    Beschreibung VARCHAR(255),
    Aktiv BOOLEAN,
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER
);
CREATE TABLE Optionen (
    Optionnr INTEGER PRIMARY KEY,
    Bezeichnung VARCHAR(50),
    Inhalt VARCHAR(255),
    Erstellt_am DATETIME,
    Mutiert_am DATETIME,
    Mutierer INTEGER,
    Aktiv BOOLEAN
);

-- Schluessel, die clsdbkey.Get_NewKey vergibt (key_wert ist der zuletzt vergebene).
INSERT INTO key_tabelle (beschreibung, key_wert, mandantnr, aktiv, erstellt_am, mutiert_am, mutierer) VALUES ('Firma', 0, 1, 1, NULL, NULL, 1);
INSERT INTO key_tabelle (beschreibung, key_wert, mandantnr, aktiv, erstellt_am, mutiert_am, mutierer) VALUES ('Ansprechpartner', 0, 1, 1, NULL, NULL, 1);
INSERT INTO key_tabelle (beschreibung, key_wert, mandantnr, aktiv, erstellt_am, mutiert_am, mutierer) VALUES ('FirmaBeruf', 0, 1, 1, NULL, NULL, 1);
INSERT INTO key_tabelle (beschreibung, key_wert, mandantnr, aktiv, erstellt_am, mutiert_am, mutierer) VALUES ('Schueler', 0, 1, 1, NULL, NULL, 1);
INSERT INTO key_tabelle (beschreibung, key_wert, mandantnr, aktiv, erstellt_am, mutiert_am, mutierer) VALUES ('SchuelerBeruf', 0, 1, 1, NULL, NULL, 1);
INSERT INTO key_tabelle (beschreibung, key_wert, mandantnr, aktiv, erstellt_am, mutiert_am, mutierer) VALUES ('Spalten', 90, 1, 1, NULL, NULL, 1);

-- Option 1: Ordner, in den DocMgMt.Get_RptDatei die gespeicherten Reportdateien schreibt.
INSERT INTO Optionen VALUES (1, 'Reportordner', '.', NULL, NULL, 1, 1);

-- Spaltentitel, Breite und Reihenfolge der Tabellen, die ein Grid zeigt (Utils.Tabellenspalte).
INSERT INTO spalten VALUES (1, 'Ansprechpartner', 'AnsprechpartnerNr', 'Ansprechpartner', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (2, 'Ansprechpartner', 'FirmaNr', 'Firma', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (3, 'Ansprechpartner', 'Name', 'Name', 0, 0, 100, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (4, 'Ansprechpartner', 'Vorname', 'Vorname', 0, 0, 100, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (5, 'Ansprechpartner', 'Tel', 'Telefon', 0, 0, 100, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (6, 'Ansprechpartner', 'EMail', 'E-Mail', 0, 0, 100, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (7, 'Ansprechpartner', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (8, 'Ansprechpartner', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 8, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (9, 'Ansprechpartner', 'Mutierer', 'Mutierer', 0, 0, 60, 9, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (10, 'Ansprechpartner', 'Aktiv', 'Aktiv', 0, 0, 60, 10, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (11, 'Beruf', 'Berufnr', 'Beruf Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (12, 'Beruf', 'Bezeichnung', 'Bezeichnung', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (13, 'Beruf', 'Beschreibung', 'Tabelle', 0, 0, 220, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (14, 'Beruf', 'Aktiv', 'Aktiv', 0, 0, 60, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (15, 'Beruf', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (16, 'Beruf', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (17, 'Beruf', 'Mutierer', 'Mutierer', 0, 0, 60, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (18, 'FirmaBeruf', 'FirmaBerufNr', 'Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (19, 'FirmaBeruf', 'FirmaNr', 'Firma', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (20, 'FirmaBeruf', 'Berufnr', 'Beruf Nr.', 0, 0, 100, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (21, 'FirmaBeruf', 'AnsprechpartnerNr', 'Ansprechpartner', 0, 0, 100, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (22, 'FirmaBeruf', 'ZeitNr', 'Zeit', 0, 0, 100, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (23, 'FirmaBeruf', 'Bemerkung', 'Bemerkung', 0, 0, 220, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (24, 'FirmaBeruf', 'Aktiv', 'Aktiv', 0, 0, 60, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (25, 'FirmaBeruf', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 8, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (26, 'FirmaBeruf', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 9, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (27, 'FirmaBeruf', 'Mutierer', 'Mutierer', 0, 0, 60, 10, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (28, 'FirmaBeruf', 'Anzahl', 'Plätze', 0, 0, 100, 11, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (29, 'SchuelerBeruf', 'SchuelerBerufNr', 'Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (30, 'SchuelerBeruf', 'SchuelerNr', 'Schüler', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (31, 'SchuelerBeruf', 'BerufNr', 'Beruf Nr.', 0, 0, 100, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (32, 'SchuelerBeruf', 'Bemerkung', 'Bemerkung', 0, 0, 220, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (33, 'SchuelerBeruf', 'Aktiv', 'Aktiv', 0, 0, 60, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (34, 'SchuelerBeruf', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (35, 'SchuelerBeruf', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (36, 'SchuelerBeruf', 'Mutierer', 'Mutierer', 0, 0, 60, 8, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (37, 'SchuelerBeruf', 'Prioritaet', 'Priorität', 0, 0, 100, 9, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (38, 'SchuelerBeruf', 'Beruf', 'Beruf', 0, 0, 100, 10, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (39, 'Klasse', 'KlasseNr', 'Klasse Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (40, 'Klasse', 'SchulhausNr', 'Schulhaus', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (41, 'Klasse', 'Bezeichnung', 'Bezeichnung', 0, 0, 100, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (42, 'Klasse', 'Aktiv', 'Aktiv', 0, 0, 60, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (43, 'Klasse', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (44, 'Klasse', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (45, 'Klasse', 'Mutierer', 'Mutierer', 0, 0, 60, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (46, 'Zeiten', 'ZeitNr', 'Zeit', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (47, 'Zeiten', 'Bezeichnung', 'Bezeichnung', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (48, 'Zeiten', 'Beschreibung', 'Tabelle', 0, 0, 220, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (49, 'Zeiten', 'Reihenfolge', 'Reihenfolge', 0, 0, 100, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (50, 'Zeiten', 'Aktiv', 'Aktiv', 0, 0, 60, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (51, 'Zeiten', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (52, 'Zeiten', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (53, 'Zeiten', 'Mutierer', 'Mutierer', 0, 0, 60, 8, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (54, 'Report', 'ReportNr', 'Report Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (55, 'Report', 'Bezeichnung', 'Bezeichnung', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (56, 'Report', 'Aktiv', 'Aktiv', 0, 0, 60, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (57, 'Report', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (58, 'Report', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (59, 'Report', 'Mutierer', 'Mutierer', 0, 0, 60, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (60, 'Report', 'SQL_Statement', 'SQL-Statement', 0, 0, 220, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (61, 'key_tabelle', 'keynr', 'Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (62, 'key_tabelle', 'beschreibung', 'Tabelle', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (63, 'key_tabelle', 'key_wert', 'Letzter Schlüssel', 0, 0, 100, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (64, 'key_tabelle', 'mandantnr', 'Mandant', 0, 0, 60, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (65, 'key_tabelle', 'aktiv', 'Aktiv', 0, 0, 60, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (66, 'key_tabelle', 'erstellt_am', 'Erstellt am', 0, 0, 100, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (67, 'key_tabelle', 'mutiert_am', 'Mutiert am', 0, 0, 100, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (68, 'key_tabelle', 'mutierer', 'Mutierer', 0, 0, 60, 8, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (69, 'Optionen', 'Optionnr', 'Option Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (70, 'Optionen', 'Bezeichnung', 'Bezeichnung', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (71, 'Optionen', 'Inhalt', 'Inhalt', 0, 0, 220, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (72, 'Optionen', 'Erstellt_am', 'Erstellt am', 0, 0, 100, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (73, 'Optionen', 'Mutiert_am', 'Mutiert am', 0, 0, 100, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (74, 'Optionen', 'Mutierer', 'Mutierer', 0, 0, 60, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (75, 'Optionen', 'Aktiv', 'Aktiv', 0, 0, 60, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (76, 'spalten', 'eintragnr', 'Eintrag Nr.', 0, 0, 100, 1, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (77, 'spalten', 'tabelle', 'Tabelle', 0, 0, 100, 2, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (78, 'spalten', 'tabellenspalte', 'Tabellenspalte', 0, 0, 100, 3, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (79, 'spalten', 'spalte', 'Spaltentitel', 0, 0, 100, 4, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (80, 'spalten', 'Readonly', 'Schreibgeschützt', 0, 0, 100, 5, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (81, 'spalten', 'alsHacken', 'Als Haken', 0, 0, 100, 6, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (82, 'spalten', 'Breite', 'Breite', 0, 0, 100, 7, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (83, 'spalten', 'Reihenfolge', 'Reihenfolge', 0, 0, 100, 8, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (84, 'spalten', 'tiptext', 'Tiptext', 0, 0, 100, 9, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (85, 'spalten', 'aktiv', 'Aktiv', 0, 0, 60, 10, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (86, 'spalten', 'erstellt_am', 'Erstellt am', 0, 0, 100, 11, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (87, 'spalten', 'mutiert_am', 'Mutiert am', 0, 0, 100, 12, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (88, 'spalten', 'mutierer', 'Mutierer', 0, 0, 60, 13, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (89, 'spalten', 'mandantnr', 'Mandant', 0, 0, 60, 14, '', 1, NULL, NULL, 1, 1, NULL);
INSERT INTO spalten VALUES (90, 'spalten', 'NumberFormat', 'Format', 0, 0, 100, 15, '', 1, NULL, NULL, 1, 1, NULL);
