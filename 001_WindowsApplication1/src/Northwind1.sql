-- Northwind1-Datenbank (SQLite): Tabelle Customers mit einigen Beispielkunden.
CREATE TABLE Customers (
	CustomerID TEXT NOT NULL PRIMARY KEY CHECK (trim(CustomerID) <> ''),
	CompanyName TEXT,
	ContactName TEXT,
	ContactTitle TEXT,
	Address TEXT,
	City TEXT,
	Region TEXT,
	PostalCode TEXT,
	Country TEXT,
	Phone TEXT,
	Fax TEXT
);
INSERT INTO Customers VALUES ('BAECK', 'Bäckerei Hansen', 'Jens Hansen', 'Inhaber', 'Hafenstraße 12', 'Kiel', 'Schleswig-Holstein', '24103', 'Deutschland', '0431-556677', '0431-556678');
INSERT INTO Customers VALUES ('BLUME', 'Blumenhaus Wagner', 'Petra Wagner', 'Geschäftsführerin', 'Lindenallee 3', 'Köln', 'Nordrhein-Westfalen', '50667', 'Deutschland', '0221-123456', NULL);
INSERT INTO Customers VALUES ('FEINK', 'Feinkost Moser', 'Alois Moser', 'Einkäufer', 'Getreidegasse 40', 'Salzburg', NULL, '5020', 'Österreich', '0662-84321', '0662-84322');
INSERT INTO Customers VALUES ('KAESE', 'Käserei Bühler', 'Ursula Bühler', 'Verkaufsleiterin', 'Dorfstrasse 7', 'Bern', NULL, '3011', 'Schweiz', '031-3114455', NULL);
INSERT INTO Customers VALUES ('WEINH', 'Weinhandlung Krüger', 'Thomas Krüger', 'Inhaber', 'Marktplatz 5', 'Mainz', 'Rheinland-Pfalz', '55116', 'Deutschland', '06131-98765', '06131-98766');
