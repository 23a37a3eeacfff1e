-- BrauG3.sql: schema and seed data (plainest working form)
-- BrauG3 schema: Datenbanken\BrauG3.db (and the archived <Name>_<Standort>_BrauG3.db copies).
-- Built by install-data.sh with: sqlite3 <file.db> < this file.
-- Tables and columns as the table adapters' SQL and the typed DataSets imply. Declared types are
-- INTEGER/TEXT/BLOB/BOOLEAN/DATETIME so that Mono.Data.Sqlite converts each column to the type the
-- code reads (BLOB columns come back as Byte(), read with Encoding.Default = UTF-8 under Mono).
-- Keys are INTEGER PRIMARY KEY (rowid), so an unordered SELECT returns rows in key order; the code
-- computes keys itself (no AUTOINCREMENT). Key 0 stays unused where the code swaps keys through 0.
-- Seed: T_Database row Key 1 (the loaded configuration, version C1.00 = Konfigurator's version),
-- parameters ParNb 1..160 (Key = ParNb, values within ParMin..ParMax and within the screens'
-- control ranges; choice parameters hold a valid list index), prices 1..14, coins 1..8, week days
-- 1..7, motors 1..7, mixers 1..4, 24 key-conversion rows, keyboard rows Key 1..210 (Zehner
-- 1..90, direct blocks 91..186 at the cTAST_ offsets, touch block 187..210), two touch pages with
-- layout, direct selections and preselections for all four possible pages.

BEGIN;
CREATE TABLE T_Database ("Key" INTEGER PRIMARY KEY, Name TEXT, Beschreibung TEXT, Version TEXT, Datum TEXT, Zeit TEXT, InfoFile TEXT, Locked BOOLEAN, Typ INTEGER, Standort BLOB);
CREATE TABLE T_KeyConv ("Key" INTEGER PRIMARY KEY, OptionDir INTEGER, OptionDec INTEGER, DecimalVal INTEGER, SpecialKey INTEGER);
CREATE TABLE T_MixerVentile (Mixer INTEGER PRIMARY KEY, Zutat1 INTEGER, Zutat2 INTEGER, Zutat3 INTEGER, VentilHeiss INTEGER, VentilKalt INTEGER);
CREATE TABLE T_Par ("Key" INTEGER PRIMARY KEY, ParNb INTEGER, ParVal INTEGER, ParMin INTEGER, ParMax INTEGER, ParClass INTEGER);
CREATE TABLE T_Price (PriceNb INTEGER PRIMARY KEY, Bar INTEGER, Cashless1 INTEGER, Cashless2 INTEGER, RabattNoCup INTEGER);
CREATE TABLE T_ProduktMotoren (Nr INTEGER PRIMARY KEY, Zutat INTEGER, Heizung BOOLEAN, Massenstrom INTEGER, Text_1 BLOB, Text_2 BLOB, Text_3 BLOB, Text_4 BLOB, Text_5 BLOB, Text_6 BLOB);
CREATE TABLE T_Tastaturen ("Key" INTEGER PRIMARY KEY, KeyCode INTEGER, ProdNb INTEGER, Muehle INTEGER, Sugar INTEGER, Milk INTEGER, Coffee INTEGER, Zaehler INTEGER, Portionen INTEGER, PriceNb INTEGER, OptionEn INTEGER, Text_1 BLOB, Text_2 BLOB, Text_3 BLOB, Text_4 BLOB, Text_5 BLOB, Becher INTEGER, Text_6 BLOB, ISternKaffee INTEGER);
CREATE TABLE T_TimeControl (DayNb INTEGER PRIMARY KEY, TimeOn INTEGER, TimeOff INTEGER, SpuelungOn INTEGER);
CREATE TABLE T_Touch_Direktwahl ("Key" INTEGER PRIMARY KEY, SiteNb INTEGER, PlaceNb INTEGER, WahlNb INTEGER, ProdNb INTEGER, Muehle INTEGER, Portionen INTEGER, Zaehler INTEGER, PresetNb INTEGER, Zucker INTEGER, Milch INTEGER, Kaffee INTEGER, ISternKaffee INTEGER);
CREATE TABLE T_Touch_Layout ("Key" INTEGER PRIMARY KEY, SiteNb INTEGER, PlaceNb INTEGER, Bildname TEXT, PriceNb INTEGER, NoCup INTEGER, Text_1 BLOB, Text_2 BLOB, Text_3 BLOB, Text_4 BLOB, Text_5 BLOB, Text_6 BLOB);
CREATE TABLE T_Touch_Seiten (SiteNb INTEGER PRIMARY KEY, Text_1 TEXT, Text_2 TEXT, Text_3 TEXT, Text_4 TEXT, Text_5 TEXT, Farbe TEXT, Bild TEXT, Text_6 TEXT);
CREATE TABLE T_Touch_Vorwahl ("Key" INTEGER PRIMARY KEY, SiteNb INTEGER, PlaceNb INTEGER, "Zu En" INTEGER, "Mi En" INTEGER, "Ka En" INTEGER, "Port En" INTEGER, "XL En" INTEGER, "Small En" INTEGER, ProdNb INTEGER);
CREATE TABLE T_Coins (CoinNb INTEGER PRIMARY KEY, CoinVal INTEGER);
CREATE TABLE T_Touch_Presets ("Key" INTEGER, Text_1 TEXT, Text_2 TEXT, Text_3 TEXT, Text_4 TEXT, Text_5 TEXT, Bild TEXT, Text_6 TEXT);

-- T_Database: Version 'C<d>.<dd>'; Datum dd.MM.yy; Zeit HH:mm:ss; Standort = UTF-8 bytes; InfoFile = layout picture in Dokumentation\Bilder
INSERT INTO T_Database ("Key", Name, Beschreibung, Version, Datum, Zeit, InfoFile, Locked, Typ, Standort) VALUES
(1, 'Demo', 'Grundkonfiguration', 'C1.00', '01.01.24', '12:00:00', 'Layout_Automat.png', 0, 0, CAST('Werk' AS BLOB));

-- T_Par: Key = ParNb
INSERT INTO T_Par ("Key", ParNb, ParVal, ParMin, ParMax, ParClass) VALUES
(1, 1, 234, 0, 255, 5),
(2, 2, 0, 0, 1, 5),
(3, 3, 0, 0, 1, 5),
(4, 4, 20, 0, 65535, 5),
(5, 5, 15, 0, 65535, 5),
(6, 6, 30, 0, 65535, 5),
(7, 7, 100, 0, 65535, 5),
(8, 8, 10, 0, 65535, 5),
(9, 9, 3, 0, 255, 5),
(10, 10, 3, 0, 65535, 2),
(11, 11, 5, 0, 65535, 3),
(12, 12, 40, 0, 65535, 5),
(13, 13, 150, 0, 65535, 1),
(14, 14, 10, 0, 65535, 5),
(15, 15, 10, 0, 65535, 5),
(16, 16, 20, 0, 65535, 5),
(17, 17, 10, 0, 65535, 5),
(18, 18, 0, 0, 65535, 5),
(19, 19, 50, 0, 100, 5),
(20, 20, 0, 0, 4, 1),
(21, 21, 2, 0, 2, 1),
(22, 22, 1, 0, 3, 1),
(23, 23, 1000, 0, 65535, 1),
(24, 24, 500, 0, 65535, 1),
(25, 25, 0, 0, 65535, 1),
(26, 26, 0, 0, 3, 1),
(27, 27, 0, 0, 16383, 1),
(28, 28, 0, 0, 1, 1),
(29, 29, 0, 0, 1, 1),
(30, 30, 0, 0, 65535, 5),
(31, 31, 0, 0, 65535, 5),
(32, 32, 236, 0, 255, 5),
(33, 33, 1, 0, 1, 5),
(34, 34, 1, 0, 1, 5),
(35, 35, 100, 0, 65535, 5),
(36, 36, 5, 0, 65535, 5),
(37, 37, 30, 0, 65535, 4),
(38, 38, 20, 0, 65535, 4),
(39, 39, 100, 0, 255, 4),
(40, 40, 18, 0, 255, 5),
(41, 41, 15, 0, 255, 5),
(42, 42, 100, 0, 255, 5),
(43, 43, 150, 0, 255, 5),
(44, 44, 200, 0, 255, 5),
(45, 45, 150, 0, 255, 5),
(46, 46, 30, 0, 255, 5),
(47, 47, 0, 0, 65535, 5),
(48, 48, 0, 0, 1, 5),
(49, 49, 1, 0, 1, 4),
(50, 50, 50, 0, 100, 4),
(51, 51, 0, 0, 65535, 5),
(52, 52, 3, 0, 65535, 1),
(53, 53, 5, 0, 65535, 5),
(54, 54, 0, 0, 16383, 1),
(55, 55, 0, 0, 5, 2),
(56, 56, 0, 0, 1, 3),
(57, 57, 0, 0, 65535, 5),
(58, 58, 0, 0, 65535, 5),
(59, 59, 0, 0, 3, 0),
(60, 60, 15, 0, 255, 5),
(61, 61, 0, 0, 1, 3),
(62, 62, 0, 0, 65535, 5),
(63, 63, 0, 0, 65535, 5),
(64, 64, 0, 0, 1, 4),
(65, 65, 1, 0, 5, 3),
(66, 66, 0, 0, 3, 1),
(67, 67, 100, 0, 65535, 5),
(68, 68, 100, 0, 200, 5),
(69, 69, 100, 0, 200, 5),
(70, 70, 100, 0, 200, 5),
(71, 71, 0, 0, 5, 5),
(72, 72, 1, 0, 3, 5),
(73, 73, 1, 0, 4, 5),
(74, 74, 100, 0, 200, 4),
(75, 75, 100, 0, 200, 4),
(76, 76, 0, 0, 1, 5),
(77, 77, 0, 0, 65535, 5),
(78, 78, 0, 0, 1, 3),
(79, 79, 600, 0, 2359, 0),
(80, 80, 1, 0, 2, 5),
(81, 81, 0, 0, 1, 5),
(82, 82, 5, 0, 65535, 3),
(83, 83, 0, 0, 65535, 5),
(84, 84, 0, 0, 65535, 5),
(85, 85, 0, 0, 2, 5),
(86, 86, 1, 0, 65535, 3),
(87, 87, 2, 0, 65535, 3),
(88, 88, 0, 0, 1, 5),
(89, 89, 0, 0, 1, 3),
(90, 90, 0, 0, 1, 6),
(91, 91, 0, 0, 2, 6),
(92, 92, 60, 0, 65535, 6),
(93, 93, 30, 0, 65535, 6),
(94, 94, 30, 0, 65535, 6),
(95, 95, 5, 0, 65535, 6),
(96, 96, 230, 0, 255, 5),
(97, 97, 3, 0, 10, 6),
(98, 98, 3, 0, 10, 6),
(99, 99, 3, 0, 10, 6),
(100, 100, 10, 0, 30, 5),
(101, 101, 10, 0, 30, 5),
(102, 102, 3, 0, 4, 5),
(103, 103, 20, 0, 65535, 1),
(104, 104, 0, 0, 1, 6),
(105, 105, 0, 0, 1, 6),
(106, 106, 60, 0, 3600, 5),
(107, 107, 0, 0, 1, 6),
(108, 108, 0, 0, 1, 6),
(109, 109, 0, 0, 4, 5),
(110, 110, 10, 0, 65535, 1),
(111, 111, 10, 0, 65535, 1),
(112, 112, 100, 0, 65535, 4),
(113, 113, 100, 0, 65535, 4),
(114, 114, 0, 0, 65535, 5),
(115, 115, 0, 0, 65535, 5),
(116, 116, 2, 0, 255, 5),
(117, 117, 2, 0, 255, 5),
(118, 118, 0, 0, 1, 5),
(119, 119, 20, 0, 65000, 5),
(120, 120, 0, 0, 1, 6),
(121, 121, 1500, 0, 65535, 4),
(122, 122, 500, 0, 65535, 4),
(123, 123, 1500, 0, 65535, 4),
(124, 124, 0, 0, 1, 1),
(125, 125, 1, 0, 65535, 5),
(126, 126, 1, 0, 65535, 5),
(127, 127, 1000, 1, 10000, 5),
(128, 128, 500, 1, 15625, 5),
(129, 129, 1000, 1, 59590, 5),
(130, 130, 1000, 1, 59590, 5),
(131, 131, 100, 1, 255, 5),
(132, 132, 50, 1, 65000, 5),
(133, 133, 0, 0, 65535, 5),
(134, 134, 0, 0, 65535, 5),
(135, 135, 0, 0, 3, 5),
(136, 136, 0, 0, 3, 5),
(137, 137, 0, 0, 3, 5),
(138, 138, 0, 0, 1, 5),
(139, 139, 0, 0, 1, 5),
(140, 140, 0, 0, 1, 5),
(141, 141, 0, 0, 1, 5),
(142, 142, 50, 0, 65000, 5),
(143, 143, 0, 0, 1, 5),
(144, 144, 1000, 0, 65535, 1),
(145, 145, 0, 0, 65535, 5),
(146, 146, 0, 0, 1, 5),
(147, 147, 1, 0, 7, 6),
(148, 148, 0, 0, 1, 1),
(149, 149, 0, 0, 255, 6),
(150, 150, 0, 0, 255, 6),
(151, 151, 0, 0, 1, 6),
(152, 152, 0, 0, 1, 0),
(153, 153, 100, 0, 200, 5),
(154, 154, 0, 0, 65535, 5),
(155, 155, 0, 0, 65535, 5),
(156, 156, 0, 0, 65535, 5),
(157, 157, 0, 0, 65535, 5),
(158, 158, 0, 0, 65535, 5),
(159, 159, 0, 0, 65535, 5),
(160, 160, 0, 0, 65535, 5);

-- T_Price: PriceNb 1..14 (the price-number range Zahlungssystem accepts), prices in cents
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 14)
INSERT INTO T_Price (PriceNb, Bar, Cashless1, Cashless2, RabattNoCup) SELECT i, 140 + 10 * i, 130 + 10 * i, 120 + 10 * i, 10 FROM n;

