CREATE TABLE Anv (ID INTEGER PRIMARY KEY, Anv TEXT, Lösen TEXT);
CREATE TABLE Blma (ID INTEGER PRIMARY KEY, Land TEXT, Växt TEXT, Vatten TEXT, Näring TEXT, Jord TEXT, Placering TEXT, Kruka TEXT, Övrigt1 TEXT, Övrigt2 TEXT, Övrigt3 TEXT, Övrigt4 TEXT);
INSERT INTO Anv (Anv, Lösen) VALUES ('admin', 'admin');
