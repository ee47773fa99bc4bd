-- ExportUSO.mdb: schéma souboru dat pro ÚS Ostrava (SQLite, viz stubs/Jet). Sestavení z něj vytvoří prázdnou ExportUSO.mdb vedle Ryby15.exe.

-- Rybářská stráž: kontroly RS, jak je čte ImportUSOKontrolyRS (soubor dat ÚS za rok, např. ...2015.mdb)
CREATE TABLE KontrolyRS (AutorMO INT, CisloRS INT, DatumKontroly DATETIME, RevirKontroly INT);
