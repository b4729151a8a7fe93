-- Schema of the estimate master (masterSORAOR.tpm): the tables EstMasterConnManager's adapters read.
-- Make an empty one with: sqlite3 masterSORAOR.tpm < Master.sql
-- Column types come back through Mono.Data.Sqlite as the DataSet's types: TEXT String, BOOLEAN Boolean,
-- NUMERIC Decimal, DOUBLE Double, REAL Single, SMALLINT Int16, INT Int32, DATETIME DateTime.
-- Expression columns of the DataSet are not stored.

CREATE TABLE DSR (
    ItemNum TEXT NOT NULL,
    Description TEXT,
    Unit TEXT,
    UnitMod INT,
    nDetCostFor DOUBLE,
    Rate NUMERIC,
    IsRateItem BOOLEAN,
    SubHeadNo SMALLINT,
    IncludeInEst BOOLEAN,
    Quantity DOUBLE,
    Sortby TEXT,
    ItemTyp SMALLINT,
    CemCoeff DOUBLE,
    WCemCoeff DOUBLE,
    BitumenCoeff DOUBLE,
    EBrfDes TEXT,
    RefToApproval TEXT,
    Analyse BOOLEAN,
    AnalysisLev SMALLINT,
    DetCostFor TEXT,
    DeleteItem BOOLEAN,
    DeleteLev SMALLINT,
    CopyItem BOOLEAN,
    NewItemNum TEXT,
    InEstimate BOOLEAN,
    SubAnalysisItem BOOLEAN,
    CostFor TEXT,
    WCCPOH SMALLINT,
    UserTotal BOOLEAN,
    NDecimal SMALLINT,
    PrintedDSRrate NUMERIC,
    PRIMARY KEY (ItemNum)
);

CREATE TABLE DSR_RA (
    ItemID TEXT NOT NULL,
    ItemNum TEXT,
    SlNum SMALLINT,
    CompId TEXT,
    cDescription TEXT,
    nUnit INT,
    UnitDes TEXT,
    cQuantity DOUBLE,
    cRate NUMERIC,
    cAmount NUMERIC,
    Mark TEXT,
    cSortBy TEXT,
    SubAnalysisItem BOOLEAN,
    PRIMARY KEY (ItemID)
);

CREATE TABLE DSR_BM (
    CompId TEXT NOT NULL,
    CompDesc TEXT,
    nUnit INT,
    UnitDesc TEXT,
    Rate NUMERIC,
    NSrate NUMERIC,
    Analyse BOOLEAN,
    cSortBy TEXT,
    CompType SMALLINT,
    ItemTyp SMALLINT,
    PRIMARY KEY (CompId)
);

CREATE TABLE ItemFullDesc (
    ItemNum TEXT NOT NULL,
    ItemNum1 TEXT,
    ItemNum2 TEXT,
    ItemNum3 TEXT,
    ItemNum4 TEXT,
    ItemNum5 TEXT,
    SortBy TEXT,
    PRIMARY KEY (ItemNum)
);

CREATE TABLE LKItemType (
    ItemTypeId SMALLINT NOT NULL,
    ItemType TEXT,
    PRIMARY KEY (ItemTypeId)
);

CREATE TABLE SubHeads (
    SubHeadNo SMALLINT NOT NULL,
    SubHeadName TEXT,
    PRIMARY KEY (SubHeadNo)
);

CREATE TABLE LKunit (
    Unit TEXT NOT NULL,
    CostOfPrefix TEXT,
    PRIMARY KEY (Unit)
);

CREATE TABLE LKContingencies (
    ContingenciesID TEXT NOT NULL,
    Contingencies DOUBLE,
    Reference TEXT,
    PRIMARY KEY (ContingenciesID)
);

CREATE TABLE LKCostIndex (
    CIid TEXT NOT NULL,
    Station TEXT,
    CostIndex DOUBLE,
    wefDate DATETIME,
    BasedOn TEXT,
    Reference TEXT,
    Approved BOOLEAN,
    PRIMARY KEY (CIid)
);

CREATE TABLE Stamps (
    StampID TEXT NOT NULL,
    SlNum SMALLINT,
    SL1 TEXT,
    SL2 TEXT,
    SL3 TEXT,
    PRIMARY KEY (StampID)
);

CREATE TABLE Contractors (
    ContractorID TEXT NOT NULL,
    Name TEXT,
    Address TEXT,
    Class TEXT,
    "Limit" INT,
    RegValidUpto DATETIME,
    RegLrNo TEXT,
    RegDate DATETIME,
    Title TEXT,
    PRIMARY KEY (ContractorID)
);
