-- ProdG3.sql: schema and seed data (plainest working form)
-- ProdG3 schema: Datenbanken\ProdG3.db and Archive\Produkte\Produkte_Archiv.db (same seed).
-- Built by install-data.sh with: sqlite3 <file.db> < this file.
-- Tables and columns as the table adapters' SQL and the typed DataSets imply. Declared types are
-- INTEGER/TEXT/BLOB/BOOLEAN/DATETIME so that Mono.Data.Sqlite converts each column to the type the
-- code reads (BLOB columns come back as Byte(), read with Encoding.Default = UTF-8 under Mono).
-- Keys are INTEGER PRIMARY KEY (rowid), so an unordered SELECT returns rows in key order; the code
-- computes keys itself (no AUTOINCREMENT). Key 0 stays unused where the code swaps keys through 0.
-- Seed: four products (three instant, one bean) with two dosages each (normal cup 1.5 dl and large
-- cup 2.0 dl, dosing type 1, sugar stop) and their sequence steps; T_Info row Key 1.

BEGIN;
CREATE TABLE T_Product ("Key" INTEGER PRIMARY KEY, ProdNb INTEGER, Typ INTEGER, Klasse INTEGER, Text_1 BLOB, Text_2 BLOB, Text_3 BLOB, Text_4 BLOB, Text_5 BLOB, OptionProdNb INTEGER, Text_6 BLOB);
CREATE TABLE T_Dosage ("Key" INTEGER PRIMARY KEY, ProdNb INTEGER, DosNb INTEGER, Beschreibung TEXT, Datum TEXT, Zeit TEXT, Version TEXT, Zuckerausgabe INTEGER, Bechergroesse INTEGER, Mixer INTEGER, Locked BOOLEAN, ProdSeqStartKey INTEGER, ProdSeqRowCount INTEGER, Zutat1 INTEGER, Zutat2 INTEGER, Zutat3 INTEGER, Zutat4 INTEGER, DosTyp INTEGER);
CREATE TABLE T_ProdSequence ("Key" INTEGER PRIMARY KEY, ProdNb INTEGER, DosNb INTEGER, BID INTEGER, CID1 INTEGER, CID2 INTEGER, Retry INTEGER, Delay INTEGER, Duration INTEGER, "Function" INTEGER, Param1 INTEGER, Param2 INTEGER, Param3 INTEGER, Param4 INTEGER, Param5 INTEGER, Param6 INTEGER);
CREATE TABLE T_Info ("Key" INTEGER PRIMARY KEY, Version TEXT);

INSERT INTO T_Info ("Key", Version) VALUES (1, 'C1.00');

-- T_Product: Key = ProdNb; Text_n = product name as UTF-8 bytes (DE, FR, EN, NL, CZ, SV)
INSERT INTO T_Product ("Key", ProdNb, Typ, Klasse, Text_1, Text_2, Text_3, Text_4, Text_5, OptionProdNb, Text_6) VALUES
(1, 1, 0, 0, CAST('Kaffee' AS BLOB), CAST('Café' AS BLOB), CAST('Coffee' AS BLOB), CAST('Koffie' AS BLOB), CAST('Káva' AS BLOB), 0, CAST('Kaffe' AS BLOB)),
(2, 2, 0, 0, CAST('Milchkaffee' AS BLOB), CAST('Café au lait' AS BLOB), CAST('White coffee' AS BLOB), CAST('Koffie verkeerd' AS BLOB), CAST('Káva s mlékem' AS BLOB), 0, CAST('Kaffe med mjölk' AS BLOB)),
(3, 3, 0, 0, CAST('Schokolade' AS BLOB), CAST('Chocolat' AS BLOB), CAST('Chocolate' AS BLOB), CAST('Chocolademelk' AS BLOB), CAST('Čokoláda' AS BLOB), 0, CAST('Choklad' AS BLOB)),
(4, 4, 2, 1, CAST('Espresso' AS BLOB), CAST('Espresso' AS BLOB), CAST('Espresso' AS BLOB), CAST('Espresso' AS BLOB), CAST('Espresso' AS BLOB), 0, CAST('Espresso' AS BLOB));

-- T_Dosage: ProdSeqStartKey/ProdSeqRowCount name each dosage's contiguous block of steps
INSERT INTO T_Dosage ("Key", ProdNb, DosNb, Beschreibung, Datum, Zeit, Version, Zuckerausgabe, Bechergroesse, Mixer, Locked, ProdSeqStartKey, ProdSeqRowCount, Zutat1, Zutat2, Zutat3, Zutat4, DosTyp) VALUES
(1, 1, 1, 'Kaffee normal', '01.01.24', '12:00:00', 'C1.00', 1, 1, 1, 0, 1, 5, 1, 0, 0, 0, 1),
(2, 1, 2, 'Kaffee gross', '01.01.24', '12:00:00', 'C1.00', 1, 3, 1, 0, 6, 5, 1, 0, 0, 0, 1),
(3, 2, 1, 'Milchkaffee normal', '01.01.24', '12:00:00', 'C1.00', 1, 1, 1, 0, 11, 6, 1, 2, 0, 0, 1),
(4, 2, 2, 'Milchkaffee gross', '01.01.24', '12:00:00', 'C1.00', 1, 3, 1, 0, 17, 6, 1, 2, 0, 0, 1),
(5, 3, 1, 'Schokolade normal', '01.01.24', '12:00:00', 'C1.00', 1, 1, 1, 0, 23, 5, 5, 0, 0, 0, 1),
(6, 3, 2, 'Schokolade gross', '01.01.24', '12:00:00', 'C1.00', 1, 3, 1, 0, 28, 5, 5, 0, 0, 0, 1),
(7, 4, 1, 'Espresso normal', '01.01.24', '12:00:00', 'C1.00', 1, 1, 0, 0, 33, 5, 0, 0, 0, 0, 1),
(8, 4, 2, 'Espresso gross', '01.01.24', '12:00:00', 'C1.00', 1, 3, 0, 0, 38, 5, 0, 0, 0, 0, 1);

