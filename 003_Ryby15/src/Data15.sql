-- Data15.mdb: schéma databáze Ryby15 (SQLite, viz stubs/Jet). Sestavení z něj vytvoří prázdnou Data15.mdb vedle Ryby15.exe.

-- Member data (KartyClenuDataSet, PlatbyDataSet): Cleni, Brigady2014-2020, Platby2014-2020, Poznamky, Vyznamenani, KarnaOpatreni
-- Skupina2012 and Skupina2013: only the SQL of CiselnikSkupinyClenu reads them.
CREATE TABLE Cleni (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Legitimace INT,
  TitulPred TEXT,
  TitulZa TEXT,
  Jmeno TEXT,
  Prijmeni TEXT,
  DatumNarozeni DATETIME,
  Skupina2012 TEXT,
  Skupina2013 TEXT,
  Skupina2014 TEXT DEFAULT '---',
  Skupina2015 TEXT DEFAULT '---',
  Skupina2016 TEXT DEFAULT '---',
  Skupina2017 TEXT DEFAULT '---',
  Skupina2018 TEXT DEFAULT '---',
  Skupina2019 TEXT DEFAULT '---',
  Skupina2020 TEXT DEFAULT '---',
  VekovaSkupina2014 TEXT DEFAULT 'Dospělí',
  VekovaSkupina2015 TEXT DEFAULT 'Dospělí',
  VekovaSkupina2016 TEXT DEFAULT 'Dospělí',
  VekovaSkupina2017 TEXT DEFAULT 'Dospělí',
  VekovaSkupina2018 TEXT DEFAULT 'Dospělí',
  VekovaSkupina2019 TEXT DEFAULT 'Dospělí',
  VekovaSkupina2020 TEXT DEFAULT 'Dospělí',
  StavClenstvi2014 TEXT DEFAULT '---',
  StavClenstvi2015 TEXT DEFAULT '---',
  StavClenstvi2016 TEXT DEFAULT '---',
  StavClenstvi2017 TEXT DEFAULT '---',
  StavClenstvi2018 TEXT DEFAULT '---',
  StavClenstvi2019 TEXT DEFAULT '---',
  StavClenstvi2020 TEXT DEFAULT '---',
  ClenOdRoku SMALLINT,
  BrigadniVyuziti TEXT,
  BrigadniOmezeni2014 TEXT DEFAULT 'Žádné',
  BrigadniOmezeni2015 TEXT DEFAULT 'Žádné',
  BrigadniOmezeni2016 TEXT DEFAULT 'Žádné',
  BrigadniOmezeni2017 TEXT DEFAULT 'Žádné',
  BrigadniOmezeni2018 TEXT DEFAULT 'Žádné',
  BrigadniOmezeni2019 TEXT DEFAULT 'Žádné',
  BrigadniOmezeni2020 TEXT DEFAULT 'Žádné',
  Email TEXT,
  Telefon TEXT,
  Ulice TEXT,
  CP TEXT,
  Mesto TEXT,
  PSC INT,
  PlatceBrigad YESNO DEFAULT 0,
  Zena YESNO DEFAULT 0,
  Znacka YESNO DEFAULT 0,
  ListekVydal TEXT,
  ListekCislo TEXT,
  ListekPlatnost TEXT,
  Znamka2014 YESNO DEFAULT 0,
  Znamka2015 YESNO DEFAULT 0,
  Znamka2016 YESNO DEFAULT 0,
  Znamka2017 YESNO DEFAULT 0,
  Znamka2018 YESNO DEFAULT 0,
  Znamka2019 YESNO DEFAULT 0,
  Znamka2020 YESNO DEFAULT 0,
  Upozorneni TEXT
);
CREATE TABLE Brigady2014 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Hodiny REAL,
  Datum DATETIME,
  FormaPlneni TEXT,
  Misto TEXT,
  Prace TEXT,
  Kontroloval TEXT
);
CREATE TABLE Brigady2015 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Hodiny REAL,
  Datum DATETIME,
  FormaPlneni TEXT,
  Misto TEXT,
  Prace TEXT,
  Kontroloval TEXT
);
CREATE TABLE Brigady2016 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Hodiny REAL,
  Datum DATETIME,
  FormaPlneni TEXT,
  Misto TEXT,
  Prace TEXT,
  Kontroloval TEXT
);
CREATE TABLE Brigady2017 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Hodiny REAL,
  Datum DATETIME,
  FormaPlneni TEXT,
  Misto TEXT,
  Prace TEXT,
  Kontroloval TEXT
);
CREATE TABLE Brigady2018 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Hodiny REAL,
  Datum DATETIME,
  FormaPlneni TEXT,
  Misto TEXT,
  Prace TEXT,
  Kontroloval TEXT
);
CREATE TABLE Brigady2019 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Hodiny REAL,
  Datum DATETIME,
  FormaPlneni TEXT,
  Misto TEXT,
  Prace TEXT,
  Kontroloval TEXT
);
CREATE TABLE Brigady2020 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Hodiny REAL,
  Datum DATETIME,
  FormaPlneni TEXT,
  Misto TEXT,
  Prace TEXT,
  Kontroloval TEXT
);
CREATE TABLE Platby2014 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  CastkaPrijem REAL,
  CastkaVydej REAL,
  Datum DATETIME,
  PlatilPrevzal TEXT,
  Hotovost YESNO DEFAULT 0,
  Doklad TEXT,
  TextPopis TEXT
);
CREATE TABLE Platby2015 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  CastkaPrijem REAL,
  CastkaVydej REAL,
  Datum DATETIME,
  PlatilPrevzal TEXT,
  Hotovost YESNO DEFAULT 0,
  Doklad TEXT,
  TextPopis TEXT
);
CREATE TABLE Platby2016 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  CastkaPrijem REAL,
  CastkaVydej REAL,
  Datum DATETIME,
  PlatilPrevzal TEXT,
  Hotovost YESNO DEFAULT 0,
  Doklad TEXT,
  TextPopis TEXT
);
CREATE TABLE Platby2017 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  CastkaPrijem REAL,
  CastkaVydej REAL,
  Datum DATETIME,
  PlatilPrevzal TEXT,
  Hotovost YESNO DEFAULT 0,
  Doklad TEXT,
  TextPopis TEXT
);
CREATE TABLE Platby2018 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  CastkaPrijem REAL,
  CastkaVydej REAL,
  Datum DATETIME,
  PlatilPrevzal TEXT,
  Hotovost YESNO DEFAULT 0,
  Doklad TEXT,
  TextPopis TEXT
);
CREATE TABLE Platby2019 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  CastkaPrijem REAL,
  CastkaVydej REAL,
  Datum DATETIME,
  PlatilPrevzal TEXT,
  Hotovost YESNO DEFAULT 0,
  Doklad TEXT,
  TextPopis TEXT
);
CREATE TABLE Platby2020 (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  CastkaPrijem REAL,
  CastkaVydej REAL,
  Datum DATETIME,
  PlatilPrevzal TEXT,
  Hotovost YESNO DEFAULT 0,
  Doklad TEXT,
  TextPopis TEXT
);
CREATE TABLE Poznamky (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Datum DATETIME,
  Poznamka TEXT
);
CREATE TABLE Vyznamenani (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Datum DATETIME,
  Vyznamenani TEXT,
  Duvod TEXT
);
CREATE TABLE KarnaOpatreni (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  IDClena INT,
  Datum DATETIME,
  Opatreni TEXT,
  Odklad TEXT,
  PlatiDo DATETIME,
  Organ TEXT,
  Duvod TEXT
);

