-- Schema of an estimate's backup list (BackUp\backup.mdb).
-- Make an empty one with: sqlite3 backup.mdb < BackUp.sql
-- Column types come back through Mono.Data.Sqlite as the DataSet's types: TEXT String, BOOLEAN Boolean,
-- NUMERIC Decimal, DOUBLE Double, REAL Single, SMALLINT Int16, INT Int32, DATETIME DateTime.
-- Expression columns of the DataSet are not stored.

CREATE TABLE BackUpList (
    ID TEXT NOT NULL,
    FileName TEXT,
    Description TEXT,
    Date DATETIME,
    PRIMARY KEY (ID)
);
