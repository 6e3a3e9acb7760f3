-- valores.mdb: one row, read at start (LanbeRen) as a number; the Jet stand-in ignores the password made from it.
CREATE TABLE Valores (
    Valores TEXT(50) COLLATE NOCASE NOT NULL PRIMARY KEY);

INSERT INTO Valores VALUES ('50374');
