-- TextG3.sql: schema and seed data (plainest working form)
-- TextG3 schema: Datenbanken\TextG3.db and Archive\Texte\Texte_Archiv.db (same seed).
-- Built by install-data.sh with: sqlite3 <file.db> < this file.
-- Tables and columns as the table adapters' SQL and the typed DataSets imply. Declared types are
-- INTEGER/TEXT/BLOB/BOOLEAN/DATETIME so that Mono.Data.Sqlite converts each column to the type the
-- code reads (BLOB columns come back as Byte(), read with Encoding.Default = UTF-8 under Mono).
-- Keys are INTEGER PRIMARY KEY (rowid), so an unordered SELECT returns rows in key order; the code
-- computes keys itself (no AUTOINCREMENT). Key 0 stays unused where the code swaps keys through 0.
-- Seed: machine display texts TextNb 0..299, T_Info row Key 1, eight special characters per
-- machine language (languages 0..5 = the values of parameter 55, places = bytes 128..135).
-- T_Decoder stays empty (its adapter is never called).

BEGIN;
CREATE TABLE T_Text ("Key" INTEGER PRIMARY KEY, TextNb INTEGER, Length INTEGER, Text_1 BLOB, Text_2 BLOB, Text_3 BLOB, Text_4 BLOB, Text_5 BLOB, Text_6 BLOB);
CREATE TABLE T_Info ("Key" INTEGER PRIMARY KEY, Version TEXT);
CREATE TABLE T_SpecChars ("Key" INTEGER PRIMARY KEY, Language INTEGER, Place INTEGER, Reference BLOB, Byte0 INTEGER, Byte1 INTEGER, Byte2 INTEGER, Byte3 INTEGER, Byte4 INTEGER);
CREATE TABLE T_Decoder ("Key" INTEGER PRIMARY KEY, Typ INTEGER, FuncNb INTEGER, Port INTEGER, Beschreibung TEXT);

INSERT INTO T_Info ("Key", Version) VALUES (1, 'C1.00');

-- T_Text: Key = TextNb + 1; texts as UTF-8 bytes
WITH RECURSIVE n(i) AS (SELECT 0 UNION ALL SELECT i + 1 FROM n WHERE i < 299)
INSERT INTO T_Text ("Key", TextNb, Length, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6)
SELECT i + 1, i, 20, CAST('Text ' || i AS BLOB), CAST('Texte ' || i AS BLOB), CAST('Text ' || i || ' (en)' AS BLOB),
       CAST('Tekst ' || i AS BLOB), CAST('Text ' || i || ' (cz)' AS BLOB), CAST('Text ' || i || ' (sv)' AS BLOB) FROM n;

-- T_SpecChars: Byte0..Byte4 = 5x8 pixel columns (bit n = pixel row n); Reference = the character
INSERT INTO T_SpecChars ("Key", Language, Place, Reference, Byte0, Byte1, Byte2, Byte3, Byte4) VALUES
(1, 0, 128, CAST('ä' AS BLOB), 32, 85, 84, 85, 120),
(2, 0, 129, CAST('ö' AS BLOB), 56, 69, 68, 69, 56),
(3, 0, 130, CAST('ü' AS BLOB), 60, 65, 64, 33, 124),
(4, 0, 131, CAST('é' AS BLOB), 56, 84, 86, 85, 24),
(5, 0, 132, CAST('è' AS BLOB), 56, 85, 86, 84, 24),
(6, 0, 133, CAST('à' AS BLOB), 32, 85, 86, 84, 120),
(7, 0, 134, CAST('ç' AS BLOB), 12, 82, 114, 18, 8),
(8, 0, 135, CAST('°' AS BLOB), 0, 6, 9, 9, 6),
(9, 1, 128, CAST('ä' AS BLOB), 32, 85, 84, 85, 120),
(10, 1, 129, CAST('ö' AS BLOB), 56, 69, 68, 69, 56),
(11, 1, 130, CAST('ü' AS BLOB), 60, 65, 64, 33, 124),
(12, 1, 131, CAST('é' AS BLOB), 56, 84, 86, 85, 24),
(13, 1, 132, CAST('è' AS BLOB), 56, 85, 86, 84, 24),
(14, 1, 133, CAST('à' AS BLOB), 32, 85, 86, 84, 120),
(15, 1, 134, CAST('ç' AS BLOB), 12, 82, 114, 18, 8),
(16, 1, 135, CAST('°' AS BLOB), 0, 6, 9, 9, 6),
(17, 2, 128, CAST('ä' AS BLOB), 32, 85, 84, 85, 120),
(18, 2, 129, CAST('ö' AS BLOB), 56, 69, 68, 69, 56),
(19, 2, 130, CAST('ü' AS BLOB), 60, 65, 64, 33, 124),
(20, 2, 131, CAST('é' AS BLOB), 56, 84, 86, 85, 24),
(21, 2, 132, CAST('è' AS BLOB), 56, 85, 86, 84, 24),
(22, 2, 133, CAST('à' AS BLOB), 32, 85, 86, 84, 120),
(23, 2, 134, CAST('ç' AS BLOB), 12, 82, 114, 18, 8),
(24, 2, 135, CAST('°' AS BLOB), 0, 6, 9, 9, 6),
(25, 3, 128, CAST('ä' AS BLOB), 32, 85, 84, 85, 120),
(26, 3, 129, CAST('ö' AS BLOB), 56, 69, 68, 69, 56),
(27, 3, 130, CAST('ü' AS BLOB), 60, 65, 64, 33, 124),
(28, 3, 131, CAST('é' AS BLOB), 56, 84, 86, 85, 24),
(29, 3, 132, CAST('è' AS BLOB), 56, 85, 86, 84, 24),
(30, 3, 133, CAST('à' AS BLOB), 32, 85, 86, 84, 120),
(31, 3, 134, CAST('ç' AS BLOB), 12, 82, 114, 18, 8),
(32, 3, 135, CAST('°' AS BLOB), 0, 6, 9, 9, 6),
(33, 4, 128, CAST('ä' AS BLOB), 32, 85, 84, 85, 120),
(34, 4, 129, CAST('ö' AS BLOB), 56, 69, 68, 69, 56),
(35, 4, 130, CAST('ü' AS BLOB), 60, 65, 64, 33, 124),
(36, 4, 131, CAST('é' AS BLOB), 56, 84, 86, 85, 24),
(37, 4, 132, CAST('è' AS BLOB), 56, 85, 86, 84, 24),
(38, 4, 133, CAST('à' AS BLOB), 32, 85, 86, 84, 120),
(39, 4, 134, CAST('ç' AS BLOB), 12, 82, 114, 18, 8),
(40, 4, 135, CAST('°' AS BLOB), 0, 6, 9, 9, 6),
(41, 5, 128, CAST('ä' AS BLOB), 32, 85, 84, 85, 120),
(42, 5, 129, CAST('ö' AS BLOB), 56, 69, 68, 69, 56),
(43, 5, 130, CAST('ü' AS BLOB), 60, 65, 64, 33, 124),
(44, 5, 131, CAST('é' AS BLOB), 56, 84, 86, 85, 24),
(45, 5, 132, CAST('è' AS BLOB), 56, 85, 86, 84, 24),
(46, 5, 133, CAST('à' AS BLOB), 32, 85, 86, 84, 120),
(47, 5, 134, CAST('ç' AS BLOB), 12, 82, 114, 18, 8),
(48, 5, 135, CAST('°' AS BLOB), 0, 6, 9, 9, 6);
COMMIT;