-- T_ProdSequence: Function = eFunctions (4 Hole_Becher, 1 Motor, 6 Ventil_Heiss, 0 Mixer, 2 Muehle,
-- 12 Kuchen_Pressen, 11 FlowControl_Ventil_Heiss, 21 Getraenkentnahme); Delay/Duration in ms
INSERT INTO T_ProdSequence ("Key", ProdNb, DosNb, BID, CID1, CID2, Retry, Delay, Duration, "Function", Param1, Param2, Param3, Param4, Param5, Param6) VALUES
(1, 1, 1, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(2, 1, 1, 2, 0, 0, 0, 200, 1500, 1, 1, 50, 0, 0, 0, 0),
(3, 1, 1, 3, 0, 0, 0, 0, 3000, 6, 1, 0, 0, 0, 0, 0),
(4, 1, 1, 4, 0, 0, 0, 500, 3000, 0, 1, 0, 0, 0, 0, 0),
(5, 1, 1, 5, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0),
(6, 1, 2, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(7, 1, 2, 2, 0, 0, 0, 200, 1500, 1, 1, 50, 0, 0, 0, 0),
(8, 1, 2, 3, 0, 0, 0, 0, 3000, 6, 1, 0, 0, 0, 0, 0),
(9, 1, 2, 4, 0, 0, 0, 500, 3000, 0, 1, 0, 0, 0, 0, 0),
(10, 1, 2, 5, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0),
(11, 2, 1, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(12, 2, 1, 2, 0, 0, 0, 200, 1500, 1, 1, 50, 0, 0, 0, 0),
(13, 2, 1, 3, 0, 0, 0, 200, 1500, 1, 2, 50, 0, 0, 0, 0),
(14, 2, 1, 4, 0, 0, 0, 0, 3000, 6, 1, 0, 0, 0, 0, 0),
(15, 2, 1, 5, 0, 0, 0, 500, 3000, 0, 1, 0, 0, 0, 0, 0),
(16, 2, 1, 6, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0),
(17, 2, 2, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(18, 2, 2, 2, 0, 0, 0, 200, 1500, 1, 1, 50, 0, 0, 0, 0),
(19, 2, 2, 3, 0, 0, 0, 200, 1500, 1, 2, 50, 0, 0, 0, 0),
(20, 2, 2, 4, 0, 0, 0, 0, 3000, 6, 1, 0, 0, 0, 0, 0),
(21, 2, 2, 5, 0, 0, 0, 500, 3000, 0, 1, 0, 0, 0, 0, 0),
(22, 2, 2, 6, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0),
(23, 3, 1, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(24, 3, 1, 2, 0, 0, 0, 200, 1500, 1, 5, 50, 0, 0, 0, 0),
(25, 3, 1, 3, 0, 0, 0, 0, 3000, 6, 1, 0, 0, 0, 0, 0),
(26, 3, 1, 4, 0, 0, 0, 500, 3000, 0, 2, 0, 0, 0, 0, 0),
(27, 3, 1, 5, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0),
(28, 3, 2, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(29, 3, 2, 2, 0, 0, 0, 200, 1500, 1, 5, 50, 0, 0, 0, 0),
(30, 3, 2, 3, 0, 0, 0, 0, 3000, 6, 1, 0, 0, 0, 0, 0),
(31, 3, 2, 4, 0, 0, 0, 500, 3000, 0, 2, 0, 0, 0, 0, 0),
(32, 3, 2, 5, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0),
(33, 4, 1, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(34, 4, 1, 2, 0, 0, 0, 0, 2500, 2, 1, 0, 0, 0, 0, 0),
(35, 4, 1, 3, 0, 0, 0, 0, 1500, 12, 0, 0, 0, 0, 0, 0),
(36, 4, 1, 4, 0, 0, 0, 500, 20000, 11, 1, 0, 0, 40, 0, 0),
(37, 4, 1, 5, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0),
(38, 4, 2, 1, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0),
(39, 4, 2, 2, 0, 0, 0, 0, 2500, 2, 1, 0, 0, 0, 0, 0),
(40, 4, 2, 3, 0, 0, 0, 0, 1500, 12, 0, 0, 0, 0, 0, 0),
(41, 4, 2, 4, 0, 0, 0, 500, 20000, 11, 1, 0, 0, 40, 0, 0),
(42, 4, 2, 5, 0, 0, 0, 0, 0, 21, 0, 0, 0, 0, 0, 0);
COMMIT;
