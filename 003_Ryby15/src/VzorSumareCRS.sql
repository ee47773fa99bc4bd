-- VzorSumareCRS.mdb: vzor souboru exportu úlovků pro centrální statistiku ČRS (SQLite, viz stubs/Jet). ExportCRSPraha ho kopíruje do souboru MO-rok.mdb a plní.
-- Identifikace MO, přehled povolenek a sumáře úlovků (index_ryby 0 = docházky, 1-24 druhy, 25 ostatní); id_straz a dat_straz dostávají text "".
CREATE TABLE IdentifikaceMO (Kód INT, Nazev TEXT COLLATE NOCASE, Cislo INT, Svaz INT);
CREATE TABLE prehled (id_prehled INTEGER PRIMARY KEY AUTOINCREMENT, Rok SMALLINT, id_mo INT, kod_povol INT, pov_svaz TEXT COLLATE NOCASE, cis_znamky INT, jmeno TEXT COLLATE NOCASE, prijmeni TEXT COLLATE NOCASE, bez_ulovku SMALLINT, logo TEXT COLLATE NOCASE, kupon TEXT COLLATE NOCASE);
CREATE TABLE sumar (id_prehled INT, cis_reviru INT, cis_podrev SMALLINT, index_ryby SMALLINT, ks INT, kg DOUBLE, doch INT, id_straz TEXT COLLATE NOCASE, dat_straz TEXT COLLATE NOCASE, kupon TEXT COLLATE NOCASE);
