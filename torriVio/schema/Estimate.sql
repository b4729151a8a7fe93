-- Schema of an estimate file (<Name>.est): the tables CurrEstConnManager's adapters read.
-- Make an empty one with: sqlite3 Name.est < Estimate.sql
-- Column types come back through Mono.Data.Sqlite as the DataSet's types: TEXT String, BOOLEAN Boolean,
-- NUMERIC Decimal, DOUBLE Double, REAL Single, SMALLINT Int16, INT Int32, DATETIME DateTime.
-- Expression columns of the DataSet are not stored.

CREATE TABLE SubHeads (
    EstSubHeadNo SMALLINT,
    SubHeadNo SMALLINT NOT NULL,
    SubHeadName TEXT,
    SchItemsAmt DOUBLE,
    NSItemsAmt DOUBLE,
    Amount DOUBLE,
    PRIMARY KEY (SubHeadNo)
);

CREATE TABLE Items (
    EstItemNum TEXT,
    ItemNum TEXT NOT NULL,
    Description TEXT,
    Unit TEXT,
    UnitMod INT,
    nDetCostFor DOUBLE,
    DetCostFor TEXT,
    Rate NUMERIC,
    IsRateItem BOOLEAN,
    SubHeadNo SMALLINT,
    DeleteItem BOOLEAN,
    Quantity DOUBLE,
    Amount DOUBLE,
    Sortby TEXT,
    ItemTyp SMALLINT,
    CemCoeff DOUBLE,
    WCemCoeff DOUBLE,
    BitumenCoeff DOUBLE,
    EBrfDes TEXT,
    RefToApproval TEXT,
    Analyse BOOLEAN,
    AnalysisLev SMALLINT,
    EstPer DOUBLE,
    CumEstPer DOUBLE,
    DeleteLev SMALLINT,
    CostFor TEXT,
    JustRate NUMERIC,
    JustAmt NUMERIC,
    UserJustRate BOOLEAN,
    EstAmtForJust NUMERIC,
    L1Rate NUMERIC,
    L1Amt NUMERIC,
    L2Rate NUMERIC,
    L2Amt NUMERIC,
    L3Rate NUMERIC,
    L3Amt NUMERIC,
    HasAnalysis BOOLEAN,
    PRIMARY KEY (ItemNum)
);

CREATE TABLE Tenders (
    TenderID TEXT NOT NULL,
    ContractorID TEXT,
    ItemNum TEXT,
    SortBy TEXT,
    Rate NUMERIC,
    Amount NUMERIC,
    PRIMARY KEY (TenderID)
);

CREATE TABLE DSR (
    EstItemNum TEXT,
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
    PRIMARY KEY (ItemNum)
);