-- T_Coins: coin channels 1..8, values in cents
INSERT INTO T_Coins (CoinNb, CoinVal) VALUES
(1, 10),
(2, 20),
(3, 50),
(4, 100),
(5, 200),
(6, 500),
(7, 0),
(8, 0);

-- T_TimeControl: DayNb 1..7 (Monday..Sunday); TimeOn/TimeOff as HHMM numbers; SpuelungOn 0/1
INSERT INTO T_TimeControl (DayNb, TimeOn, TimeOff, SpuelungOn) VALUES
(1, 700, 1800, 1),
(2, 700, 1800, 1),
(3, 700, 1800, 1),
(4, 700, 1800, 1),
(5, 700, 1800, 1),
(6, 700, 1800, 0),
(7, 700, 1800, 0);

-- T_ProduktMotoren: motors P1..P7; Zutat = ingredient IntNb; Text_n = ingredient name (UTF-8 bytes)
INSERT INTO T_ProduktMotoren (Nr, Zutat, Heizung, Massenstrom, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6) VALUES
(1, 1, 1, 100, CAST('Kaffee Instant' AS BLOB), CAST('Café instantané' AS BLOB), CAST('Instant coffee' AS BLOB), CAST('Instant coffee' AS BLOB), CAST('Instant coffee' AS BLOB), CAST('Instant coffee' AS BLOB)),
(2, 2, 1, 100, CAST('Milch' AS BLOB), CAST('Lait' AS BLOB), CAST('Milk' AS BLOB), CAST('Milk' AS BLOB), CAST('Milk' AS BLOB), CAST('Milk' AS BLOB)),
(3, 3, 0, 100, CAST('Zucker' AS BLOB), CAST('Sucre' AS BLOB), CAST('Sugar' AS BLOB), CAST('Sugar' AS BLOB), CAST('Sugar' AS BLOB), CAST('Sugar' AS BLOB)),
(4, 5, 0, 100, CAST('Schokolade' AS BLOB), CAST('Chocolat' AS BLOB), CAST('Chocolate' AS BLOB), CAST('Chocolate' AS BLOB), CAST('Chocolate' AS BLOB), CAST('Chocolate' AS BLOB)),
(5, 6, 0, 100, CAST('Tee' AS BLOB), CAST('Thé' AS BLOB), CAST('Tea' AS BLOB), CAST('Tea' AS BLOB), CAST('Tea' AS BLOB), CAST('Tea' AS BLOB)),
(6, 4, 0, 100, CAST('Ovomaltine' AS BLOB), CAST('Ovomaltine' AS BLOB), CAST('Ovomaltine' AS BLOB), CAST('Ovomaltine' AS BLOB), CAST('Ovomaltine' AS BLOB), CAST('Ovomaltine' AS BLOB)),
(7, 8, 0, 100, CAST('Suppe' AS BLOB), CAST('Soupe' AS BLOB), CAST('Soup' AS BLOB), CAST('Soup' AS BLOB), CAST('Soup' AS BLOB), CAST('Soup' AS BLOB));

