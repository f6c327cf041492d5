-- Sijil.mdb, the register: the entries (Sijil), the entries that a client sheet prints (TmpSijil)
-- and the office's count of entries (Bureau). Num and Id are the key columns that the command
-- builder needs.
CREATE TABLE Sijil (Num INTEGER PRIMARY KEY AUTOINCREMENT, Ordre INTEGER, DateO DATETIME, Nature TEXT, CodeNat TEXT, Montant DOUBLE, Nom TEXT, NatBenif TEXT, Remarques TEXT, Bureau TEXT, Autorisation TEXT, Login TEXT, MP TEXT, Adresse TEXT, Tél TEXT, Ville TEXT, CIN TEXT);
CREATE TABLE TmpSijil (Num INTEGER PRIMARY KEY AUTOINCREMENT, Ordre INTEGER, DateO DATETIME, Nature TEXT, CodeNat TEXT, Montant DOUBLE, Nom TEXT, NatBenif TEXT, Remarques TEXT, Bureau TEXT, Autorisation TEXT, Login TEXT, MP TEXT, Adresse TEXT, Tél TEXT, Ville TEXT, CIN TEXT);
CREATE TABLE Bureau (Id INTEGER PRIMARY KEY, NbreS INTEGER);
INSERT INTO Bureau (Id, NbreS) VALUES (1, 0);
