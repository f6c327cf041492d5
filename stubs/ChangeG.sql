-- Stand-in for ChangeG.mdb, the database of the ChangeG program, which this program only reads:
-- the establishment (Etablis, one row), its sales (Vente) and purchases (Achat).
CREATE TABLE Etablis (NomEtab TEXT, NumAutorise TEXT, Adresse TEXT, Ville TEXT, Téléphone TEXT, RC TEXT, IF TEXT, Patente TEXT, Compte TEXT, Capital DOUBLE, CNSS TEXT, ICE TEXT);
INSERT INTO Etablis VALUES ('BUREAU DE CHANGE', '', '', '', '', '', '', '', '', 0, '', '');
CREATE TABLE Vente (NumBT TEXT, Numborderau TEXT, DateO DATETIME, Client TEXT, CNI TEXT, ContreValDH DOUBLE);
CREATE TABLE Achat (NumBT TEXT, Numborderau TEXT, DateO DATETIME, Client TEXT, CNI TEXT, Autorite TEXT, ContreValDH DOUBLE);