-- T_MixerVentile: mixers M1..M4; Zutat1..3 = ingredient IntNb; valves 0 = none, 1..4
INSERT INTO T_MixerVentile (Mixer, Zutat1, Zutat2, Zutat3, VentilHeiss, VentilKalt) VALUES
(1, 1, 2, 3, 1, 0),
(2, 5, 6, 0, 2, 1),
(3, 0, 0, 0, 0, 0),
(4, 0, 0, 0, 0, 0);

-- T_KeyConv: key positions 1..24 of the direct keyboard; OptionDir = eOptions (0 = no option)
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 24)
INSERT INTO T_KeyConv ("Key", OptionDir, OptionDec, DecimalVal, SpecialKey) SELECT i, 0, 0, 0, 0 FROM n;

-- T_Tastaturen: Key 1..210 = row index + 1 (rows 0..89 Zehner, 90/114/138/162 direct blocks of 24,
-- 186..209 touch block); KeyCode = Key + 8 (Zehner grid row = KeyCode - 9); empty keys carry empty texts
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 210)
INSERT INTO T_Tastaturen ("Key", KeyCode, ProdNb, Muehle, Sugar, Milk, Coffee, Zaehler, Portionen, PriceNb, OptionEn,
                          Text_1, Text_2, Text_3, Text_4, Text_5, Becher, Text_6, ISternKaffee)