CREATE TABLE DSR_BM (
    CompId TEXT NOT NULL,
    CompDesc TEXT,
    nUnit INT,
    UnitDesc TEXT,
    Rate NUMERIC,
    Analyse BOOLEAN,
    cSortBy TEXT,
    CompType SMALLINT,
    ItemTyp SMALLINT,
    DSRrate NUMERIC,
    PRIMARY KEY (CompId)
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

CREATE TABLE Tenderers (
    TendererNum REAL,
    ContractorID TEXT NOT NULL,
    Name TEXT,
    Address TEXT,
    Class TEXT,
    "Limit" INT,
    RegValidUpto DATETIME,
    RegLrNo TEXT,
    RegDate DATETIME,
    Rebate DOUBLE,
    Amount NUMERIC,
    RebateAmount NUMERIC,
    NetAmount NUMERIC,
    TenderPosition SMALLINT,
    Title TEXT,
    PRIMARY KEY (ContractorID)
);

CREATE TABLE NS_RA (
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

CREATE TABLE EstData (
    ID TEXT NOT NULL,
    NameOfWork TEXT,
    Contingencies DOUBLE,
    CI DOUBLE,
    CIStation TEXT,
    CIwefDate DATETIME,
    CIbasedon TEXT,
    CIreference TEXT,
    CIapproved BOOLEAN,
    TSno TEXT,
    NITNo TEXT,
    AgtNo TEXT,
    ApplyCIforTS BOOLEAN,
    PrintTSinDE BOOLEAN,
    PrintTSinAbract BOOLEAN,
    NSitemPlace TEXT,
    NSitemDate DATETIME,
    NSitemPlaceDateId TEXT,
    EstimateLocked BOOLEAN,
    TendersLocked BOOLEAN,
    AnalysisLocked BOOLEAN,
    BasicRatesCertificate TEXT,
    PRIMARY KEY (ID)
);

CREATE TABLE EstTotals (
    ID TEXT NOT NULL,
    DSRamount NUMERIC,
    NSamount NUMERIC,
    TotalAmount NUMERIC,
    jDSRamount NUMERIC,
    jNSamount NUMERIC,
    jTotalAmount NUMERIC,
    DSRPer DOUBLE,
    NSPer DOUBLE,
    TotalPer DOUBLE,
    CIamt NUMERIC,
    ECwithCI NUMERIC,
    ConAmt NUMERIC,
    ECwithCIandCon NUMERIC,
    JustAmt NUMERIC,
    JustAmtForTotalEC NUMERIC,
    JustPer DOUBLE,
    L1TenderPer DOUBLE,
    L1TenderPeronJper DOUBLE,
    L1name TEXT,
    L1Amt NUMERIC,
    L1Rebate DOUBLE,
    L1RebateAmt NUMERIC,
    L1NetAmt NUMERIC,
    L2Amt NUMERIC,
    L2Rebate DOUBLE,
    L2RebateAmt NUMERIC,
    L2NetAmt NUMERIC,
    L3Amt NUMERIC,
    L3Rebate DOUBLE,
    L3RebateAmt NUMERIC,
    L3NetAmt NUMERIC,
    ECPTinWords TEXT,
    ECwithCIandConinWords TEXT,
    PRIMARY KEY (ID)
);

CREATE TABLE RepParameters (
    ParamID TEXT NOT NULL,
    Name TEXT,
    Description TEXT,
    Prefix TEXT,
    ParamValue TEXT,
    Suffix TEXT,
    ParamType SMALLINT,
    SlNum REAL,
    PRIMARY KEY (ParamID)
);

CREATE TABLE NS_BM (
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

CREATE TABLE NSitems (
    EstItemNum TEXT,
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
    SubAnalysisItem BOOLEAN,
    InEstimate BOOLEAN,
    CostFor TEXT,
    WCCPOH SMALLINT,
    UserTotal BOOLEAN,
    NDecimal SMALLINT,
    PRIMARY KEY (ItemNum)
);

CREATE TABLE BasicMatLab (
    MatLabId TEXT NOT NULL,
    CompId TEXT,
    ItemNum TEXT,
    Quantity DOUBLE,
    cSortBy TEXT,
    SortBy TEXT,
    Amount NUMERIC,
    PRIMARY KEY (MatLabId)
);

CREATE TABLE BML_BM (
    CompId TEXT NOT NULL,
    CompDesc TEXT,
    nUnit INT,
    UnitDesc TEXT,
    Rate NUMERIC,
    DSRrate NUMERIC,
    Analyse BOOLEAN,
    cSortBy TEXT,
    CompType SMALLINT,
    ItemTyp SMALLINT,
    Quantity DOUBLE,
    Amount NUMERIC,
    PRIMARY KEY (CompId)
);

CREATE TABLE StampsForReport (
    ReportID TEXT NOT NULL,
    ReportName TEXT,
    TL1 TEXT,
    TL2 TEXT,
    TL3 TEXT,
    TR1 TEXT,
    TR2 TEXT,
    TR3 TEXT,
    BL1 TEXT,
    BL2 TEXT,
    BL3 TEXT,
    BR1 TEXT,
    BR2 TEXT,
    BR3 TEXT,
    PRIMARY KEY (ReportID)
);
