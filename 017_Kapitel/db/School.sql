-- School database for 017_Kapitel on PostgreSQL (stands in for the SQL Server database School).
-- Reloading this file gives a fresh state: it drops and recreates the schema dbo.
SET client_min_messages = warning;
DROP SCHEMA IF EXISTS dbo CASCADE;
CREATE SCHEMA dbo;

CREATE TABLE dbo.Teacher (
    Id          serial PRIMARY KEY,
    Vorname     varchar(4000),
    Nachname    varchar(4000) NOT NULL,
    Geburtstag  timestamp NOT NULL,
    Bemerkungen text
);

CREATE TABLE dbo.Student (
    Id          serial PRIMARY KEY,
    TeacherId   int REFERENCES dbo.Teacher (Id),
    Vorname     varchar(200),
    Nachname    varchar(200) NOT NULL
);

CREATE FUNCTION dbo.TeacherCount() RETURNS int LANGUAGE sql AS
$$ SELECT count(*)::int FROM dbo.Teacher $$;

CREATE FUNCTION dbo.StudentsbyTeacher(id int) RETURNS SETOF dbo.Student LANGUAGE sql AS
$$ SELECT * FROM dbo.Student s WHERE s.TeacherId = StudentsbyTeacher.id ORDER BY s.Id $$;

CREATE FUNCTION dbo.NewTeacher(vorname varchar, nachname varchar, geburtstag timestamp) RETURNS int LANGUAGE sql AS
$$ INSERT INTO dbo.Teacher (Vorname, Nachname, Geburtstag)
   VALUES (NewTeacher.vorname, NewTeacher.nachname, NewTeacher.geburtstag) RETURNING Id $$;

INSERT INTO dbo.Teacher (Vorname, Nachname, Geburtstag, Bemerkungen) VALUES
    ('Gertrud', 'Hoffmann', '1958-04-12', 'Mathematik, Physik'),
    ('Klaus',   'Brenner',  '1972-09-30', 'Sport'),
    ('Sabine',  'Lorenz',   '1985-01-17', 'Deutsch, Geschichte'),
    ('Jonas',   'Weidner',  '1991-06-05', NULL);

INSERT INTO dbo.Student (TeacherId, Vorname, Nachname) VALUES
    (1, 'Lea',   'Schuster'),
    (1, 'Tim',   'Krüger'),
    (3, 'Mia',   'Albrecht'),
    (3, 'Paul',  'Seidel'),
    (3, 'Emma',  'Voigt'),
    (4, 'Finn',  'Hartmann');