SELECT i, i + 8, 0, 0, 100, 100, 100, 1, 1, 1, 0, X'', X'', X'', X'', X'', 1, X'', 0 FROM n;
-- products on Zehner keys 1..4, direct keys 91..94 (first assignment) and 115..116 (second assignment)
UPDATE T_Tastaturen SET ProdNb = 1, Muehle = 0, PriceNb = 1, Text_1 = CAST('Kaffee' AS BLOB), Text_2 = CAST('Café' AS BLOB), Text_3 = CAST('Coffee' AS BLOB), Text_4 = CAST('Koffie' AS BLOB), Text_5 = CAST('Káva' AS BLOB), Text_6 = CAST('Kaffe' AS BLOB) WHERE "Key" = 1;
UPDATE T_Tastaturen SET ProdNb = 2, Muehle = 0, PriceNb = 2, Text_1 = CAST('Milchkaffee' AS BLOB), Text_2 = CAST('Café au lait' AS BLOB), Text_3 = CAST('White coffee' AS BLOB), Text_4 = CAST('Koffie verkeerd' AS BLOB), Text_5 = CAST('Káva s mlékem' AS BLOB), Text_6 = CAST('Kaffe med mjölk' AS BLOB) WHERE "Key" = 2;
UPDATE T_Tastaturen SET ProdNb = 3, Muehle = 0, PriceNb = 3, Text_1 = CAST('Schokolade' AS BLOB), Text_2 = CAST('Chocolat' AS BLOB), Text_3 = CAST('Chocolate' AS BLOB), Text_4 = CAST('Chocolademelk' AS BLOB), Text_5 = CAST('Čokoláda' AS BLOB), Text_6 = CAST('Choklad' AS BLOB) WHERE "Key" = 3;
UPDATE T_Tastaturen SET ProdNb = 4, Muehle = 1, PriceNb = 4, Text_1 = CAST('Espresso' AS BLOB), Text_2 = CAST('Espresso' AS BLOB), Text_3 = CAST('Espresso' AS BLOB), Text_4 = CAST('Espresso' AS BLOB), Text_5 = CAST('Espresso' AS BLOB), Text_6 = CAST('Espresso' AS BLOB) WHERE "Key" = 4;
UPDATE T_Tastaturen SET ProdNb = 1, Muehle = 0, PriceNb = 1, Text_1 = CAST('Kaffee' AS BLOB), Text_2 = CAST('Café' AS BLOB), Text_3 = CAST('Coffee' AS BLOB), Text_4 = CAST('Koffie' AS BLOB), Text_5 = CAST('Káva' AS BLOB), Text_6 = CAST('Kaffe' AS BLOB) WHERE "Key" = 91;
UPDATE T_Tastaturen SET ProdNb = 2, Muehle = 0, PriceNb = 2, Text_1 = CAST('Milchkaffee' AS BLOB), Text_2 = CAST('Café au lait' AS BLOB), Text_3 = CAST('White coffee' AS BLOB), Text_4 = CAST('Koffie verkeerd' AS BLOB), Text_5 = CAST('Káva s mlékem' AS BLOB), Text_6 = CAST('Kaffe med mjölk' AS BLOB) WHERE "Key" = 92;
UPDATE T_Tastaturen SET ProdNb = 3, Muehle = 0, PriceNb = 3, Text_1 = CAST('Schokolade' AS BLOB), Text_2 = CAST('Chocolat' AS BLOB), Text_3 = CAST('Chocolate' AS BLOB), Text_4 = CAST('Chocolademelk' AS BLOB), Text_5 = CAST('Čokoláda' AS BLOB), Text_6 = CAST('Choklad' AS BLOB) WHERE "Key" = 93;
UPDATE T_Tastaturen SET ProdNb = 4, Muehle = 1, PriceNb = 4, Text_1 = CAST('Espresso' AS BLOB), Text_2 = CAST('Espresso' AS BLOB), Text_3 = CAST('Espresso' AS BLOB), Text_4 = CAST('Espresso' AS BLOB), Text_5 = CAST('Espresso' AS BLOB), Text_6 = CAST('Espresso' AS BLOB) WHERE "Key" = 94;
UPDATE T_Tastaturen SET ProdNb = 3, Muehle = 0, PriceNb = 3, Text_1 = CAST('Schokolade' AS BLOB), Text_2 = CAST('Chocolat' AS BLOB), Text_3 = CAST('Chocolate' AS BLOB), Text_4 = CAST('Chocolademelk' AS BLOB), Text_5 = CAST('Čokoláda' AS BLOB), Text_6 = CAST('Choklad' AS BLOB) WHERE "Key" = 115;
UPDATE T_Tastaturen SET ProdNb = 1, Muehle = 0, PriceNb = 1, Text_1 = CAST('Kaffee' AS BLOB), Text_2 = CAST('Café' AS BLOB), Text_3 = CAST('Coffee' AS BLOB), Text_4 = CAST('Koffie' AS BLOB), Text_5 = CAST('Káva' AS BLOB), Text_6 = CAST('Kaffe' AS BLOB) WHERE "Key" = 116;

