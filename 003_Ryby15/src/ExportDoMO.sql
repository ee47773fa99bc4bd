-- ExportDoMO.mdb: vzor souboru dat, který ÚS Ostrava posílá do MO (SQLite, viz stubs/Jet): úlovky a kontroly RS všech MO za rok,
-- jak je čtou ImportUSOUlovky a ImportUSOKontrolyRS (tabulky Ulovky a KontrolyRS souboru ...rok.mdb), sloučené ze souborů ExportUSO.mdb.
CREATE TABLE Ulovky (MO_Porizeni INT, Kupon TEXT COLLATE NOCASE, Revir INT, Podrevir SMALLINT, KodRyby SMALLINT, Ryba_KS INT, Ryba_KG DOUBLE, Dochazky INT);
CREATE TABLE KontrolyRS (AutorMO INT, CisloRS INT, DatumKontroly DATETIME, RevirKontroly INT);
