-- The database that ships (UI.Foreclosures.mdb, copied as UI.ForUpgrading.mdb), as the Jet stand-in
-- (stubs/JetOleDb.vb) reads it with SQLite. Columns and types follow UIForeclosuresDataSet; the
-- declared types are those Mono.Data.Sqlite maps to the DataSet's .NET types. Text compares and sorts
-- ignoring case, and yes/no columns store False in place of Null, as in Jet.

CREATE TABLE InputTable (
    Status TEXT COLLATE NOCASE,
    ReportDate DATETIME,
    County TEXT COLLATE NOCASE NOT NULL,
    FileDate DATETIME,
    FileNumber TEXT COLLATE NOCASE NOT NULL,
    Parcel TEXT COLLATE NOCASE,
    ParcelCount SMALLINT,
    MultiParcels MEMO COLLATE NOCASE,
    PropertyType TEXT COLLATE NOCASE,
    MortgageDate DATETIME,
    MortgageFileNumber TEXT COLLATE NOCASE,
    MortgageAmount CURRENCY,
    FhaVa TEXT COLLATE NOCASE,
    TrustorLast TEXT COLLATE NOCASE,
    TrustorFirst TEXT COLLATE NOCASE,
    CurrentOwnerLast TEXT COLLATE NOCASE,
    CurrentOwnerFirst TEXT COLLATE NOCASE,
    PropertyAddress TEXT COLLATE NOCASE,
    PropertyCity TEXT COLLATE NOCASE,
    PropertyState TEXT COLLATE NOCASE,
    PropertyZip TEXT COLLATE NOCASE,
    PropertyPlus4 TEXT COLLATE NOCASE,
    MailingAddress TEXT COLLATE NOCASE,
    MailingCity TEXT COLLATE NOCASE,
    MailingState TEXT COLLATE NOCASE,
    MailingZip TEXT COLLATE NOCASE,
    MailingPlus4 TEXT COLLATE NOCASE,
    Beneficiary TEXT COLLATE NOCASE,
    BeneficiaryAddress TEXT COLLATE NOCASE,
    BeneficiaryCity TEXT COLLATE NOCASE,
    BeneficiaryState TEXT COLLATE NOCASE,
    BeneficiaryZip TEXT COLLATE NOCASE,
    TrusteeSaleNumber TEXT COLLATE NOCASE,
    Trustee TEXT COLLATE NOCASE,
    TrusteePhone TEXT COLLATE NOCASE,
    TrusteeAddress TEXT COLLATE NOCASE,
    TrusteeCity TEXT COLLATE NOCASE,
    TrusteeState TEXT COLLATE NOCASE,
    TrusteeZip TEXT COLLATE NOCASE,
    TrusteePlus4 TEXT COLLATE NOCASE,
    Subdivision TEXT COLLATE NOCASE,
    Lot TEXT COLLATE NOCASE,
    MCRNum TEXT COLLATE NOCASE,
    SaleDate DATETIME,
    SaleTime DATETIME,
    SalePlace TEXT COLLATE NOCASE,
    PropertyUseCode TEXT COLLATE NOCASE,
    DeedDate DATETIME,
    DeedFileNumber TEXT COLLATE NOCASE,
    DeedSalePrice CURRENCY,
    AssessorFCV CURRENCY,
    BldgSquareFeet INT,
    Pool TEXT COLLATE NOCASE,
    YearBuilt TEXT COLLATE NOCASE,
    TaxYear TEXT COLLATE NOCASE,
    LotSquareFeet INT,
    LotAcres DOUBLE,
    CompValue CURRENCY,
    EstEquity CURRENCY,
    EquityPercent DOUBLE,
    ActionDate DATETIME,
    Interested BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    MailTo BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Comments MEMO COLLATE NOCASE,
    PType TEXT COLLATE NOCASE,
    PCode TEXT COLLATE NOCASE,
    CancelDate DATETIME,
    CancelFileNumber TEXT COLLATE NOCASE,
    Latitude DOUBLE,
    Longitude DOUBLE,
    PRIMARY KEY (County, FileNumber)
);

CREATE TABLE SavedSearches (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    NameOfSearch TEXT COLLATE NOCASE NOT NULL UNIQUE,
    DefaultSearch BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    SavedSearch TEXT COLLATE NOCASE,
    Counties TEXT COLLATE NOCASE,
    Selections TEXT COLLATE NOCASE,
    PropType TEXT COLLATE NOCASE,
    PropCodes TEXT COLLATE NOCASE,
    SaleFrom DATETIME,
    SaleTo DATETIME,
    ActionSelected BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    ActionFrom DATETIME,
    ActionTo DATETIME,
    ValueFrom DOUBLE,
    ValueTo DOUBLE,
    Zips MEMO COLLATE NOCASE,
    Cities MEMO COLLATE NOCASE,
    EquityPercent DOUBLE,
    Trustee TEXT COLLATE NOCASE,
    BldgMinSqFeet INT,
    LotMinSqFeet INT,
    ReportDate DATETIME
);

CREATE TABLE ReportConfig (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ConfigName TEXT COLLATE NOCASE,
    SelectedFields MEMO COLLATE NOCASE,
    FlagDefault BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE MailingLabels (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [1stBarCoded] TEXT COLLATE NOCASE,
    [1stName] TEXT COLLATE NOCASE,
    [1stAddress] TEXT COLLATE NOCASE,
    [1stCSZip] TEXT COLLATE NOCASE,
    [2ndBarCoded] TEXT COLLATE NOCASE,
    [2ndName] TEXT COLLATE NOCASE,
    [2ndAddress] TEXT COLLATE NOCASE,
    [2ndCSZip] TEXT COLLATE NOCASE,
    [3rdBarCoded] TEXT COLLATE NOCASE,
    [3rdName] TEXT COLLATE NOCASE,
    [3rdAddress] TEXT COLLATE NOCASE,
    [3rdCSZip] TEXT COLLATE NOCASE
);

CREATE TABLE PropTypes (
    PropUseCode TEXT COLLATE NOCASE,
    Code TEXT COLLATE NOCASE
);

CREATE TABLE CurrentVersion (
    CurrentVersion TEXT COLLATE NOCASE
);

INSERT INTO SavedSearches (NameOfSearch, DefaultSearch) VALUES (' --- None Selected ---', 1);
INSERT INTO ReportConfig (ConfigName, SelectedFields, FlagDefault) VALUES ('-- Default Report --', 'County|FileNumber|SaleDate|Status|CurrentOwner|FullPropertyAddress|MortgageAmount|AssessorFCV|EstEquity|EquityPercent', 1);
INSERT INTO CurrentVersion (CurrentVersion) VALUES ('1.0.56');
