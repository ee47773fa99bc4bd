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
