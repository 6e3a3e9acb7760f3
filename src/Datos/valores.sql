-- valores.mdb: one row, read at start (LanbeRen). The value stays the program's placeholder.
CREATE TABLE Valores (
    Valores TEXT(50) COLLATE NOCASE NOT NULL PRIMARY KEY);

INSERT INTO Valores VALUES ('<valores>');
