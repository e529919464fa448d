CREATE TABLE Dosseir (idf_dossier INTEGER PRIMARY KEY AUTOINCREMENT, code VARCHAR(10), Designation VARCHAR(100), chemin VARCHAR(255));
INSERT INTO Dosseir (code, Designation, chemin) VALUES ('01', 'Société Renvora', '@CHEMIN@');