-- Číselníky: úřady, skupiny členů, brigády, povolenku vydal, brigádní zátěž a nastavení (Nastaveni), číselník plateb
CREATE TABLE CiselnikUrady (ID INTEGER PRIMARY KEY AUTOINCREMENT, Urad TEXT);
CREATE TABLE CiselnikSkupinyClenu (ID INTEGER PRIMARY KEY AUTOINCREMENT, SkupinaClenu TEXT);
CREATE TABLE CiselnikMistoPrace (ID INTEGER PRIMARY KEY AUTOINCREMENT, MistoPrace TEXT);
CREATE TABLE CiselnikKontroloval (ID INTEGER PRIMARY KEY AUTOINCREMENT, Kontroloval TEXT);
CREATE TABLE CiselnikPrace (ID INTEGER PRIMARY KEY AUTOINCREMENT, Prace TEXT);
CREATE TABLE CiselnikPovolenkuVydal (ID INTEGER PRIMARY KEY AUTOINCREMENT, PovolenkuVydal TEXT);
CREATE TABLE CiselnikPlatby (ID INTEGER PRIMARY KEY AUTOINCREMENT, TextPopis TEXT, Castka REAL, Pohyb TEXT, PlatnostRok SMALLINT);
CREATE TABLE Nastaveni (Zadne2014 SMALLINT, Invalida2014 SMALLINT, ZTP2014 SMALLINT, Duchodce2014 SMALLINT, Sponzor2014 SMALLINT, Funkcionar2014 SMALLINT, Dite2014 SMALLINT, Zena2014 SMALLINT, Zadne2015 SMALLINT, Invalida2015 SMALLINT, ZTP2015 SMALLINT, Duchodce2015 SMALLINT, Sponzor2015 SMALLINT, Funkcionar2015 SMALLINT, Dite2015 SMALLINT, Zena2015 SMALLINT, Zadne2016 SMALLINT, Invalida2016 SMALLINT, ZTP2016 SMALLINT, Duchodce2016 SMALLINT, Sponzor2016 SMALLINT, Funkcionar2016 SMALLINT, Dite2016 SMALLINT, Zena2016 SMALLINT, Zadne2017 SMALLINT, Invalida2017 SMALLINT, ZTP2017 SMALLINT, Duchodce2017 SMALLINT, Sponzor2017 SMALLINT, Funkcionar2017 SMALLINT, Dite2017 SMALLINT, Zena2017 SMALLINT, Zadne2018 SMALLINT, Invalida2018 SMALLINT, ZTP2018 SMALLINT, Duchodce2018 SMALLINT, Sponzor2018 SMALLINT, Funkcionar2018 SMALLINT, Dite2018 SMALLINT, Zena2018 SMALLINT, Zadne2019 SMALLINT, Invalida2019 SMALLINT, ZTP2019 SMALLINT, Duchodce2019 SMALLINT, Sponzor2019 SMALLINT, Funkcionar2019 SMALLINT, Dite2019 SMALLINT, Zena2019 SMALLINT, Zadne2020 SMALLINT, Invalida2020 SMALLINT, ZTP2020 SMALLINT, Duchodce2020 SMALLINT, Sponzor2020 SMALLINT, Funkcionar2020 SMALLINT, Dite2020 SMALLINT, Zena2020 SMALLINT, DruhPovolenky TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT, Parametr1 YESNO, Parametr2 YESNO, Parametr3 YESNO, Parametr4 YESNO, Parametr5 YESNO, Dorost2014 INT, Dorost2015 INT, Dorost2016 INT, Dorost2017 INT, Dorost2018 INT, Dorost2019 INT, Dorost2020 INT, Osvobozen2014 INT, Osvobozen2015 INT, Osvobozen2016 INT, Osvobozen2017 INT, Osvobozen2018 INT, Osvobozen2019 INT, Osvobozen2020 INT);
-- Nastaveni má jediný řádek: formulář Brigádní zátěž ho upravuje (řádek nepřidává) a karty členů čtou jeho první řádek.
INSERT INTO Nastaveni (Zadne2014, Invalida2014, ZTP2014, Duchodce2014, Sponzor2014, Funkcionar2014, Dite2014, Zena2014, Zadne2015, Invalida2015, ZTP2015, Duchodce2015, Sponzor2015, Funkcionar2015, Dite2015, Zena2015, Zadne2016, Invalida2016, ZTP2016, Duchodce2016, Sponzor2016, Funkcionar2016, Dite2016, Zena2016, Zadne2017, Invalida2017, ZTP2017, Duchodce2017, Sponzor2017, Funkcionar2017, Dite2017, Zena2017, Zadne2018, Invalida2018, ZTP2018, Duchodce2018, Sponzor2018, Funkcionar2018, Dite2018, Zena2018, Zadne2019, Invalida2019, ZTP2019, Duchodce2019, Sponzor2019, Funkcionar2019, Dite2019, Zena2019, Zadne2020, Invalida2020, ZTP2020, Duchodce2020, Sponzor2020, Funkcionar2020, Dite2020, Zena2020, Parametr1, Parametr2, Parametr3, Parametr4, Parametr5, Dorost2014, Dorost2015, Dorost2016, Dorost2017, Dorost2018, Dorost2019, Dorost2020, Osvobozen2014, Osvobozen2015, Osvobozen2016, Osvobozen2017, Osvobozen2018, Osvobozen2019, Osvobozen2020) VALUES (0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