-- T_Touch_Seiten: pages 1..2 (Farbe = HTML colour, Bild = picture in Touchscreen\Bilder\Menu\<folder>)
INSERT INTO T_Touch_Seiten (SiteNb, Text_1, Text_2, Text_3, Text_4, Text_5, Farbe, Bild, Text_6) VALUES
(1, 'Kaffee', 'Café', 'Coffee', 'Koffie', 'Káva', '#6e341e', 'Seite1.png', 'Kaffe'),
(2, 'Spezialitäten', 'Spécialités', 'Specialities', 'Specialiteiten', 'Speciality', '#1e4f6e', 'Seite2.png', 'Specialiteter');

-- T_Touch_Layout: 20 places on each of the 4 possible pages, Key = (SiteNb - 1) * 20 + PlaceNb
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 80)
INSERT INTO T_Touch_Layout ("Key", SiteNb, PlaceNb, Bildname, PriceNb, NoCup, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6)
SELECT i, (i - 1) / 20 + 1, (i - 1) % 20 + 1, '', 1, 0, X'', X'', X'', X'', X'', X'' FROM n;
UPDATE T_Touch_Layout SET Bildname = 'Kaffee.jpg', PriceNb = 1, Text_1 = CAST('Kaffee' AS BLOB), Text_2 = CAST('Café' AS BLOB), Text_3 = CAST('Coffee' AS BLOB), Text_4 = CAST('Koffie' AS BLOB), Text_5 = CAST('Káva' AS BLOB), Text_6 = CAST('Kaffe' AS BLOB) WHERE SiteNb = 1 AND PlaceNb = 1;
UPDATE T_Touch_Layout SET Bildname = 'Milchkaffee.jpg', PriceNb = 2, Text_1 = CAST('Milchkaffee' AS BLOB), Text_2 = CAST('Café au lait' AS BLOB), Text_3 = CAST('White coffee' AS BLOB), Text_4 = CAST('Koffie verkeerd' AS BLOB), Text_5 = CAST('Káva s mlékem' AS BLOB), Text_6 = CAST('Kaffe med mjölk' AS BLOB) WHERE SiteNb = 1 AND PlaceNb = 2;
UPDATE T_Touch_Layout SET Bildname = 'Schokolade.jpg', PriceNb = 3, Text_1 = CAST('Schokolade' AS BLOB), Text_2 = CAST('Chocolat' AS BLOB), Text_3 = CAST('Chocolate' AS BLOB), Text_4 = CAST('Chocolademelk' AS BLOB), Text_5 = CAST('Čokoláda' AS BLOB), Text_6 = CAST('Choklad' AS BLOB) WHERE SiteNb = 1 AND PlaceNb = 3;
UPDATE T_Touch_Layout SET Bildname = 'Espresso.jpg', PriceNb = 4, Text_1 = CAST('Espresso' AS BLOB), Text_2 = CAST('Espresso' AS BLOB), Text_3 = CAST('Espresso' AS BLOB), Text_4 = CAST('Espresso' AS BLOB), Text_5 = CAST('Espresso' AS BLOB), Text_6 = CAST('Espresso' AS BLOB) WHERE SiteNb = 1 AND PlaceNb = 4;
UPDATE T_Touch_Layout SET Bildname = 'Schokolade.jpg', PriceNb = 3, Text_1 = CAST('Schokolade' AS BLOB), Text_2 = CAST('Chocolat' AS BLOB), Text_3 = CAST('Chocolate' AS BLOB), Text_4 = CAST('Chocolademelk' AS BLOB), Text_5 = CAST('Čokoláda' AS BLOB), Text_6 = CAST('Choklad' AS BLOB) WHERE SiteNb = 2 AND PlaceNb = 1;
UPDATE T_Touch_Layout SET Bildname = 'Kaffee.jpg', PriceNb = 1, Text_1 = CAST('Kaffee' AS BLOB), Text_2 = CAST('Café' AS BLOB), Text_3 = CAST('Coffee' AS BLOB), Text_4 = CAST('Koffie' AS BLOB), Text_5 = CAST('Káva' AS BLOB), Text_6 = CAST('Kaffe' AS BLOB) WHERE SiteNb = 2 AND PlaceNb = 2;

