-- VzorSumareCRS.mdb: vzor souboru exportu úlovků pro centrální statistiku ČRS (SQLite, viz stubs/Jet). ExportCRSPraha ho kopíruje do souboru MO-rok.mdb a plní.
-- Identifikace MO, přehled povolenek a sumáře úlovků (index_ryby 0 = docházky, 1-24 druhy, 25 ostatní); id_straz a dat_straz dostávají text "".
CREATE TABLE IdentifikaceMO (Kód INT, Nazev TEXT, Cislo INT, Svaz INT);
CREATE TABLE prehled (id_prehled INTEGER PRIMARY KEY AUTOINCREMENT, Rok SMALLINT, id_mo INT, kod_povol INT, pov_svaz TEXT, cis_znamky INT, jmeno TEXT, prijmeni TEXT, bez_ulovku SMALLINT, logo TEXT, kupon TEXT);
CREATE TABLE sumar (id_prehled INT, cis_reviru INT, cis_podrev SMALLINT, index_ryby SMALLINT, ks INT, kg DOUBLE, doch INT, id_straz TEXT, dat_straz TEXT, kupon TEXT);
