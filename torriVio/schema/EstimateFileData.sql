-- Schema of the estimate file catalogue: the tables EstimateFileDataConnManager's adapters read.
-- Make an empty one with: sqlite3 FILE < EstimateFileData.sql
-- Column types come back through Mono.Data.Sqlite as the DataSet's types: TEXT String, BOOLEAN Boolean,
-- NUMERIC Decimal, DOUBLE Double, REAL Single, SMALLINT Int16, INT Int32, DATETIME DateTime.
-- Expression columns of the DataSet are not stored.

CREATE TABLE EstimateFiles (
    ID TEXT NOT NULL,
    EstFolderID TEXT,
    EstimateID TEXT,
    NameOfWork TEXT,
    EstimateCost NUMERIC,
    Date DATETIME,
    PRIMARY KEY (ID)
);

CREATE TABLE EstimateFolders (
    EstFolderID TEXT NOT NULL,
    EstimateFolder TEXT,
    PRIMARY KEY (EstFolderID)
);

CREATE TABLE EstimateTemplateFiles (
    Id TEXT NOT NULL,
    FileName TEXT,
    Description TEXT,
    Date DATETIME,
    PRIMARY KEY (Id)
);

CREATE TABLE RecentEstimateFiles (
    ID TEXT NOT NULL,
    EstFolderID TEXT,
    EstimateID TEXT,
    NameOfWork TEXT,
    EstimateCost NUMERIC,
    Date DATETIME,
    PRIMARY KEY (ID)
);

CREATE TABLE Users (
    UserName TEXT NOT NULL,
    PassWord TEXT,
    Type SMALLINT,
    PRIMARY KEY (UserName)
);

CREATE TABLE MasterSORAOR (
    Id TEXT NOT NULL,
    FileName TEXT,
    Description TEXT,
    Date DATETIME,
    PRIMARY KEY (Id)
);