-- T_Touch_Direktwahl: 5 direct selections per place (WahlNb 1..5), Key = ((SiteNb - 1) * 20 + PlaceNb - 1) * 5 + WahlNb
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 400)
INSERT INTO T_Touch_Direktwahl ("Key", SiteNb, PlaceNb, WahlNb, ProdNb, Muehle, Portionen, Zaehler, PresetNb, Zucker, Milch, Kaffee, ISternKaffee)
SELECT i, (i - 1) / 100 + 1, ((i - 1) / 5) % 20 + 1, (i - 1) % 5 + 1, 0, 0, 1, 1, 0, 100, 100, 100, 0 FROM n;
-- selection 1 = the place's product, selection 2 = the same product with preset 1
UPDATE T_Touch_Direktwahl SET ProdNb = 1, Muehle = 0, PresetNb = CASE WahlNb WHEN 2 THEN 1 ELSE 0 END WHERE SiteNb = 1 AND PlaceNb = 1 AND WahlNb IN (1, 2);
UPDATE T_Touch_Direktwahl SET ProdNb = 2, Muehle = 0, PresetNb = CASE WahlNb WHEN 2 THEN 1 ELSE 0 END WHERE SiteNb = 1 AND PlaceNb = 2 AND WahlNb IN (1, 2);
UPDATE T_Touch_Direktwahl SET ProdNb = 3, Muehle = 0, PresetNb = CASE WahlNb WHEN 2 THEN 1 ELSE 0 END WHERE SiteNb = 1 AND PlaceNb = 3 AND WahlNb IN (1, 2);
UPDATE T_Touch_Direktwahl SET ProdNb = 4, Muehle = 1, PresetNb = CASE WahlNb WHEN 2 THEN 1 ELSE 0 END WHERE SiteNb = 1 AND PlaceNb = 4 AND WahlNb IN (1, 2);
UPDATE T_Touch_Direktwahl SET ProdNb = 3, Muehle = 0, PresetNb = CASE WahlNb WHEN 2 THEN 1 ELSE 0 END WHERE SiteNb = 2 AND PlaceNb = 1 AND WahlNb IN (1, 2);
UPDATE T_Touch_Direktwahl SET ProdNb = 1, Muehle = 0, PresetNb = CASE WahlNb WHEN 2 THEN 1 ELSE 0 END WHERE SiteNb = 2 AND PlaceNb = 2 AND WahlNb IN (1, 2);

