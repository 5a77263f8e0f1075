-- VereinDB: the store of the model VereinDBModel (VereinDBModel.ssdl), for SQLite.
CREATE TABLE Mitglieder (
  Id INTEGER PRIMARY KEY AUTOINCREMENT,
  Vorname NVARCHAR(50) NOT NULL,
  Nachname NVARCHAR(50) NOT NULL);

CREATE TABLE Vereine (
  Id INTEGER PRIMARY KEY AUTOINCREMENT,
  Name NVARCHAR(50),
  Strasse NVARCHAR(50),
  PLZ NVARCHAR(10),
  Ort NVARCHAR(50),
  Vorsitzender INT REFERENCES Mitglieder(Id));

CREATE TABLE Mitgliedsliste (
  MitgliedId INT NOT NULL REFERENCES Mitglieder(Id),
  VereinId INT NOT NULL REFERENCES Vereine(Id),
  PRIMARY KEY (MitgliedId, VereinId));

CREATE TABLE TestTabelle (
  Id INTEGER PRIMARY KEY AUTOINCREMENT,
  Testspalte NVARCHAR(50));

CREATE TABLE Fahrzeuge (
  Id INTEGER PRIMARY KEY AUTOINCREMENT,
  Typ NVARCHAR(20) NOT NULL,
  Bezeichnung NVARCHAR(50) NOT NULL,
  Maximalgewicht INT,
  Zuglast INT,
  Sitzplätze INT);

INSERT INTO Mitglieder (Vorname, Nachname) VALUES ('Anna', 'Berger');
INSERT INTO Mitglieder (Vorname, Nachname) VALUES ('Karl', 'Schmidt');
INSERT INTO Mitglieder (Vorname, Nachname) VALUES ('Maria', 'Huber');

INSERT INTO Vereine (Name, Strasse, PLZ, Ort, Vorsitzender) VALUES ('Schachclub Springer', 'Turmstraße 8', '80331', 'München', 2);
INSERT INTO Vereine (Name, Strasse, PLZ, Ort, Vorsitzender) VALUES ('Wanderverein Höhenweg', 'Bergweg 12', '87435', 'Kempten', 3);

INSERT INTO Mitgliedsliste (MitgliedId, VereinId) VALUES (1, 1);
INSERT INTO Mitgliedsliste (MitgliedId, VereinId) VALUES (2, 1);
INSERT INTO Mitgliedsliste (MitgliedId, VereinId) VALUES (1, 2);
INSERT INTO Mitgliedsliste (MitgliedId, VereinId) VALUES (3, 2);

INSERT INTO TestTabelle (Testspalte) VALUES ('Erster Eintrag');

INSERT INTO Fahrzeuge (Typ, Bezeichnung, Maximalgewicht) VALUES ('Kleinwagen', 'Stadtflitzer', 1300);
INSERT INTO Fahrzeuge (Typ, Bezeichnung, Maximalgewicht, Zuglast, Sitzplätze) VALUES ('Van', 'Familienbus', 2800, 2000, 8);
