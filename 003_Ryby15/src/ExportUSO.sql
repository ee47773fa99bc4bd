-- ExportUSO.mdb: schéma souboru dat pro ÚS Ostrava (SQLite, viz stubs/Jet). Sestavení z něj vytvoří prázdnou ExportUSO.mdb vedle Ryby15.exe.

-- Rybářská stráž: kontroly RS, jak je čte ImportUSOKontrolyRS (soubor dat ÚS za rok, např. ...2015.mdb)
CREATE TABLE KontrolyRS (AutorMO INT, CisloRS INT, DatumKontroly DATETIME, RevirKontroly INT);

-- Export dat do ÚS Ostrava (ExportUSO): data MO za rok, každý řádek s číslem MO; úlovky jako je čte ImportUSOUlovky (KodRyby 0 = docházky, 1-25 druhy)
CREATE TABLE Ulovky (MO_Porizeni INT, Kupon TEXT COLLATE NOCASE, Revir INT, Podrevir SMALLINT, KodRyby SMALLINT, Ryba_KS INT, Ryba_KG DOUBLE, Dochazky INT);
CREATE TABLE Cleni (MO INT, IDClena INT, Legitimace INT, TitulPred TEXT COLLATE NOCASE, Jmeno TEXT COLLATE NOCASE, Prijmeni TEXT COLLATE NOCASE, TitulZa TEXT COLLATE NOCASE, DatumNarozeni DATETIME, VekovaSkupina TEXT COLLATE NOCASE);
CREATE TABLE CleniRS (MO INT, CisloRS INT, JmenoRS TEXT COLLATE NOCASE, Pusobnost TEXT COLLATE NOCASE, PlatiOd SMALLINT, PlatiDo SMALLINT);
CREATE TABLE Vyznamenani (MO INT, IDClena INT, Datum DATETIME, Vyznamenani TEXT COLLATE NOCASE, Duvod TEXT COLLATE NOCASE);
CREATE TABLE KarnaOpatreni (MO INT, IDClena INT, Datum DATETIME, Opatreni TEXT COLLATE NOCASE, Organ TEXT COLLATE NOCASE, Odklad TEXT COLLATE NOCASE, PlatiDo DATETIME, Duvod TEXT COLLATE NOCASE);