-- T_Touch_Vorwahl: one preselection row per place, Key = (SiteNb - 1) * 20 + PlaceNb
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 80)
INSERT INTO T_Touch_Vorwahl ("Key", SiteNb, PlaceNb, "Zu En", "Mi En", "Ka En", "Port En", "XL En", "Small En", ProdNb)
SELECT i, (i - 1) / 20 + 1, (i - 1) % 20 + 1, 1, 1, 0, 0, 0, 0, 0 FROM n;
UPDATE T_Touch_Vorwahl SET ProdNb = 1, "Ka En" = 1 WHERE SiteNb = 1 AND PlaceNb = 1;
UPDATE T_Touch_Vorwahl SET ProdNb = 2, "Ka En" = 1 WHERE SiteNb = 1 AND PlaceNb = 2;
UPDATE T_Touch_Vorwahl SET ProdNb = 3, "Ka En" = 1 WHERE SiteNb = 1 AND PlaceNb = 3;
UPDATE T_Touch_Vorwahl SET ProdNb = 4, "Ka En" = 1 WHERE SiteNb = 1 AND PlaceNb = 4;
UPDATE T_Touch_Vorwahl SET ProdNb = 3, "Ka En" = 1 WHERE SiteNb = 2 AND PlaceNb = 1;
UPDATE T_Touch_Vorwahl SET ProdNb = 1, "Ka En" = 1 WHERE SiteNb = 2 AND PlaceNb = 2;

-- T_Touch_Presets: also kept here (MelreTro's messages name BrauG3.db for it); the adapters use Konfigurator.db
INSERT INTO T_Touch_Presets ("Key", Text_1, Text_2, Text_3, Text_4, Text_5, Bild, Text_6) VALUES
(1, 'Stark', 'Fort', 'Strong', 'Sterk', 'Silná', 'Stark.jpg', 'Stark'),
(2, 'Mild', 'Doux', 'Mild', 'Zacht', 'Jemná', 'Mild.jpg', 'Mild');
COMMIT;
